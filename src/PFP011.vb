' Designer-style partial DevExpress form that declares text, check and label controls as
' event-capable fields and a SQL connection built from account configuration, with a constructor
' that builds the controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PFP011
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only dispose on the explicit path, since finalization must not touch other managed
        ' objects, and components stays Nothing when no component needed a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and the fields stay Nothing until
    ''' InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents TbxINV_YEAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkP_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxOLD_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNPRICE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxOLD_QTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCANCEL_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkCHGSPEC_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' The connection is created, but not opened, before the constructor body runs.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection(CStr(Configuration.GetAccountSqlConnString()))

    ''' <summary>
    ''' InitializeComponent must run here before any control field is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
