' Declares the designer-managed side of a DevExpress form holding credit balance, credit line and
' validity-date editors, a reload button and a flag check box. Each form instance builds its own
' SQL connection from the account connection string.
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSP10J
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents ChkCPO_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnReLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxCreditBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxCreditLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxValidityDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Field initializers run before the constructor body, so this connection object exists before
    ''' InitializeComponent; constructing it does not open it.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString())
    Dim NewInvoice As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is Nothing when the designer added no components, and when disposing is
        ' False managed cleanup is skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
