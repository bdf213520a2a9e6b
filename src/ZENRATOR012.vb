' Partial DevExpress XtraForm class holding text editors for scrap amounts and weights, their
' labels, and a SQL connection created from GetAccountSqlConnString with each form instance. The
' constructor calls InitializeComponent, and Dispose releases the designer component container
' before the base form's cleanup.
#Region "Imports and General Declarations"
Imports System.Data.SqlClient

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ZENRATOR012
    Inherits DevExpress.XtraEditors.XtraForm

    'Form 重寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not from a finaliser; the container
        ' may be Nothing when no component needed one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form cleans up whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TbxScrapHR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl64 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxScrapGI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl65 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl66 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxScrapEG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl67 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl69 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxScrapCR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl70 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl71 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl72 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxOT_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxHR_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGI_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxEG_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCR_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl93 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl97 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl96 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl95 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl94 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' The connection object is built per form instance but not opened here.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)

    ''' <summary>
    ''' Field initializers such as sqlconn run before InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
