Partial Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuCSR57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020_CHECK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020A_CHECK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem29 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuZENRATOR028 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR029 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem30 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuZENRATOR030 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR031 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR032 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR030A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR033 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR030B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR034 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem31 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuZENRATOR035 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR035SUM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem32 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem33 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuZENRATOR021_BRIVAVIO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR021A_BRIVAVIO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP55A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR036 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR036SUM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR901 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR021_EXCEL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR021_BRIVAVIO_EXCEL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP10ND As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR093 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR093_EXCEL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem34 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuCSP56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020_RE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020A_RE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR47Y As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020B As DevExpress.XtraBars.BarButtonItem
End Class
