' A DevExpress form that declares its grid view, grid columns, repository cell editors, a check
' box and a SQL connection. The connection is built from GetAccountSqlConnString when the form
' instance is created, before the constructor body runs. The constructor then calls
' InitializeComponent, and Dispose releases the designer's component container before the base
' form.
Imports JALTETRA.Configuration
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DCN01B
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses attach to these grid objects.
    ''' </summary>
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResD As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRC_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResPRC As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colOAMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCAMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResBOI As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ChkNotShowOldAmt As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Constructing a SqlConnection only stores the connection string; it does not open a
    ''' connection.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose, and it is skipped when
        ' it is Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, including finalization.
        MyBase.Dispose(disposing)
    End Sub
End Class
