Imports JALTETRA.LoginInfo
Imports JALTETRA.Accounting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each menu entry here is a Friend WithEvents field, so any handler bound to it with a Handles
    ''' clause stays attached to whatever instance the field holds and moves with it if the field is
    ''' reassigned. While the field is Nothing, no events are raised.
    ''' </summary>
    Friend WithEvents mnuCSR080H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR47_OLD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020A_ALL_EXCEL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR037 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' mnuZENRATOR037SUM is a separate item from mnuZENRATOR037, so a click on one raises nothing
    ''' on the other, and each needs its own handler.
    ''' </summary>
    Friend WithEvents mnuZENRATOR037SUM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR31_2015 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR31_BRIVAVIO_2015 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDCN03_2015 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020A_SUM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020B_SUM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR021_SUM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRF024 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR038 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR039_EXCEL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR074C As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP10S As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP10G_MST As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR074D As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR074E As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' BarSubItem35 is a BarSubItem rather than a button, so it groups other bar items as a
    ''' drop-down submenu instead of acting as a single command.
    ''' </summary>
    Friend WithEvents BarSubItem35 As DevExpress.XtraBars.BarSubItem

End Class
