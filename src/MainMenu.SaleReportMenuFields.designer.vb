Partial Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuCSR068N As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR068M As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR31_BRIVAVIO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR069 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR073 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR071 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR072 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR078 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR079 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR45B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR45C As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR080B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR080 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR081 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR082 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR083 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR085 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR012 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR012B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR014 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR014B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR013 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR013A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuZENRATOR013B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem22 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuCSP52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP18S As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRF016 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP35 As DevExpress.XtraBars.BarButtonItem
End Class
