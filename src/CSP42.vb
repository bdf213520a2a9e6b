Imports CrystalDecisions.Shared
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSP42
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are Friend WithEvents, so any method in this class declaring Handles on one of
    ''' them is attached when the field is assigned and detached when it is reassigned. Renaming a
    ''' field therefore means updating those Handles clauses too.
    ''' </summary>
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents DataColumn46 As System.Data.DataColumn
    Friend WithEvents DataColumn47 As System.Data.DataColumn
    Friend WithEvents DataColumn48 As System.Data.DataColumn
    Friend WithEvents DataColumn49 As System.Data.DataColumn
    ''' <summary>
    ''' A DataColumn can belong to only one DataTable at a time. Adding one of these column objects
    ''' to a second table such as DataTable5 throws ArgumentException unless it is first removed
    ''' from its current table.
    ''' </summary>
    Friend WithEvents DataTable4 As System.Data.DataTable
    Friend WithEvents DataColumn50 As System.Data.DataColumn
    Friend WithEvents DataColumn51 As System.Data.DataColumn
    Friend WithEvents DataColumn52 As System.Data.DataColumn
    Friend WithEvents DataColumn53 As System.Data.DataColumn
    Friend WithEvents DataColumn54 As System.Data.DataColumn
    Friend WithEvents DataColumn55 As System.Data.DataColumn
    Friend WithEvents DataColumn56 As System.Data.DataColumn
    Friend WithEvents DataColumn57 As System.Data.DataColumn
    Friend WithEvents DataColumn58 As System.Data.DataColumn
    Friend WithEvents DataColumn59 As System.Data.DataColumn
    Friend WithEvents DataColumn60 As System.Data.DataColumn
    Friend WithEvents DataColumn61 As System.Data.DataColumn
    Friend WithEvents DataColumn62 As System.Data.DataColumn
    Friend WithEvents DataColumn63 As System.Data.DataColumn
    Friend WithEvents DataColumn64 As System.Data.DataColumn
    Friend WithEvents DataColumn65 As System.Data.DataColumn
    Friend WithEvents DataColumn66 As System.Data.DataColumn
    ''' <summary>
    ''' DataTable5 is a separate table object from DataTable4. Rows, columns and constraints added
    ''' to one never appear in the other.
    ''' </summary>
    Friend WithEvents DataTable5 As System.Data.DataTable
    Friend WithEvents DataColumn67 As System.Data.DataColumn
    Friend WithEvents DataColumn68 As System.Data.DataColumn
    Friend WithEvents DataColumn69 As System.Data.DataColumn
    Friend WithEvents DataColumn70 As System.Data.DataColumn
    Friend WithEvents DataColumn71 As System.Data.DataColumn
    Friend WithEvents DataColumn72 As System.Data.DataColumn
    Friend WithEvents DataColumn73 As System.Data.DataColumn
    ''' <summary>
    ''' GridView5 shows GridColumn objects such as the col fields below. Each column finds its data
    ''' through its FieldName property, not through the Visual Basic field name, so renaming a field
    ''' leaves the binding unchanged.
    ''' </summary>
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' TbxCONTRACT_NO and LabelControl21 are Friend, so any code in the same assembly can read or
    ''' change them directly, not only this form.
    ''' </summary>
    Friend WithEvents TbxCONTRACT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' DataColumn74 through DataColumn77 follow the same pattern. DataRow indexers and data binding
    ''' look a column up by its ColumnName, never by these field names.
    ''' </summary>
    Friend WithEvents DataColumn74 As System.Data.DataColumn
    Friend WithEvents DataColumn75 As System.Data.DataColumn
    Friend WithEvents DataColumn76 As System.Data.DataColumn
    Friend WithEvents DataColumn77 As System.Data.DataColumn
    ''' <summary>
    ''' The columns ending in 1 or 2, such as colMAT_ABV1 and colMAT_NO2, are distinct column
    ''' objects from colMAT_ABV and colMAT_NO. Changing one does not change the other.
    ''' </summary>
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' colMAT_ABV1, colMAT_SPEC1 and colSIZE1 are separate GridColumn instances. Setting
    ''' visibility, caption or order on one affects only the view that owns it.
    ''' </summary>
    Friend WithEvents colMAT_ABV1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A GridColumn shows data only while it belongs to a view's Columns collection and its
    ''' FieldName matches a field in that view's data source. Otherwise its cells stay empty.
    ''' </summary>
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBAL_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBAL_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' colMAT_NO1 and colMAT_NO2 are separate instances from colMAT_NO, so a change made through
    ''' one name must be repeated on the others if they should match.
    ''' </summary>
    Friend WithEvents colMAT_NO1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Dim at class level makes this field Private and not WithEvents. It holds Nothing until
    ''' something assigns a connection, so any member access before that throws
    ''' NullReferenceException. Nothing in this declaration opens, closes or disposes the
    ''' connection.
    ''' </summary>
    Dim sqlconn As New System.Data.SqlClient.SqlConnection(GetAccountSqlConnString)
End Class
