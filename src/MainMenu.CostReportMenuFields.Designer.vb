Partial Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuCSP32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRFR002A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR52A_1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR52B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP32_OFFLINE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR091 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR47B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR47C As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents BarSubItem28 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuZENRATOR005_ALL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR017_FG As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR017_MC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR018_FG As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR018_MC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR019_FG As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR019_MC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR47_ALL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR021 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR022 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR023 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR024 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR025 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR021A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR026 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR027 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020_EXCEL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR020A_EXCEL As DevExpress.XtraBars.BarButtonItem
End Class
