' Declares the controls and form-level state of a DevExpress form, with buttons, text boxes and
' check boxes wired to handlers through WithEvents. It also holds a SQL connection built from the
' account connection string and three Boolean flags. The constructor builds the controls, and
' Dispose releases the component container before the base form cleans up.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.Common
Imports System.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSP10D
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnViewReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxVAT_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCPO_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnReLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxValidityDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxCreditBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxCreditLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini2 As ReportViewerMini
    Friend WithEvents BtnViewAttachReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChkMultipleItemFlag As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Created with each form instance but not opened here, so every form has its own connection
    ''' object.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(Configuration.GetAccountSqlConnString)
    Dim IS_FREEZONE As Boolean = False
    Public TRACKAGE_ONLY As Boolean
    Dim NewInvoice As Boolean = False

    ''' <summary>
    ''' InitializeComponent runs first so the WithEvents fields are set before anything touches
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only on explicit disposal, not finalization, and only when a container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
