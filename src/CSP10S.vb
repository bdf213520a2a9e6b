' Declares the controls, database connection and working state of a Windows Forms form built from
' DevExpress editors, grid columns, tabs and data tables, as one part of a partial class. The
' constructor runs InitializeComponent, and Dispose releases the component container before the
' base form.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSP10S
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets methods with a Handles clause attach to these controls, and assigning
    ''' a new instance to a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents colDO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkCPO_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents TbxVat_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini2 As JALTETRA.ReportViewerMini
    Friend WithEvents BtnViewReportDetail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboDONO As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CboLine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents colINV_ITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn

    ''' <summary>
    ''' The connection is created as each form instance is constructed, with CStr turning the result
    ''' of GetAccountSqlConnString into the connection string. Creating a SqlConnection does not
    ''' open it.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(CStr(GetAccountSqlConnString()))
    Dim IS_FREEZONE As Boolean = False
    ''' <summary>
    ''' This is Public, so code outside the form can set it. Until set, it is False.
    ''' </summary>
    Public TRACKAGE_ONLY As Boolean
    Private NewInvoice As Boolean = False

    ''' <summary>
    ''' These three Decimal values start at zero for each new form instance. Nothing shown here
    ''' resets them between uses.
    ''' </summary>
    Dim totalvatamt As Decimal = 0
    Dim eachvatamt As Decimal = 0
    Dim vatamt As Decimal = 0

    ''' <summary>
    ''' VB runs the field initializers above, including the connection, before InitializeComponent
    ''' in this body.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even when disposing the components throws.
        Try
            ' When disposing is False, the container is left alone. The null check covers a form
            ' whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
