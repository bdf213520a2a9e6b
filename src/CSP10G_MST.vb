' Declares the DevExpress editors, buttons, tab control and grid and data columns of a Windows
' Forms form, plus a SqlConnection field built from Configuration.GetAccountSqlConnString().
' Instance field initializers such as that connection run before the constructor body, which then
' calls InitializeComponent.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSP10G_MST
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if releasing the component container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing True), and
            ' skipped when no container was ever assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls, and moves the
    ''' handlers whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents BtnLoadTable As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxEDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents colCOLOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents colPART_CODE As DevExpress.XtraGrid.Columns.GridColumn

    ' casting and defining the connection to the backend
    Dim sqlconn As New System.Data.SqlClient.SqlConnection(CStr(Configuration.GetAccountSqlConnString()))

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
