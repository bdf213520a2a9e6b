' Declares the controls and one database connection for a DevExpress form class, whose other
' partial parts hold the layout and behaviour. The `Imports` exists for the `SqlConnection` field
' at the end. The controls come in three panels of text edits, each set sharing the same five name
' suffixes, plus a labelled button and a tab page with a report viewer and month and year inputs.
' There are also two check boxes. The connection is opened from the account connection string when
' the form instance is created, before any control events can run.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' `Friend` exposes these fields to all code in the same assembly. `WithEvents` lets methods
    ''' with `Handles` clauses bind to their events, and assigning a new instance to a field moves
    ''' those bindings to the new object.
    ''' </summary>
    Friend WithEvents LabelControl102 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl91 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each digit group (6, 5, 4) repeats the same suffixes CR, OT, HR, GI and EG, so a rename in
    ''' one group breaks any code that builds or walks these names by pattern.
    ''' </summary>
    Friend WithEvents Tbx6CR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tbx6OT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl92 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tbx6HR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tbx6GI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl93 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl94 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tbx6EG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl95 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl96 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl85 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tbx5CR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tbx5OT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl86 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tbx5HR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tbx5GI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl87 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tbx5EG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl90 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This is the third set with the identical suffix layout; keep all three sets in step when
    ''' adding or removing a field.
    ''' </summary>
    Friend WithEvents Tbx4CR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tbx4OT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tbx4HR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tbx4GI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl82 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tbx4EG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl83 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl84 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl117 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl116 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl115 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnAnotherTypeProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage11 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' This field is typed as `ReportViewerMini` from the JALTETRA namespace rather than a
    ''' DevExpress control, so this file compiles only where that type resolves.
    ''' </summary>
    Friend WithEvents ReportFixPrice As JALTETRA.ReportViewerMini
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' Despite its Tbx prefix, this is a `SimpleButton` and raises `Click` rather than text-change
    ''' events.
    ''' </summary>
    Friend WithEvents TbxFixPriceViewReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl119 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl120 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Month and year are plain `TextEdit` fields, so their values arrive as strings that a reader
    ''' must convert and range-check, for example rejecting month 13.
    ''' </summary>
    Friend WithEvents TbxFixPriceMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxFixPriceYear As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' The two check edits are independent fields; nothing declared here links their checked
    ''' states.
    ''' </summary>
    Friend WithEvents ChkConsign1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkCONSIGN_FLAG As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' A class-level Dim is Private. This field is not WithEvents; it is created with the account
    ''' connection string when the form is constructed, as the sibling forms do.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
End Class
