Partial Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuCSP34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP40B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP51A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR41B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRFR016 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR38C As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR38A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR41R As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR41M As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR41C As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR52A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem23 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuCSP42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem24 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem25 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuCSP44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem26 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuZENRATOR17FG As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR17MC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR18FG As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR18MC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR19FG As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR19MC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR41C_EXCEL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuUNLOCK1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem27 As DevExpress.XtraBars.BarSubItem
End Class
