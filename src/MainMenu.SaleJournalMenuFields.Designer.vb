Partial Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuPFP010H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPFP011H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuFSYSP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDELINV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDELINV3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDELINV4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDELINV5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP10D As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP10D2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP10G As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP10J As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSP18T As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDCN01B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDCN03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR061 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR066 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR074A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR074B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR008D As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR008E As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR008F As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR068 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR068G As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR068D As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR061A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR062 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR063 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR067 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR064 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR065 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR065A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR075 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCSR044 As DevExpress.XtraBars.BarButtonItem
End Class
