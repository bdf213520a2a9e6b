Partial Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
        Me.mnuRF002 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRF003 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRF018 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRF024 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRFR004 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRFR002 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRFR002A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRFR003 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem
        Me.mnuPF001 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPF005 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPFP006 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPFP010 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPFP011 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPFP010H = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPFP011H = New DevExpress.XtraBars.BarButtonItem
        Me.mnuFSYSP = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDELINV = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDELINV3 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDELINV4 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDELINV5 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuUNLOCK1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem
        Me.mnuSUMP1 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuSUMP3 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR034 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR010 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR052 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR001 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR038 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem9 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSP10D = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP10G = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP10G_MST = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP10D2 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP10J = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP10ND = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP10S = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP18 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP18T = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP18S = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem10 = New DevExpress.XtraBars.BarSubItem
        Me.mnuDCN01B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDCN03 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuDCN03_2015 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem11 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSR061 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR066 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR074A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR074B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR008D = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR008E = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR008F = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR068 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR068G = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR068D = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR061A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR062 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR063 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR067 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR064 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR065 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR065A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR075 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR044 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR068N = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR068M = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem12 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSR31 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR31_2015 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR31_BRIVAVIO = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR31_BRIVAVIO_2015 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR069 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR073 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem13 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSR071 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR072 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR078 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR079 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR45 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR45B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR45C = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR53 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR54 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR080B = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem35 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSR074E = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR093 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR093_EXCEL = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR074C = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR074D = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem14 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSR080 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR080H = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR081 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR082 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR083 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR085 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem15 = New DevExpress.XtraBars.BarSubItem
        Me.mnuZENRATOR012 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR012B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR014 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR014B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR013 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR013A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR013B = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem27 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSP32 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP32_OFFLINE = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem28 = New DevExpress.XtraBars.BarSubItem
        Me.mnuZENRATOR005_ALL = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR038 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR039_EXCEL = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem22 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSP54 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP52 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP53 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem33 = New DevExpress.XtraBars.BarSubItem
        Me.mnuZENRATOR020 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020_EXCEL = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020_CHECK = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020A_EXCEL = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020A_ALL_EXCEL = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020A_SUM = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020A_CHECK = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020B_SUM = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR022 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR023 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR024 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR025 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR901 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem29 = New DevExpress.XtraBars.BarSubItem
        Me.mnuZENRATOR028 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR029 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR031 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR032 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR033 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem32 = New DevExpress.XtraBars.BarSubItem
        Me.mnuZENRATOR021 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR021_EXCEL = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR021_BRIVAVIO = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR021_BRIVAVIO_EXCEL = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR021A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR021A_BRIVAVIO = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR021_SUM = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR030 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR030A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR030B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR034 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem30 = New DevExpress.XtraBars.BarSubItem
        Me.mnuZENRATOR017_FG = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR017_MC = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR018_FG = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR019_FG = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR019_MC = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem31 = New DevExpress.XtraBars.BarSubItem
        Me.mnuZENRATOR035 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR035SUM = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR036 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR036SUM = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR037 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR037SUM = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem34 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSP56 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020_RE = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR020A_RE = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem16 = New DevExpress.XtraBars.BarSubItem
        Me.mnuRF016 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP33 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP35 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP34 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP36 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP40B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP50 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP51 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP51A = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem18 = New DevExpress.XtraBars.BarSubItem
        Me.mnuCSR38 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR41 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR41B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR42 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRFR016 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR38C = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR38A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR41R = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR41M = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR50 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR41C = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR41C_EXCEL = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR51 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR52 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR52A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR52B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR52A_1 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR091 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem19 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem20 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem21 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem23 = New DevExpress.XtraBars.BarSubItem
        Me.mnuZENRATOR026 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR027 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP42 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP43 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP44 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP49 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR47 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR47_OLD = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR47_ALL = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR47B = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR47C = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR47Y = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP55 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSP55A = New DevExpress.XtraBars.BarButtonItem
        Me.mnuCSR57 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem24 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem25 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem26 = New DevExpress.XtraBars.BarSubItem
        Me.mnuZENRATOR17FG = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR17MC = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR18FG = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR18MC = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR19FG = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR19MC = New DevExpress.XtraBars.BarButtonItem
        Me.BarMdiChildrenListItem1 = New DevExpress.XtraBars.BarMdiChildrenListItem
        Me.mnuHelp = New DevExpress.XtraBars.BarButtonItem
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.BarInfo = New DevExpress.XtraBars.BarStaticItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarSubItem17 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuZENRATOR018_MC = New DevExpress.XtraBars.BarButtonItem
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockWindowTabFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarSubItem2, Me.BarInfo, Me.BarSubItem4, Me.BarSubItem5, Me.BarSubItem6, Me.BarSubItem7, Me.BarSubItem8, Me.BarSubItem9, Me.BarSubItem10, Me.BarSubItem11, Me.BarSubItem12, Me.BarSubItem13, Me.BarSubItem14, Me.BarSubItem15, Me.BarSubItem16, Me.BarSubItem17, Me.BarSubItem18, Me.BarSubItem19, Me.BarSubItem20, Me.BarSubItem21, Me.BarMdiChildrenListItem1, Me.mnuHelp, Me.mnuRF002, Me.mnuRF003, Me.mnuPF001, Me.mnuPF005, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarSubItem3, Me.BarButtonItem3, Me.BarButtonItem4, Me.mnuRF018, Me.mnuRFR004, Me.mnuRFR002, Me.mnuRFR003, Me.mnuPFP006, Me.mnuSUMP1, Me.mnuSUMP3, Me.mnuCSR034, Me.mnuCSR010, Me.mnuCSR052, Me.mnuCSR001, Me.mnuCSR038, Me.mnuPFP010, Me.mnuPFP011, Me.mnuPFP010H, Me.mnuPFP011H, Me.mnuFSYSP, Me.mnuDELINV, Me.mnuDELINV3, Me.mnuDELINV4, Me.mnuDELINV5, Me.mnuCSP10D, Me.mnuCSP10D2, Me.mnuCSP10G, Me.mnuCSP10J, Me.mnuCSP18, Me.mnuCSP18T, Me.mnuDCN01B, Me.mnuDCN03, Me.mnuCSR061, Me.mnuCSR066, Me.mnuCSR074A, Me.mnuCSR074B, Me.mnuCSR008D, Me.mnuCSR008E, Me.mnuCSR008F, Me.mnuCSR068, Me.mnuCSR068G, Me.mnuCSR068D, Me.mnuCSR061A, Me.mnuCSR062, Me.mnuCSR063, Me.mnuCSR067, Me.mnuCSR064, Me.mnuCSR065, Me.mnuCSR065A, Me.mnuCSR075, Me.mnuCSR044, Me.mnuCSR068N, Me.mnuCSR068M, Me.mnuCSR31, Me.mnuCSR31_BRIVAVIO, Me.mnuCSR069, Me.mnuCSR073, Me.mnuCSR071, Me.mnuCSR072, Me.mnuCSR078, Me.mnuCSR079, Me.mnuCSR45, Me.mnuCSR45B, Me.mnuCSR45C, Me.mnuCSR53, Me.mnuCSR54, Me.mnuCSR080B, Me.mnuCSR080, Me.mnuCSR081, Me.mnuCSR082, Me.mnuCSR083, Me.mnuCSR085, Me.mnuZENRATOR012, Me.mnuZENRATOR012B, Me.mnuZENRATOR014, Me.mnuZENRATOR014B, Me.mnuZENRATOR013, Me.mnuZENRATOR013A, Me.mnuZENRATOR013B, Me.BarSubItem22, Me.mnuCSP52, Me.mnuCSP18S, Me.BarButtonItem5, Me.mnuCSP33, Me.mnuRF016, Me.mnuCSP35, Me.mnuCSP34, Me.mnuCSP36, Me.mnuCSP40B, Me.mnuCSP50, Me.mnuCSP51, Me.mnuCSP51A, Me.mnuCSR38, Me.mnuCSR41, Me.mnuCSR41B, Me.mnuCSR42, Me.mnuRFR016, Me.mnuCSR38C, Me.mnuCSR38A, Me.mnuCSR41R, Me.mnuCSR41M, Me.mnuCSR50, Me.mnuCSR41C, Me.mnuCSR51, Me.mnuCSR52, Me.mnuCSR52A, Me.BarSubItem23, Me.BarSubItem24, Me.BarSubItem25, Me.mnuCSP42, Me.mnuCSP43, Me.mnuCSP44, Me.mnuCSP49, Me.BarSubItem26, Me.mnuZENRATOR17FG, Me.mnuZENRATOR17MC, Me.mnuZENRATOR18FG, Me.mnuZENRATOR18MC, Me.mnuZENRATOR19FG, Me.mnuZENRATOR19MC, Me.mnuCSR41C_EXCEL, Me.mnuUNLOCK1, Me.BarSubItem27, Me.mnuCSP32, Me.mnuRFR002A, Me.mnuCSR52A_1, Me.mnuCSR52B, Me.mnuCSP32_OFFLINE, Me.mnuCSR091, Me.mnuCSR47, Me.mnuCSR47B, Me.mnuCSR47C, Me.BarButtonItem6, Me.BarSubItem28, Me.mnuZENRATOR005_ALL, Me.mnuCSP53, Me.mnuZENRATOR017_FG, Me.mnuZENRATOR017_MC, Me.mnuZENRATOR018_FG, Me.mnuZENRATOR018_MC, Me.mnuZENRATOR019_FG, Me.mnuZENRATOR019_MC, Me.mnuZENRATOR020, Me.mnuZENRATOR020A, Me.mnuCSP54, Me.mnuCSP55, Me.mnuCSR47_ALL, Me.mnuZENRATOR021, Me.mnuZENRATOR022, Me.mnuZENRATOR023, Me.mnuZENRATOR024, Me.mnuZENRATOR025, Me.mnuZENRATOR021A, Me.mnuZENRATOR026, Me.mnuZENRATOR027, Me.mnuZENRATOR020_EXCEL, Me.mnuZENRATOR020A_EXCEL, Me.mnuCSR57, Me.mnuZENRATOR020_CHECK, Me.mnuZENRATOR020A_CHECK, Me.BarSubItem29, Me.mnuZENRATOR028, Me.mnuZENRATOR029, Me.BarSubItem30, Me.mnuZENRATOR030, Me.mnuZENRATOR031, Me.mnuZENRATOR032, Me.mnuZENRATOR030A, Me.mnuZENRATOR033, Me.mnuZENRATOR030B, Me.mnuZENRATOR034, Me.BarSubItem31, Me.BarSubItem32, Me.mnuZENRATOR035, Me.mnuZENRATOR035SUM, Me.BarSubItem33, Me.mnuZENRATOR021_BRIVAVIO, Me.mnuZENRATOR021A_BRIVAVIO, Me.mnuCSP55A, Me.mnuZENRATOR036, Me.mnuZENRATOR036SUM, Me.BarButtonItem7, Me.mnuCSR901, Me.mnuZENRATOR021_EXCEL, Me.mnuZENRATOR021_BRIVAVIO_EXCEL, Me.mnuCSP10ND, Me.mnuCSR093, Me.mnuCSR093_EXCEL, Me.BarSubItem34, Me.mnuCSP56, Me.mnuZENRATOR020_RE, Me.mnuZENRATOR020A_RE, Me.mnuCSR47Y, Me.mnuZENRATOR020B, Me.mnuCSR080H, Me.mnuCSR47_OLD, Me.mnuZENRATOR020A_ALL_EXCEL, Me.mnuZENRATOR037, Me.mnuZENRATOR037SUM, Me.mnuCSR31_2015, Me.mnuCSR31_BRIVAVIO_2015, Me.mnuDCN03_2015, Me.mnuZENRATOR020A_SUM, Me.mnuZENRATOR020B_SUM, Me.mnuZENRATOR021_SUM, Me.mnuRF024, Me.mnuZENRATOR038, Me.mnuZENRATOR039_EXCEL, Me.mnuCSR074C, Me.mnuCSP10S, Me.mnuCSP10G_MST, Me.mnuCSR074D, Me.mnuCSR074E, Me.BarSubItem35})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 254
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar2.Appearance.Options.UseFont = True
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem22), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarMdiChildrenListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuHelp)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 3"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "แฟ้มการทำงาน"
        Me.BarSubItem1.Id = 0
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem7), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.BarSubItem8, False)})
        Me.BarSubItem1.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem1.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "แฟ้มข้อมูลอ้างอิง"
        Me.BarSubItem3.Id = 31
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRF002), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRF003), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRF018), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRF024), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRFR004, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRFR002), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRFR002A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRFR003)})
        Me.BarSubItem3.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem3.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem3.MenuAppearance.MenuBar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem3.MenuAppearance.MenuBar.Options.UseFont = True
        Me.BarSubItem3.MenuAppearance.MenuCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem3.MenuAppearance.MenuCaption.Options.UseFont = True
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'mnuRF002
        '
        Me.mnuRF002.Caption = "RF002 ปรับปรุงแฟ้มรหัสลูกค้า"
        Me.mnuRF002.Id = 25
        Me.mnuRF002.Name = "mnuRF002"
        '
        'mnuRF003
        '
        Me.mnuRF003.Caption = "RF003 แฟ้มอ้างอิงรหัสวัสดุ"
        Me.mnuRF003.Id = 26
        Me.mnuRF003.Name = "mnuRF003"
        '
        'mnuRF018
        '
        Me.mnuRF018.Caption = "RF018 CREDIT BALANCE"
        Me.mnuRF018.Id = 34
        Me.mnuRF018.Name = "mnuRF018"
        '
        'mnuRF024
        '
        Me.mnuRF024.Caption = "RF024 UPDATE CREDIT BALANCE"
        Me.mnuRF024.Id = 245
        Me.mnuRF024.Name = "mnuRF024"
        '
        'mnuRFR004
        '
        Me.mnuRFR004.Caption = "RFR004 REPORT แฟ้มผู้ผลิต"
        Me.mnuRFR004.Id = 39
        Me.mnuRFR004.Name = "mnuRFR004"
        '
        'mnuRFR002
        '
        Me.mnuRFR002.Caption = "RFR002 REPORT แฟ้มลูกค้า"
        Me.mnuRFR002.Id = 42
        Me.mnuRFR002.Name = "mnuRFR002"
        '
        'mnuRFR002A
        '
        Me.mnuRFR002A.Caption = "RFR002A แฟ้มลูกค้า A4 แนวนอน"
        Me.mnuRFR002A.Id = 164
        Me.mnuRFR002A.Name = "mnuRFR002A"
        '
        'mnuRFR003
        '
        Me.mnuRFR003.Caption = "RFR003 REPORT แฟ้มวัสดุ"
        Me.mnuRFR003.Id = 43
        Me.mnuRFR003.Name = "mnuRFR003"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "แฟ้มการทำงานหลัก"
        Me.BarSubItem7.Id = 7
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPF001), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPF005), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPFP006), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPFP010), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPFP011), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPFP010H), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPFP011H), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuFSYSP), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDELINV), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDELINV3), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDELINV4), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDELINV5), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuUNLOCK1)})
        Me.BarSubItem7.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem7.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem7.Name = "BarSubItem7"
        '
        'mnuPF001
        '
        Me.mnuPF001.Caption = "PF001 MOTHER COIL"
        Me.mnuPF001.Id = 27
        Me.mnuPF001.Name = "mnuPF001"
        '
        'mnuPF005
        '
        Me.mnuPF005.Caption = "PF005 FINISH GOODS"
        Me.mnuPF005.Id = 28
        Me.mnuPF005.Name = "mnuPF005"
        '
        'mnuPFP006
        '
        Me.mnuPFP006.Caption = "PFP006  D/O HEADER MASTER FILE"
        Me.mnuPFP006.Id = 44
        Me.mnuPFP006.Name = "mnuPFP006"
        '
        'mnuPFP010
        '
        Me.mnuPFP010.Caption = "PFP010 ปรับปรุงแฟ้ม HEADER INV."
        Me.mnuPFP010.Id = 53
        Me.mnuPFP010.Name = "mnuPFP010"
        '
        'mnuPFP011
        '
        Me.mnuPFP011.Caption = "PFP011 ปรับปรุงแฟ้ม DETAIL INV."
        Me.mnuPFP011.Id = 54
        Me.mnuPFP011.Name = "mnuPFP011"
        '
        'mnuPFP010H
        '
        Me.mnuPFP010H.Caption = "PFP010H เรียกดูแฟ้ม HEADER INV. HISTORY"
        Me.mnuPFP010H.Id = 55
        Me.mnuPFP010H.Name = "mnuPFP010H"
        '
        'mnuPFP011H
        '
        Me.mnuPFP011H.Caption = "PFP011H เรียกดูแฟ้ม DETAIL INV. HISTORY"
        Me.mnuPFP011H.Id = 56
        Me.mnuPFP011H.Name = "mnuPFP011H"
        '
        'mnuFSYSP
        '
        Me.mnuFSYSP.Caption = "FSYSP กรอกแก้ไขอัตรา VAT"
        Me.mnuFSYSP.Id = 57
        Me.mnuFSYSP.Name = "mnuFSYSP"
        '
        'mnuDELINV
        '
        Me.mnuDELINV.Caption = "DELINV กรอกยกเลิก TAX INVOICE และ D/O"
        Me.mnuDELINV.Id = 58
        Me.mnuDELINV.Name = "mnuDELINV"
        '
        'mnuDELINV3
        '
        Me.mnuDELINV3.Caption = "DELINV3 กรอกยกเลิก DEBIT,CREDIT NOTE"
        Me.mnuDELINV3.Id = 59
        Me.mnuDELINV3.Name = "mnuDELINV3"
        '
        'mnuDELINV4
        '
        Me.mnuDELINV4.Caption = "DELINV4 กรอกยกเลิก INVOICE ทั่วไป"
        Me.mnuDELINV4.Id = 60
        Me.mnuDELINV4.Name = "mnuDELINV4"
        '
        'mnuDELINV5
        '
        Me.mnuDELINV5.Caption = "DELINV5 กรอกยกเลิก TAX INVOICE และ D/O  (PDS)"
        Me.mnuDELINV5.Id = 61
        Me.mnuDELINV5.Name = "mnuDELINV5"
        '
        'mnuUNLOCK1
        '
        Me.mnuUNLOCK1.Caption = "UNLOCK1 ปลดล็อกแก้ไข INVOICE"
        Me.mnuUNLOCK1.Id = 161
        Me.mnuUNLOCK1.Name = "mnuUNLOCK1"
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Caption = "รายงานของ STORE"
        Me.BarSubItem8.Id = 8
        Me.BarSubItem8.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSUMP1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSUMP3), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR034), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR010), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR052), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR001), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR038)})
        Me.BarSubItem8.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem8.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem8.Name = "BarSubItem8"
        '
        'mnuSUMP1
        '
        Me.mnuSUMP1.Caption = "SUMP1 MOTHER COIL DEAD STOCK REPORT"
        Me.mnuSUMP1.Id = 45
        Me.mnuSUMP1.Name = "mnuSUMP1"
        '
        'mnuSUMP3
        '
        Me.mnuSUMP3.Caption = "SUMP3 MOTHER COIL STOCK REPORT A/C"
        Me.mnuSUMP3.Id = 46
        Me.mnuSUMP3.Name = "mnuSUMP3"
        '
        'mnuCSR034
        '
        Me.mnuCSR034.Caption = "CSR034 REPORT ตรวจบัญชีรับจ่ายเหล็กม้วน"
        Me.mnuCSR034.Id = 47
        Me.mnuCSR034.Name = "mnuCSR034"
        '
        'mnuCSR010
        '
        Me.mnuCSR010.Caption = "CSR010 REPORT Stock เหล็กตัดสำเร็จ"
        Me.mnuCSR010.Id = 49
        Me.mnuCSR010.Name = "mnuCSR010"
        '
        'mnuCSR052
        '
        Me.mnuCSR052.Caption = "CSR052 RETURN GOODS REPORT"
        Me.mnuCSR052.Id = 50
        Me.mnuCSR052.Name = "mnuCSR052"
        Me.mnuCSR052.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'mnuCSR001
        '
        Me.mnuCSR001.Caption = "CSR001 REPORT การรับเหล็ก"
        Me.mnuCSR001.Id = 51
        Me.mnuCSR001.Name = "mnuCSR001"
        '
        'mnuCSR038
        '
        Me.mnuCSR038.Caption = "CSR038 CUTTING REPORT"
        Me.mnuCSR038.Id = 52
        Me.mnuCSR038.Name = "mnuCSR038"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "การทำงานของ ACCOUNT"
        Me.BarSubItem2.Id = 1
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem10), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem11), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem12), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem13), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem14), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.BarSubItem15, False), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem27), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem28)})
        Me.BarSubItem2.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem2.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarSubItem9
        '
        Me.BarSubItem9.Caption = "โปรแกรม D/O && TAX INVOICE"
        Me.BarSubItem9.Id = 9
        Me.BarSubItem9.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP10D), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP10G), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP10G_MST), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP10D2), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP10J), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP10ND), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP10S), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP18), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP18T), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.mnuCSP18S, False)})
        Me.BarSubItem9.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem9.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem9.MenuAppearance.MenuBar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem9.MenuAppearance.MenuBar.Options.UseFont = True
        Me.BarSubItem9.MenuAppearance.MenuCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem9.MenuAppearance.MenuCaption.Options.UseFont = True
        Me.BarSubItem9.Name = "BarSubItem9"
        '
        'mnuCSP10D
        '
        Me.mnuCSP10D.Caption = "CSP10D กรอกทำ INVOICE และ TAX INVOICE"
        Me.mnuCSP10D.Id = 62
        Me.mnuCSP10D.Name = "mnuCSP10D"
        '
        'mnuCSP10G
        '
        Me.mnuCSP10G.Caption = "CSP10G กรอกทำ INVOICE เฉพาะค่าจ้างตัดก่อน"
        Me.mnuCSP10G.Id = 64
        Me.mnuCSP10G.Name = "mnuCSP10G"
        '
        'mnuCSP10G_MST
        '
        Me.mnuCSP10G_MST.Caption = "CSP10G_MST กรอกทำ INVOICE เฉพาะค่าจ้างตัดก่อน"
        Me.mnuCSP10G_MST.Id = 250
        Me.mnuCSP10G_MST.Name = "mnuCSP10G_MST"
        '
        'mnuCSP10D2
        '
        Me.mnuCSP10D2.Caption = "CSP10D กรอกทำ INVOICE เฉพาะค่ารถบรรทุก"
        Me.mnuCSP10D2.Id = 63
        Me.mnuCSP10D2.Name = "mnuCSP10D2"
        '
        'mnuCSP10J
        '
        Me.mnuCSP10J.Caption = "CSP10J กรอกทำ INVOICE และ TAX INVOICE (PDS)"
        Me.mnuCSP10J.Id = 65
        Me.mnuCSP10J.Name = "mnuCSP10J"
        '
        'mnuCSP10ND
        '
        Me.mnuCSP10ND.Caption = "CSP10ND กรอกทำ 2ND GRADE INVOICE และ TAX INVOICE"
        Me.mnuCSP10ND.Id = 225
        Me.mnuCSP10ND.Name = "mnuCSP10ND"
        '
        'mnuCSP10S
        '
        Me.mnuCSP10S.Caption = "CSP10S กรอกทำ INVOICE MULTIPLE D/O"
        Me.mnuCSP10S.Id = 249
        Me.mnuCSP10S.Name = "mnuCSP10S"
        '
        'mnuCSP18
        '
        Me.mnuCSP18.Caption = "CSP18 กรอกทำ INVOICE ทั่วไป"
        Me.mnuCSP18.Id = 66
        Me.mnuCSP18.Name = "mnuCSP18"
        '
        'mnuCSP18T
        '
        Me.mnuCSP18T.Caption = "CSP18T กรอกทำ INVOICE ทั่วไป (ค่ารถบรรทุก)"
        Me.mnuCSP18T.Id = 67
        Me.mnuCSP18T.Name = "mnuCSP18T"
        '
        'mnuCSP18S
        '
        Me.mnuCSP18S.Caption = "CSP18S การโอนย้าย Invoice จากสำโรง"
        Me.mnuCSP18S.Id = 120
        Me.mnuCSP18S.Name = "mnuCSP18S"
        '
        'BarSubItem10
        '
        Me.BarSubItem10.Caption = "โปรแกรม DEBIT / CREDIT"
        Me.BarSubItem10.Id = 10
        Me.BarSubItem10.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDCN01B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDCN03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDCN03_2015)})
        Me.BarSubItem10.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem10.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem10.Name = "BarSubItem10"
        '
        'mnuDCN01B
        '
        Me.mnuDCN01B.Caption = "DCN01B กรอกทำ DEBIT,CREDIT NOTE"
        Me.mnuDCN01B.Id = 68
        Me.mnuDCN01B.Name = "mnuDCN01B"
        '
        'mnuDCN03
        '
        Me.mnuDCN03.Caption = "DCN03 พิมพ์รายงาน DEBIT,CREDIT NOTE"
        Me.mnuDCN03.Id = 69
        Me.mnuDCN03.Name = "mnuDCN03"
        '
        'mnuDCN03_2015
        '
        Me.mnuDCN03_2015.Caption = "DCN03_2015 พิมพ์รายงาน DEBIT,CREDIT NOTE แบบฟอร์มปี 2015"
        Me.mnuDCN03_2015.Id = 241
        Me.mnuDCN03_2015.Name = "mnuDCN03_2015"
        '
        'BarSubItem11
        '
        Me.BarSubItem11.Caption = "พิมพ์ SALE JOURNAL"
        Me.BarSubItem11.Id = 11
        Me.BarSubItem11.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR061), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR066), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR074A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR074B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR008D), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR008E), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR008F), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR068), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR068G), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR068D), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR061A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR062), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR063), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR067), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR064), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR065), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR065A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR075), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR044), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR068N), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR068M)})
        Me.BarSubItem11.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem11.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem11.Name = "BarSubItem11"
        '
        'mnuCSR061
        '
        Me.mnuCSR061.Caption = "CSR061 พิมพ์ตรวจสอบการกรอกประจำวัน"
        Me.mnuCSR061.Id = 70
        Me.mnuCSR061.Name = "mnuCSR061"
        '
        'mnuCSR066
        '
        Me.mnuCSR066.Caption = "CSR066 ตรวจสอบ D/O ที่ยังไม่ทำ TAX"
        Me.mnuCSR066.Id = 71
        Me.mnuCSR066.Name = "mnuCSR066"
        '
        'mnuCSR074A
        '
        Me.mnuCSR074A.Caption = "CSR074A พิมพ์ตรวจสอบ INV. DETAIL ตามสเป็ค"
        Me.mnuCSR074A.Id = 72
        Me.mnuCSR074A.Name = "mnuCSR074A"
        '
        'mnuCSR074B
        '
        Me.mnuCSR074B.Caption = "CSR074B พิมพ์ตรวจสอบ INV. DETAIL ตามไลน์"
        Me.mnuCSR074B.Id = 73
        Me.mnuCSR074B.Name = "mnuCSR074B"
        '
        'mnuCSR008D
        '
        Me.mnuCSR008D.Caption = "CSR008D พิมพ์ INTERNAL D/O REPORT"
        Me.mnuCSR008D.Id = 74
        Me.mnuCSR008D.Name = "mnuCSR008D"
        '
        'mnuCSR008E
        '
        Me.mnuCSR008E.Caption = "CSR008E พิมพ์ INTERNAL D/O OWN STOCK"
        Me.mnuCSR008E.Id = 75
        Me.mnuCSR008E.Name = "mnuCSR008E"
        '
        'mnuCSR008F
        '
        Me.mnuCSR008F.Caption = "CSR008F พิมพ์ INTERNAL D/O CONSIGN"
        Me.mnuCSR008F.Id = 76
        Me.mnuCSR008F.Name = "mnuCSR008F"
        '
        'mnuCSR068
        '
        Me.mnuCSR068.Caption = "CSR068 CUSTOMER SUMMARY TAX INVOICE"
        Me.mnuCSR068.Id = 77
        Me.mnuCSR068.Name = "mnuCSR068"
        '
        'mnuCSR068G
        '
        Me.mnuCSR068G.Caption = "CSR068G CUSTOMER SUMMARY INV ทั่วไป"
        Me.mnuCSR068G.Id = 78
        Me.mnuCSR068G.Name = "mnuCSR068G"
        '
        'mnuCSR068D
        '
        Me.mnuCSR068D.Caption = "CSR068D CUSTOMER SUMMARY D/C NOTE"
        Me.mnuCSR068D.Id = 79
        Me.mnuCSR068D.Name = "mnuCSR068D"
        '
        'mnuCSR061A
        '
        Me.mnuCSR061A.Caption = "CSR061A DAILY INVOICE ISSUE BY CUST"
        Me.mnuCSR061A.Id = 81
        Me.mnuCSR061A.Name = "mnuCSR061A"
        '
        'mnuCSR062
        '
        Me.mnuCSR062.Caption = "CSR062 F/G SALE REPORT BY LINE,SPEC"
        Me.mnuCSR062.Id = 82
        Me.mnuCSR062.Name = "mnuCSR062"
        '
        'mnuCSR063
        '
        Me.mnuCSR063.Caption = "CSR063 F/G SALE REPORT BY CUST,SPEC"
        Me.mnuCSR063.Id = 83
        Me.mnuCSR063.Name = "mnuCSR063"
        '
        'mnuCSR067
        '
        Me.mnuCSR067.Caption = "CSR067 F/G SALE REPORT BY CUST,SIZE"
        Me.mnuCSR067.Id = 84
        Me.mnuCSR067.Name = "mnuCSR067"
        '
        'mnuCSR064
        '
        Me.mnuCSR064.Caption = "CSR064 R/M SALE REPORT BY SPEC,SIZE"
        Me.mnuCSR064.Id = 85
        Me.mnuCSR064.Name = "mnuCSR064"
        '
        'mnuCSR065
        '
        Me.mnuCSR065.Caption = "CSR065 R/M SALE REPORT BY CUST,SPEC"
        Me.mnuCSR065.Id = 86
        Me.mnuCSR065.Name = "mnuCSR065"
        '
        'mnuCSR065A
        '
        Me.mnuCSR065A.Caption = "CSR065A R/M SALE REPORT BY (DETAIL)"
        Me.mnuCSR065A.Id = 87
        Me.mnuCSR065A.Name = "mnuCSR065A"
        '
        'mnuCSR075
        '
        Me.mnuCSR075.Caption = "CSR075 CUSTOMER SUMMARY"
        Me.mnuCSR075.Id = 88
        Me.mnuCSR075.Name = "mnuCSR075"
        '
        'mnuCSR044
        '
        Me.mnuCSR044.Caption = "CSR044 SALE REPORT ALL"
        Me.mnuCSR044.Id = 89
        Me.mnuCSR044.Name = "mnuCSR044"
        '
        'mnuCSR068N
        '
        Me.mnuCSR068N.Caption = "CSR068N CUSTOMER SUMMARY BRIVAVIO"
        Me.mnuCSR068N.Id = 90
        Me.mnuCSR068N.Name = "mnuCSR068N"
        '
        'mnuCSR068M
        '
        Me.mnuCSR068M.Caption = "CSR068M CUSTOMER SUMMARY SALE INV"
        Me.mnuCSR068M.Id = 91
        Me.mnuCSR068M.Name = "mnuCSR068M"
        '
        'BarSubItem12
        '
        Me.BarSubItem12.Caption = "พิมพ์รายงานการขายทั้งปี"
        Me.BarSubItem12.Id = 12
        Me.BarSubItem12.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR31), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR31_2015), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR31_BRIVAVIO), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR31_BRIVAVIO_2015), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.mnuCSR069, False), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR073)})
        Me.BarSubItem12.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem12.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem12.Name = "BarSubItem12"
        '
        'mnuCSR31
        '
        Me.mnuCSR31.Caption = "CSR31 พิมพ์รายงานขายทั้งปี (รวม)"
        Me.mnuCSR31.Id = 92
        Me.mnuCSR31.Name = "mnuCSR31"
        '
        'mnuCSR31_2015
        '
        Me.mnuCSR31_2015.Caption = "CSR31_2015 พิมพ์รายงานขายทั้งปี (รวม) แบบฟอร์มปี 2015"
        Me.mnuCSR31_2015.Id = 239
        Me.mnuCSR31_2015.Name = "mnuCSR31_2015"
        '
        'mnuCSR31_BRIVAVIO
        '
        Me.mnuCSR31_BRIVAVIO.Caption = "CSR31_BRIVAVIO พิมพ์รายงานขายทั้งปี (Brivavio)"
        Me.mnuCSR31_BRIVAVIO.Id = 93
        Me.mnuCSR31_BRIVAVIO.Name = "mnuCSR31_BRIVAVIO"
        '
        'mnuCSR31_BRIVAVIO_2015
        '
        Me.mnuCSR31_BRIVAVIO_2015.Caption = "CSR31_BRIVAVIO_2015 พิมพ์รายงานขายทั้งปี (Brivavio) แบบฟอร์มปี 2015"
        Me.mnuCSR31_BRIVAVIO_2015.Id = 240
        Me.mnuCSR31_BRIVAVIO_2015.Name = "mnuCSR31_BRIVAVIO_2015"
        '
        'mnuCSR069
        '
        Me.mnuCSR069.Caption = "CSR069 STATISTIC OF ORDER"
        Me.mnuCSR069.Id = 94
        Me.mnuCSR069.Name = "mnuCSR069"
        '
        'mnuCSR073
        '
        Me.mnuCSR073.Caption = "CSR073 SURVEY REPORT (หลายเดือน)"
        Me.mnuCSR073.Id = 95
        Me.mnuCSR073.Name = "mnuCSR073"
        '
        'BarSubItem13
        '
        Me.BarSubItem13.Caption = "SALE REPORT"
        Me.BarSubItem13.Id = 13
        Me.BarSubItem13.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR071), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR072), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR078), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR079), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR45), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR45B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR45C), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR53), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR54), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR080B), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem35)})
        Me.BarSubItem13.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem13.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem13.Name = "BarSubItem13"
        '
        'mnuCSR071
        '
        Me.mnuCSR071.Caption = "CSR071 SALE REPORT (หลายเดือน)"
        Me.mnuCSR071.Id = 96
        Me.mnuCSR071.Name = "mnuCSR071"
        '
        'mnuCSR072
        '
        Me.mnuCSR072.Caption = "CSR072 SALE - PROCESS REPORT (ALL)"
        Me.mnuCSR072.Id = 97
        Me.mnuCSR072.Name = "mnuCSR072"
        '
        'mnuCSR078
        '
        Me.mnuCSR078.Caption = "CSR078 SALE - PROCESS REPORT (ONE)"
        Me.mnuCSR078.Id = 98
        Me.mnuCSR078.Name = "mnuCSR078"
        '
        'mnuCSR079
        '
        Me.mnuCSR079.Caption = "CSR079 SALE - PROCESS REPORT (H&B)"
        Me.mnuCSR079.Id = 99
        Me.mnuCSR079.Name = "mnuCSR079"
        '
        'mnuCSR45
        '
        Me.mnuCSR45.Caption = "CSR45 SALE REPORT BY SPEC"
        Me.mnuCSR45.Id = 100
        Me.mnuCSR45.Name = "mnuCSR45"
        '
        'mnuCSR45B
        '
        Me.mnuCSR45B.Caption = "CSR45B SALE REPORT BY CUSTOMER BY SPEC"
        Me.mnuCSR45B.Id = 101
        Me.mnuCSR45B.Name = "mnuCSR45B"
        '
        'mnuCSR45C
        '
        Me.mnuCSR45C.Caption = "CSR45C SALE REPORT BY SPEC"
        Me.mnuCSR45C.Id = 102
        Me.mnuCSR45C.Name = "mnuCSR45C"
        '
        'mnuCSR53
        '
        Me.mnuCSR53.Caption = "CSR53 TOP 10 SALES PIE CHART OWN' STOCK"
        Me.mnuCSR53.Id = 103
        Me.mnuCSR53.Name = "mnuCSR53"
        '
        'mnuCSR54
        '
        Me.mnuCSR54.Caption = "CSR54 TOP 10 SALES PIE CHART CONSIGNMENT"
        Me.mnuCSR54.Id = 104
        Me.mnuCSR54.Name = "mnuCSR54"
        '
        'mnuCSR080B
        '
        Me.mnuCSR080B.Caption = "CSR080B TOP 10 SALE"
        Me.mnuCSR080B.Id = 105
        Me.mnuCSR080B.Name = "mnuCSR080B"
        '
        'BarSubItem35
        '
        Me.BarSubItem35.Caption = "Second Grade / Scarp / Top-End"
        Me.BarSubItem35.Id = 253
        Me.BarSubItem35.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR074E), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR093), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR093_EXCEL), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR074C), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR074D)})
        Me.BarSubItem35.Name = "BarSubItem35"
        '
        'mnuCSR074E
        '
        Me.mnuCSR074E.Caption = "CSR074E SCRAP/TOP-END/SECOND GRADE PROCESS"
        Me.mnuCSR074E.Id = 252
        Me.mnuCSR074E.Name = "mnuCSR074E"
        '
        'mnuCSR093
        '
        Me.mnuCSR093.Caption = "CSR093 SALE SECOND GRADE/SCRAP/TOP-END SALE REPORT"
        Me.mnuCSR093.Id = 226
        Me.mnuCSR093.Name = "mnuCSR093"
        '
        'mnuCSR093_EXCEL
        '
        Me.mnuCSR093_EXCEL.Caption = "CSR093_EXCEL SALE SECOND GRADE/SCRAP/TOP-END SALE REPORT EXCEL"
        Me.mnuCSR093_EXCEL.Id = 227
        Me.mnuCSR093_EXCEL.Name = "mnuCSR093_EXCEL"
        '
        'mnuCSR074C
        '
        Me.mnuCSR074C.Caption = "CSR074C พิมพ์ตรวจสอบ INV. DETAIL second grade, top end, scrap"
        Me.mnuCSR074C.Id = 248
        Me.mnuCSR074C.Name = "mnuCSR074C"
        Me.mnuCSR074C.OwnFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCSR074C.UseOwnFont = True
        '
        'mnuCSR074D
        '
        Me.mnuCSR074D.Caption = "CSR074D SALES STEEL SCRAP SECOND GRADE YEARLY EXCEL"
        Me.mnuCSR074D.Id = 251
        Me.mnuCSR074D.Name = "mnuCSR074D"
        '
        'BarSubItem14
        '
        Me.BarSubItem14.Caption = "CUSTOMER REPORT"
        Me.BarSubItem14.Id = 14
        Me.BarSubItem14.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR080), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR080H), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR081), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR082), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR083), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR085)})
        Me.BarSubItem14.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem14.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem14.Name = "BarSubItem14"
        '
        'mnuCSR080
        '
        Me.mnuCSR080.Caption = "CSR080 CUSTOMER REPORT (หลายเดือน)"
        Me.mnuCSR080.Id = 106
        Me.mnuCSR080.Name = "mnuCSR080"
        '
        'mnuCSR080H
        '
        Me.mnuCSR080H.Caption = "CSR080H CUSTOMER REPORT HISTORY (หลายเดือน)"
        Me.mnuCSR080H.Id = 234
        Me.mnuCSR080H.Name = "mnuCSR080H"
        '
        'mnuCSR081
        '
        Me.mnuCSR081.Caption = "CSR081 STATISTIC OF CUTTING"
        Me.mnuCSR081.Id = 107
        Me.mnuCSR081.Name = "mnuCSR081"
        '
        'mnuCSR082
        '
        Me.mnuCSR082.Caption = "CSR082 SALE COILS"
        Me.mnuCSR082.Id = 108
        Me.mnuCSR082.Name = "mnuCSR082"
        '
        'mnuCSR083
        '
        Me.mnuCSR083.Caption = "CSR083 STATISTIC OF ORDER SALE COILS"
        Me.mnuCSR083.Id = 109
        Me.mnuCSR083.Name = "mnuCSR083"
        '
        'mnuCSR085
        '
        Me.mnuCSR085.Caption = "CSR085  BALANCE EXCHANGE SYSTEM"
        Me.mnuCSR085.Id = 110
        Me.mnuCSR085.Name = "mnuCSR085"
        '
        'BarSubItem15
        '
        Me.BarSubItem15.Caption = "R/M, F/G COSTING PROCESS"
        Me.BarSubItem15.Id = 15
        Me.BarSubItem15.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR012), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR012B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR014), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR014B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR013), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR013A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR013B)})
        Me.BarSubItem15.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem15.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem15.Name = "BarSubItem15"
        '
        'mnuZENRATOR012
        '
        Me.mnuZENRATOR012.Caption = "ZENRATOR012 ประมวลผล F/G COSTING"
        Me.mnuZENRATOR012.Id = 111
        Me.mnuZENRATOR012.Name = "mnuZENRATOR012"
        '
        'mnuZENRATOR012B
        '
        Me.mnuZENRATOR012B.Caption = "ZENRATOR012B ประมวลผล F/G COSTING (UPDATE)"
        Me.mnuZENRATOR012B.Id = 112
        Me.mnuZENRATOR012B.Name = "mnuZENRATOR012B"
        '
        'mnuZENRATOR014
        '
        Me.mnuZENRATOR014.Caption = "ZENRATOR014 ประมวลผล R/M COSTING"
        Me.mnuZENRATOR014.Id = 113
        Me.mnuZENRATOR014.Name = "mnuZENRATOR014"
        '
        'mnuZENRATOR014B
        '
        Me.mnuZENRATOR014B.Caption = "ZENRATOR014B ประมวลผล R/M COSTING (UPDATE)"
        Me.mnuZENRATOR014B.Id = 114
        Me.mnuZENRATOR014B.Name = "mnuZENRATOR014B"
        '
        'mnuZENRATOR013
        '
        Me.mnuZENRATOR013.Caption = "ZENRATOR013 พิมพ์ R/M,F/G REPORT"
        Me.mnuZENRATOR013.Id = 115
        Me.mnuZENRATOR013.Name = "mnuZENRATOR013"
        '
        'mnuZENRATOR013A
        '
        Me.mnuZENRATOR013A.Caption = "ZENRATOR013A พิมพ์ F/G REPORT"
        Me.mnuZENRATOR013A.Id = 116
        Me.mnuZENRATOR013A.Name = "mnuZENRATOR013A"
        '
        'mnuZENRATOR013B
        '
        Me.mnuZENRATOR013B.Caption = "ZENRATOR013B พิมพ์ INVENTORY STOCK อื่นๆ"
        Me.mnuZENRATOR013B.Id = 117
        Me.mnuZENRATOR013B.Name = "mnuZENRATOR013B"
        '
        'BarSubItem27
        '
        Me.BarSubItem27.Caption = "DATA TRANSFER"
        Me.BarSubItem27.Id = 162
        Me.BarSubItem27.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP32), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP32_OFFLINE)})
        Me.BarSubItem27.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem27.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem27.Name = "BarSubItem27"
        '
        'mnuCSP32
        '
        Me.mnuCSP32.Caption = "CSP32 โอนข้อมูล Invoice จากสาขาเข้าสำนักงานใหญ่"
        Me.mnuCSP32.Id = 163
        Me.mnuCSP32.Name = "mnuCSP32"
        '
        'mnuCSP32_OFFLINE
        '
        Me.mnuCSP32_OFFLINE.Caption = "CSP32_OFFLINE โอนข้อมูล Invoice จากสาขาเข้าสำนักงานใหญ่"
        Me.mnuCSP32_OFFLINE.Id = 167
        Me.mnuCSP32_OFFLINE.Name = "mnuCSP32_OFFLINE"
        '
        'BarSubItem28
        '
        Me.BarSubItem28.Caption = "STOCK REPORT"
        Me.BarSubItem28.Id = 173
        Me.BarSubItem28.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR005_ALL), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR038), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR039_EXCEL)})
        Me.BarSubItem28.Name = "BarSubItem28"
        '
        'mnuZENRATOR005_ALL
        '
        Me.mnuZENRATOR005_ALL.Caption = "ZENRATOR005_ALL INVENTORY STOCK REPORT"
        Me.mnuZENRATOR005_ALL.Id = 174
        Me.mnuZENRATOR005_ALL.Name = "mnuZENRATOR005_ALL"
        '
        'mnuZENRATOR038
        '
        Me.mnuZENRATOR038.Caption = "ZENRATOR038 MATERIAL TRANSFER REPORT"
        Me.mnuZENRATOR038.Id = 246
        Me.mnuZENRATOR038.Name = "mnuZENRATOR038"
        '
        'mnuZENRATOR039_EXCEL
        '
        Me.mnuZENRATOR039_EXCEL.Caption = "ZENRATOR039_EXCEL M/C F/G BALANCE"
        Me.mnuZENRATOR039_EXCEL.Id = 247
        Me.mnuZENRATOR039_EXCEL.Name = "mnuZENRATOR039_EXCEL"
        '
        'BarSubItem22
        '
        Me.BarSubItem22.Caption = "INDIVIDUAL COST"
        Me.BarSubItem22.Id = 118
        Me.BarSubItem22.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP54), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP52), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP53), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem33), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.BarSubItem29, False), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem32), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem30), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem31), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem34)})
        Me.BarSubItem22.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem22.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem22.Name = "BarSubItem22"
        '
        'mnuCSP54
        '
        Me.mnuCSP54.Caption = "CSP54 MACHINE PROCESS COST"
        Me.mnuCSP54.Id = 184
        Me.mnuCSP54.Name = "mnuCSP54"
        '
        'mnuCSP52
        '
        Me.mnuCSP52.Caption = "CSP52 INDIVIDUAL COST PROCESSING"
        Me.mnuCSP52.Id = 119
        Me.mnuCSP52.Name = "mnuCSP52"
        '
        'mnuCSP53
        '
        Me.mnuCSP53.Caption = "CSP53 INVENTORY COST"
        Me.mnuCSP53.Id = 175
        Me.mnuCSP53.Name = "mnuCSP53"
        '
        'BarSubItem33
        '
        Me.BarSubItem33.Caption = "INDIVIDUAL COST REPORT"
        Me.BarSubItem33.Id = 215
        Me.BarSubItem33.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020_EXCEL), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020_CHECK), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020A_EXCEL), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020A_ALL_EXCEL), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020A_SUM), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020A_CHECK), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020B_SUM), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR022), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR023), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR024), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR025), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR901)})
        Me.BarSubItem33.Name = "BarSubItem33"
        '
        'mnuZENRATOR020
        '
        Me.mnuZENRATOR020.Caption = "ZENRATOR020 INVENTORY M/C DETAILS"
        Me.mnuZENRATOR020.Id = 182
        Me.mnuZENRATOR020.Name = "mnuZENRATOR020"
        '
        'mnuZENRATOR020_EXCEL
        '
        Me.mnuZENRATOR020_EXCEL.Caption = "ZENRATOR020 INVENTORY M/C DETAILS EXCEL"
        Me.mnuZENRATOR020_EXCEL.Id = 195
        Me.mnuZENRATOR020_EXCEL.Name = "mnuZENRATOR020_EXCEL"
        '
        'mnuZENRATOR020_CHECK
        '
        Me.mnuZENRATOR020_CHECK.Caption = "ZENRATOR020_CHECK INVENTORY M/C CHECK"
        Me.mnuZENRATOR020_CHECK.Id = 198
        Me.mnuZENRATOR020_CHECK.Name = "mnuZENRATOR020_CHECK"
        '
        'mnuZENRATOR020A
        '
        Me.mnuZENRATOR020A.Caption = "ZENRATOR020A INVENTORY F/G DETAILS"
        Me.mnuZENRATOR020A.Id = 183
        Me.mnuZENRATOR020A.Name = "mnuZENRATOR020A"
        '
        'mnuZENRATOR020A_EXCEL
        '
        Me.mnuZENRATOR020A_EXCEL.Caption = "ZENRATOR020A INVENTORY F/G DETAILS EXCEL"
        Me.mnuZENRATOR020A_EXCEL.Id = 196
        Me.mnuZENRATOR020A_EXCEL.Name = "mnuZENRATOR020A_EXCEL"
        '
        'mnuZENRATOR020A_ALL_EXCEL
        '
        Me.mnuZENRATOR020A_ALL_EXCEL.Caption = "ZENRATOR020A_ALL INVENTORY F/G DETAILS EXCEL ALL"
        Me.mnuZENRATOR020A_ALL_EXCEL.Id = 236
        Me.mnuZENRATOR020A_ALL_EXCEL.Name = "mnuZENRATOR020A_ALL_EXCEL"
        '
        'mnuZENRATOR020A_SUM
        '
        Me.mnuZENRATOR020A_SUM.Caption = "ZENRATOR020A_SUM INVENTORY F/G SUMMARY EXCEL"
        Me.mnuZENRATOR020A_SUM.Id = 242
        Me.mnuZENRATOR020A_SUM.Name = "mnuZENRATOR020A_SUM"
        '
        'mnuZENRATOR020A_CHECK
        '
        Me.mnuZENRATOR020A_CHECK.Caption = "ZENRATOR020A_CHECK INVENTORY F/G CHECK"
        Me.mnuZENRATOR020A_CHECK.Id = 199
        Me.mnuZENRATOR020A_CHECK.Name = "mnuZENRATOR020A_CHECK"
        '
        'mnuZENRATOR020B
        '
        Me.mnuZENRATOR020B.Caption = "ZENRATOR020B SCRAP DETAIL EXCEL"
        Me.mnuZENRATOR020B.Id = 233
        Me.mnuZENRATOR020B.Name = "mnuZENRATOR020B"
        '
        'mnuZENRATOR020B_SUM
        '
        Me.mnuZENRATOR020B_SUM.Caption = "ZENRATOR020B_SUM SCRAP SUMMARY EXCEL"
        Me.mnuZENRATOR020B_SUM.Id = 243
        Me.mnuZENRATOR020B_SUM.Name = "mnuZENRATOR020B_SUM"
        '
        'mnuZENRATOR022
        '
        Me.mnuZENRATOR022.Caption = "ZENRATOR022 MOTHER COIL - RECUT RECEIVING COST REPORT"
        Me.mnuZENRATOR022.Id = 188
        Me.mnuZENRATOR022.Name = "mnuZENRATOR022"
        '
        'mnuZENRATOR023
        '
        Me.mnuZENRATOR023.Caption = "ZENRATOR023 FINISH GOODS RECEIVING COST REPORT"
        Me.mnuZENRATOR023.Id = 189
        Me.mnuZENRATOR023.Name = "mnuZENRATOR023"
        '
        'mnuZENRATOR024
        '
        Me.mnuZENRATOR024.Caption = "ZENRATOR024 MOTHER COIL - RECUT OUT COST REPORT"
        Me.mnuZENRATOR024.Id = 190
        Me.mnuZENRATOR024.Name = "mnuZENRATOR024"
        '
        'mnuZENRATOR025
        '
        Me.mnuZENRATOR025.Caption = "ZENRATOR025 FINISH GOODS OUT COST REPORT"
        Me.mnuZENRATOR025.Id = 191
        Me.mnuZENRATOR025.Name = "mnuZENRATOR025"
        '
        'mnuCSR901
        '
        Me.mnuCSR901.Caption = "CSR901 Production Processing Report (Exclude Scrap)"
        Me.mnuCSR901.Id = 222
        Me.mnuCSR901.Name = "mnuCSR901"
        '
        'BarSubItem29
        '
        Me.BarSubItem29.Caption = "COST OF MATERIAL"
        Me.BarSubItem29.Id = 200
        Me.BarSubItem29.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR028), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR029), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR031), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR032), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR033)})
        Me.BarSubItem29.Name = "BarSubItem29"
        '
        'mnuZENRATOR028
        '
        Me.mnuZENRATOR028.Caption = "ZENRATOR028 TOTAL COST OF MATERIAL"
        Me.mnuZENRATOR028.Id = 201
        Me.mnuZENRATOR028.Name = "mnuZENRATOR028"
        '
        'mnuZENRATOR029
        '
        Me.mnuZENRATOR029.Caption = "ZENRATOR029 MOTHER COIL USE"
        Me.mnuZENRATOR029.Id = 202
        Me.mnuZENRATOR029.Name = "mnuZENRATOR029"
        '
        'mnuZENRATOR031
        '
        Me.mnuZENRATOR031.Caption = "ZENRATOR031 COST OF MATERIAL BREAK DOWN MOTHER COIL"
        Me.mnuZENRATOR031.Id = 205
        Me.mnuZENRATOR031.Name = "mnuZENRATOR031"
        '
        'mnuZENRATOR032
        '
        Me.mnuZENRATOR032.Caption = "ZENRATOR032 COST OF MATERIAL BREAK DOWN FINISH GOOD"
        Me.mnuZENRATOR032.Id = 206
        Me.mnuZENRATOR032.Name = "mnuZENRATOR032"
        '
        'mnuZENRATOR033
        '
        Me.mnuZENRATOR033.Caption = "ZENRATOR033 BREAK DOWN COST OF GOOD SOLD"
        Me.mnuZENRATOR033.Id = 208
        Me.mnuZENRATOR033.Name = "mnuZENRATOR033"
        '
        'BarSubItem32
        '
        Me.BarSubItem32.Caption = "RAW PROFIT"
        Me.BarSubItem32.Id = 212
        Me.BarSubItem32.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR021), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR021_EXCEL), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR021_BRIVAVIO), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR021_BRIVAVIO_EXCEL), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR021A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR021A_BRIVAVIO), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR021_SUM), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR030), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR030A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR030B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR034)})
        Me.BarSubItem32.Name = "BarSubItem32"
        '
        'mnuZENRATOR021
        '
        Me.mnuZENRATOR021.Caption = "ZENRATOR021 SALE REPORT WITH RAW PROFIT"
        Me.mnuZENRATOR021.Id = 187
        Me.mnuZENRATOR021.Name = "mnuZENRATOR021"
        '
        'mnuZENRATOR021_EXCEL
        '
        Me.mnuZENRATOR021_EXCEL.Caption = "ZENRATOR021_EXCEL SALE REPORT WITH RAW PROFIT"
        Me.mnuZENRATOR021_EXCEL.Id = 223
        Me.mnuZENRATOR021_EXCEL.Name = "mnuZENRATOR021_EXCEL"
        '
        'mnuZENRATOR021_BRIVAVIO
        '
        Me.mnuZENRATOR021_BRIVAVIO.Caption = "ZENRATOR021_BRIVAVIO SALE REPORT WITH RAW PROFIT"
        Me.mnuZENRATOR021_BRIVAVIO.Id = 216
        Me.mnuZENRATOR021_BRIVAVIO.Name = "mnuZENRATOR021_BRIVAVIO"
        '
        'mnuZENRATOR021_BRIVAVIO_EXCEL
        '
        Me.mnuZENRATOR021_BRIVAVIO_EXCEL.Caption = "ZENRATOR021_BRIVAVIO_EXCEL SALE REPORT WITH RAW PROFIT"
        Me.mnuZENRATOR021_BRIVAVIO_EXCEL.Id = 224
        Me.mnuZENRATOR021_BRIVAVIO_EXCEL.Name = "mnuZENRATOR021_BRIVAVIO_EXCEL"
        '
        'mnuZENRATOR021A
        '
        Me.mnuZENRATOR021A.Caption = "ZENRATOR021A SALE REPORT WITH RAW PROFIT SUMMARY"
        Me.mnuZENRATOR021A.Id = 192
        Me.mnuZENRATOR021A.Name = "mnuZENRATOR021A"
        '
        'mnuZENRATOR021A_BRIVAVIO
        '
        Me.mnuZENRATOR021A_BRIVAVIO.Caption = "ZENRATOR021A_BRIVAVIO SALE REPORT WITH RAW PROFIT SUMMARY"
        Me.mnuZENRATOR021A_BRIVAVIO.Id = 217
        Me.mnuZENRATOR021A_BRIVAVIO.Name = "mnuZENRATOR021A_BRIVAVIO"
        '
        'mnuZENRATOR021_SUM
        '
        Me.mnuZENRATOR021_SUM.Caption = "ZENRATOR021_SUM SALE REPORT WITH RAW PROFIT SUMMARY EXCEL"
        Me.mnuZENRATOR021_SUM.Id = 244
        Me.mnuZENRATOR021_SUM.Name = "mnuZENRATOR021_SUM"
        '
        'mnuZENRATOR030
        '
        Me.mnuZENRATOR030.Caption = "ZENRATOR030 MOTHER COIL SALE REPORT WITH RAW PROFIT"
        Me.mnuZENRATOR030.Id = 204
        Me.mnuZENRATOR030.Name = "mnuZENRATOR030"
        '
        'mnuZENRATOR030A
        '
        Me.mnuZENRATOR030A.Caption = "ZENRATOR030A MOTHER COIL SALE REPORT WITH RAW PROFIT BY MAT ABV"
        Me.mnuZENRATOR030A.Id = 207
        Me.mnuZENRATOR030A.Name = "mnuZENRATOR030A"
        '
        'mnuZENRATOR030B
        '
        Me.mnuZENRATOR030B.Caption = "ZENRATOR030B MOTHER COIL REPORT WITH RAW PROFIT SUMMARY"
        Me.mnuZENRATOR030B.Id = 209
        Me.mnuZENRATOR030B.Name = "mnuZENRATOR030B"
        '
        'mnuZENRATOR034
        '
        Me.mnuZENRATOR034.Caption = "ZENRATOR034 RAW PROFIT ALL BRANCH"
        Me.mnuZENRATOR034.Id = 210
        Me.mnuZENRATOR034.Name = "mnuZENRATOR034"
        '
        'BarSubItem30
        '
        Me.BarSubItem30.Caption = "INVENTORY VALUE"
        Me.BarSubItem30.Id = 203
        Me.BarSubItem30.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR017_FG), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR017_MC), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR018_FG), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR019_FG), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR019_MC)})
        Me.BarSubItem30.Name = "BarSubItem30"
        '
        'mnuZENRATOR017_FG
        '
        Me.mnuZENRATOR017_FG.Caption = "ZENRATOR017_FG FINISH GOODS INVENTORY VALUE"
        Me.mnuZENRATOR017_FG.Id = 176
        Me.mnuZENRATOR017_FG.Name = "mnuZENRATOR017_FG"
        '
        'mnuZENRATOR017_MC
        '
        Me.mnuZENRATOR017_MC.Caption = "ZENRATOR017_MC MOTHER COIL INVENTORY VALUE"
        Me.mnuZENRATOR017_MC.Id = 177
        Me.mnuZENRATOR017_MC.Name = "mnuZENRATOR017_MC"
        '
        'mnuZENRATOR018_FG
        '
        Me.mnuZENRATOR018_FG.Caption = "ZENRATOR018_FG FINISH GOODS INVENTORY VALUE BY MATERIAL SPEC"
        Me.mnuZENRATOR018_FG.Id = 178
        Me.mnuZENRATOR018_FG.Name = "mnuZENRATOR018_FG"
        '
        'mnuZENRATOR019_FG
        '
        Me.mnuZENRATOR019_FG.Caption = "ZENRATOR019_FG FINISH GOODS INVENTORY VALUE BY CUSTOMER CODE"
        Me.mnuZENRATOR019_FG.Id = 180
        Me.mnuZENRATOR019_FG.Name = "mnuZENRATOR019_FG"
        '
        'mnuZENRATOR019_MC
        '
        Me.mnuZENRATOR019_MC.Caption = "ZENRATOR019_MC MOTHER COIL INVENTORY VALUE BY CUSTOMER CODE"
        Me.mnuZENRATOR019_MC.Id = 181
        Me.mnuZENRATOR019_MC.Name = "mnuZENRATOR019_MC"
        '
        'BarSubItem31
        '
        Me.BarSubItem31.Caption = "COST OF GOOD SOLD"
        Me.BarSubItem31.Id = 211
        Me.BarSubItem31.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR035), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR035SUM), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR036), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR036SUM), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR037), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR037SUM)})
        Me.BarSubItem31.Name = "BarSubItem31"
        '
        'mnuZENRATOR035
        '
        Me.mnuZENRATOR035.Caption = "ZENRATOR035 BREAK DOWN COST OF GOOD SOLD DETAILS"
        Me.mnuZENRATOR035.Id = 213
        Me.mnuZENRATOR035.Name = "mnuZENRATOR035"
        '
        'mnuZENRATOR035SUM
        '
        Me.mnuZENRATOR035SUM.Caption = "ZENRATOR035_SUM BREAK DOWN COST OF GOOD SOLD SUMMARY"
        Me.mnuZENRATOR035SUM.Id = 214
        Me.mnuZENRATOR035SUM.Name = "mnuZENRATOR035SUM"
        '
        'mnuZENRATOR036
        '
        Me.mnuZENRATOR036.Caption = "ZENRATOR036 BREAKDOWN MATERIAL COST DETAILS REV.2"
        Me.mnuZENRATOR036.Id = 219
        Me.mnuZENRATOR036.Name = "mnuZENRATOR036"
        '
        'mnuZENRATOR036SUM
        '
        Me.mnuZENRATOR036SUM.Caption = "ZENRATOR036_SUM BREAKDOWN MATERIAL COST SUMMARY REV.2"
        Me.mnuZENRATOR036SUM.Id = 220
        Me.mnuZENRATOR036SUM.Name = "mnuZENRATOR036SUM"
        '
        'mnuZENRATOR037
        '
        Me.mnuZENRATOR037.Caption = "ZENRATOR037 BREAKDOWN MATERIAL COST DETAILS REV.3"
        Me.mnuZENRATOR037.Id = 237
        Me.mnuZENRATOR037.Name = "mnuZENRATOR037"
        '
        'mnuZENRATOR037SUM
        '
        Me.mnuZENRATOR037SUM.Caption = "ZENRATOR037_SUM BREAKDOWN MATERIAL COST SUMMARY REV.3"
        Me.mnuZENRATOR037SUM.Id = 238
        Me.mnuZENRATOR037SUM.Name = "mnuZENRATOR037SUM"
        '
        'BarSubItem34
        '
        Me.BarSubItem34.Caption = "REVALUATION"
        Me.BarSubItem34.Id = 228
        Me.BarSubItem34.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP56), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020_RE), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR020A_RE)})
        Me.BarSubItem34.Name = "BarSubItem34"
        '
        'mnuCSP56
        '
        Me.mnuCSP56.Caption = "CSP56 INDIVIDUAL COST REVALUATION"
        Me.mnuCSP56.Id = 229
        Me.mnuCSP56.Name = "mnuCSP56"
        '
        'mnuZENRATOR020_RE
        '
        Me.mnuZENRATOR020_RE.Caption = "ZENRATOR020_RE INVENTORY STOCK MOTHER COIL DETAILS"
        Me.mnuZENRATOR020_RE.Id = 230
        Me.mnuZENRATOR020_RE.Name = "mnuZENRATOR020_RE"
        '
        'mnuZENRATOR020A_RE
        '
        Me.mnuZENRATOR020A_RE.Caption = "ZENRATOR020A_RE INVENTORY STOCK FINISHED GOODS DETAILS AS OF"
        Me.mnuZENRATOR020A_RE.Id = 231
        Me.mnuZENRATOR020A_RE.Name = "mnuZENRATOR020A_RE"
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "ระบบลูกหนี้ (AR)"
        Me.BarSubItem4.Id = 4
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem16), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem18)})
        Me.BarSubItem4.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem4.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'BarSubItem16
        '
        Me.BarSubItem16.Caption = "โปรแกรมระบบลูกหนี้"
        Me.BarSubItem16.Id = 16
        Me.BarSubItem16.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRF016), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP33), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP35), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP34), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP36), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP40B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP50), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP51), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP51A)})
        Me.BarSubItem16.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem16.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem16.Name = "BarSubItem16"
        '
        'mnuRF016
        '
        Me.mnuRF016.Caption = "RF016 แฟ้มกำหนด CREDIT TERM / CREDIT LINE"
        Me.mnuRF016.Id = 123
        Me.mnuRF016.Name = "mnuRF016"
        '
        'mnuCSP33
        '
        Me.mnuCSP33.Caption = "CSP33 กรอกประเภทใบวางบิล"
        Me.mnuCSP33.Id = 122
        Me.mnuCSP33.Name = "mnuCSP33"
        '
        'mnuCSP35
        '
        Me.mnuCSP35.Caption = "CSP35 ประมวลผลทำใบวางบิล"
        Me.mnuCSP35.Id = 124
        Me.mnuCSP35.Name = "mnuCSP35"
        '
        'mnuCSP34
        '
        Me.mnuCSP34.Caption = "CSP34 กรอกแก้ไขใบวางบิล"
        Me.mnuCSP34.Id = 125
        Me.mnuCSP34.Name = "mnuCSP34"
        '
        'mnuCSP36
        '
        Me.mnuCSP36.Caption = "CSP36 กรอกรับชำระหนี้"
        Me.mnuCSP36.Id = 126
        Me.mnuCSP36.Name = "mnuCSP36"
        '
        'mnuCSP40B
        '
        Me.mnuCSP40B.Caption = "CSP40B โปรแกรมยกเลิกใบวางบิล"
        Me.mnuCSP40B.Id = 127
        Me.mnuCSP40B.Name = "mnuCSP40B"
        '
        'mnuCSP50
        '
        Me.mnuCSP50.Caption = "CSP50 A/R Plan Schedule"
        Me.mnuCSP50.Id = 128
        Me.mnuCSP50.Name = "mnuCSP50"
        '
        'mnuCSP51
        '
        Me.mnuCSP51.Caption = "CSP51 โปรแกรมพิมพ์ใบเสร็จ"
        Me.mnuCSP51.Id = 129
        Me.mnuCSP51.Name = "mnuCSP51"
        '
        'mnuCSP51A
        '
        Me.mnuCSP51A.Caption = "CSP51A โปรแกรมพิมพ์ใบเสร็จทั่วไป"
        Me.mnuCSP51A.Id = 130
        Me.mnuCSP51A.Name = "mnuCSP51A"
        '
        'BarSubItem18
        '
        Me.BarSubItem18.Caption = "การพิมพ์รายงานระบบลูกหนี้"
        Me.BarSubItem18.Id = 18
        Me.BarSubItem18.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR38), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR41), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR41B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR42), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRFR016), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR38C), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR38A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR41R), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR41M), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR50), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR41C), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR41C_EXCEL), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR51), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR52), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR52A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR52B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR52A_1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR091)})
        Me.BarSubItem18.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem18.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem18.Name = "BarSubItem18"
        '
        'mnuCSR38
        '
        Me.mnuCSR38.Caption = "CSR38 พิมพ์ใบวางบิล"
        Me.mnuCSR38.Id = 131
        Me.mnuCSR38.Name = "mnuCSR38"
        '
        'mnuCSR41
        '
        Me.mnuCSR41.Caption = "CSR41 รายงาน AGING ANALYSIS"
        Me.mnuCSR41.Id = 132
        Me.mnuCSR41.Name = "mnuCSR41"
        '
        'mnuCSR41B
        '
        Me.mnuCSR41B.Caption = "CSR41B AGING ANALYSIS REPORT"
        Me.mnuCSR41B.Id = 133
        Me.mnuCSR41B.Name = "mnuCSR41B"
        '
        'mnuCSR42
        '
        Me.mnuCSR42.Caption = "CSR42 LIST INVOICE ที่ยังไม่ชำระ"
        Me.mnuCSR42.Id = 134
        Me.mnuCSR42.Name = "mnuCSR42"
        '
        'mnuRFR016
        '
        Me.mnuRFR016.Caption = "RFR016 พิมพ์แฟ้มกำหนด CREDIT TERM / CREDIT LINE"
        Me.mnuRFR016.Id = 135
        Me.mnuRFR016.Name = "mnuRFR016"
        '
        'mnuCSR38C
        '
        Me.mnuCSR38C.Caption = "CSR38C พิมพ์ข้อมูลประเภทใบวางบิล กับ ลูกค้า"
        Me.mnuCSR38C.Id = 136
        Me.mnuCSR38C.Name = "mnuCSR38C"
        '
        'mnuCSR38A
        '
        Me.mnuCSR38A.Caption = "CSR38A รายงานสรุปใบวางบิล"
        Me.mnuCSR38A.Id = 137
        Me.mnuCSR38A.Name = "mnuCSR38A"
        '
        'mnuCSR41R
        '
        Me.mnuCSR41R.Caption = "CSR41R รายงานสรุปการรับชำระหนี้"
        Me.mnuCSR41R.Id = 138
        Me.mnuCSR41R.Name = "mnuCSR41R"
        '
        'mnuCSR41M
        '
        Me.mnuCSR41M.Caption = "CSR41M A/R MOVEMENT REPORT"
        Me.mnuCSR41M.Id = 139
        Me.mnuCSR41M.Name = "mnuCSR41M"
        '
        'mnuCSR50
        '
        Me.mnuCSR50.Caption = "CSR50  A/R Plan Schedule Report"
        Me.mnuCSR50.Id = 140
        Me.mnuCSR50.Name = "mnuCSR50"
        '
        'mnuCSR41C
        '
        Me.mnuCSR41C.Caption = "CSR41C AGING ANALYSIS REPORT"
        Me.mnuCSR41C.Id = 141
        Me.mnuCSR41C.Name = "mnuCSR41C"
        '
        'mnuCSR41C_EXCEL
        '
        Me.mnuCSR41C_EXCEL.Caption = "CSR41C EXCEL FORM"
        Me.mnuCSR41C_EXCEL.Id = 160
        Me.mnuCSR41C_EXCEL.Name = "mnuCSR41C_EXCEL"
        '
        'mnuCSR51
        '
        Me.mnuCSR51.Caption = "CSR51 RECEIVE REPORT"
        Me.mnuCSR51.Id = 142
        Me.mnuCSR51.Name = "mnuCSR51"
        '
        'mnuCSR52
        '
        Me.mnuCSR52.Caption = "CSR52 A/R Plan Schedule Summary Report-CSR50"
        Me.mnuCSR52.Id = 143
        Me.mnuCSR52.Name = "mnuCSR52"
        '
        'mnuCSR52A
        '
        Me.mnuCSR52A.Caption = "CSR52A A/R Plan Schedule Summary Report -CSR41C All Amount"
        Me.mnuCSR52A.Id = 144
        Me.mnuCSR52A.Name = "mnuCSR52A"
        '
        'mnuCSR52B
        '
        Me.mnuCSR52B.Caption = "CSR52B A/R Plan Schedule Summary Report -CSR41C"
        Me.mnuCSR52B.Id = 166
        Me.mnuCSR52B.Name = "mnuCSR52B"
        '
        'mnuCSR52A_1
        '
        Me.mnuCSR52A_1.Caption = "CSR52A-1 A/R Plan Schedule Summary Report -CSR41C order by plan payment date"
        Me.mnuCSR52A_1.Id = 165
        Me.mnuCSR52A_1.Name = "mnuCSR52A_1"
        Me.mnuCSR52A_1.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'mnuCSR091
        '
        Me.mnuCSR091.Caption = "CSR091 CASH FLOW CHECK REPORT"
        Me.mnuCSR091.Id = 168
        Me.mnuCSR091.Name = "mnuCSR091"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "ระบบบัญชีค่าเสื่อมราคา"
        Me.BarSubItem5.Id = 5
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem19), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem20), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem21)})
        Me.BarSubItem5.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem5.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarSubItem19
        '
        Me.BarSubItem19.Caption = "ระบบบัญชีค่าเสื่อมราคา"
        Me.BarSubItem19.Id = 19
        Me.BarSubItem19.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem19.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem19.Name = "BarSubItem19"
        '
        'BarSubItem20
        '
        Me.BarSubItem20.Caption = "ระบบบัญชีค่าเสื่อมราคา ประจำปี"
        Me.BarSubItem20.Id = 20
        Me.BarSubItem20.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem20.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem20.Name = "BarSubItem20"
        '
        'BarSubItem21
        '
        Me.BarSubItem21.Caption = "พิมพ์รายงานค่าเสื่อมต่างๆ"
        Me.BarSubItem21.Id = 21
        Me.BarSubItem21.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem21.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem21.Name = "BarSubItem21"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "ระบบซื้อวัตถุดิบ"
        Me.BarSubItem6.Id = 6
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem23), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem24), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem25), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem26)})
        Me.BarSubItem6.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem6.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem6.Name = "BarSubItem6"
        '
        'BarSubItem23
        '
        Me.BarSubItem23.Caption = "ระบบซื้อวัตถุดิบ"
        Me.BarSubItem23.Id = 145
        Me.BarSubItem23.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR026), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR027), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP42), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP43), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP44), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP49), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR47), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.mnuCSR47_OLD, False), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR47_ALL), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR47B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR47C), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.mnuCSR47Y, False), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.mnuCSP55, False), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSP55A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCSR57), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.BarButtonItem7, False)})
        Me.BarSubItem23.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem23.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem23.Name = "BarSubItem23"
        '
        'mnuZENRATOR026
        '
        Me.mnuZENRATOR026.Caption = "ZENRATOR026 MATERIAL PURCHASE INVOICE DETAILS"
        Me.mnuZENRATOR026.Id = 193
        Me.mnuZENRATOR026.Name = "mnuZENRATOR026"
        '
        'mnuZENRATOR027
        '
        Me.mnuZENRATOR027.Caption = "ZENRATOR027 RM PURCHASE DETAILS"
        Me.mnuZENRATOR027.Id = 194
        Me.mnuZENRATOR027.Name = "mnuZENRATOR027"
        '
        'mnuCSP42
        '
        Me.mnuCSP42.Caption = "CSP42 กรอกรับข้อมูลวัตถุดิบจากโรงงานมาฝ่ายบัญชี"
        Me.mnuCSP42.Id = 148
        Me.mnuCSP42.Name = "mnuCSP42"
        '
        'mnuCSP43
        '
        Me.mnuCSP43.Caption = "CSP43 กรอก FREIGHT, IMPORT TAX"
        Me.mnuCSP43.Id = 149
        Me.mnuCSP43.Name = "mnuCSP43"
        '
        'mnuCSP44
        '
        Me.mnuCSP44.Caption = "CSP44 คำนวณราคาเฉลี่ยวัตถุดิบ"
        Me.mnuCSP44.Id = 150
        Me.mnuCSP44.Name = "mnuCSP44"
        '
        'mnuCSP49
        '
        Me.mnuCSP49.Caption = "CSP49 BOOK RATE"
        Me.mnuCSP49.Id = 151
        Me.mnuCSP49.Name = "mnuCSP49"
        '
        'mnuCSR47
        '
        Me.mnuCSR47.Caption = "CSR47 พิมพ์รายงานซื้อวัตถุดิบ BY MATERIAL"
        Me.mnuCSR47.Id = 169
        Me.mnuCSR47.Name = "mnuCSR47"
        '
        'mnuCSR47_OLD
        '
        Me.mnuCSR47_OLD.Caption = "CSR47_OLD พิมพ์รายงานซื้อวัตถุดิบ BY MATERIAL (OLD)"
        Me.mnuCSR47_OLD.Id = 235
        Me.mnuCSR47_OLD.Name = "mnuCSR47_OLD"
        '
        'mnuCSR47_ALL
        '
        Me.mnuCSR47_ALL.Caption = "CSR47_ALL COST OF MATERIAL PURCHASED REPORT"
        Me.mnuCSR47_ALL.Id = 186
        Me.mnuCSR47_ALL.Name = "mnuCSR47_ALL"
        '
        'mnuCSR47B
        '
        Me.mnuCSR47B.Caption = "CSR47B พิมพ์รายงานซื้อวัตถุดิบ BY NUMBER"
        Me.mnuCSR47B.Id = 170
        Me.mnuCSR47B.Name = "mnuCSR47B"
        '
        'mnuCSR47C
        '
        Me.mnuCSR47C.Caption = "CSR47C INVENTORY M/C IN-OUT REPORT"
        Me.mnuCSR47C.Id = 171
        Me.mnuCSR47C.Name = "mnuCSR47C"
        '
        'mnuCSR47Y
        '
        Me.mnuCSR47Y.Caption = "CSR47Y รายงานการซื้อวัตถุดิบ Automotive & Electric"
        Me.mnuCSR47Y.Id = 232
        Me.mnuCSR47Y.Name = "mnuCSR47Y"
        '
        'mnuCSP55
        '
        Me.mnuCSP55.Caption = "CSP55 PURCHASE FINISH GOODS"
        Me.mnuCSP55.Id = 185
        Me.mnuCSP55.Name = "mnuCSP55"
        '
        'mnuCSP55A
        '
        Me.mnuCSP55A.Caption = "CSP55A Purchase Finish Goods Brivavio"
        Me.mnuCSP55A.Id = 218
        Me.mnuCSP55A.Name = "mnuCSP55A"
        '
        'mnuCSR57
        '
        Me.mnuCSR57.Caption = "CSR57 MATERIAL PURCHASE DISCOUNT DETAIL"
        Me.mnuCSR57.Id = 197
        Me.mnuCSR57.Name = "mnuCSR57"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "CSR55B"
        Me.BarButtonItem7.Id = 221
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarSubItem24
        '
        Me.BarSubItem24.Caption = "ประมวลผล"
        Me.BarSubItem24.Id = 146
        Me.BarSubItem24.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem24.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem24.Name = "BarSubItem24"
        Me.BarSubItem24.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarSubItem25
        '
        Me.BarSubItem25.Caption = "รายงานหลังประมวลผล"
        Me.BarSubItem25.Id = 147
        Me.BarSubItem25.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem25.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem25.Name = "BarSubItem25"
        Me.BarSubItem25.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarSubItem26
        '
        Me.BarSubItem26.Caption = "Inventory Stock Value Report"
        Me.BarSubItem26.Id = 153
        Me.BarSubItem26.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR17FG), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR17MC), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR18FG), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR18MC), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR19FG), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuZENRATOR19MC)})
        Me.BarSubItem26.MenuAppearance.Menu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem26.MenuAppearance.Menu.Options.UseFont = True
        Me.BarSubItem26.Name = "BarSubItem26"
        '
        'mnuZENRATOR17FG
        '
        Me.mnuZENRATOR17FG.Caption = "ZENRATOR17_FG FINISH GOODS INVENTORY VALUE"
        Me.mnuZENRATOR17FG.Id = 154
        Me.mnuZENRATOR17FG.Name = "mnuZENRATOR17FG"
        '
        'mnuZENRATOR17MC
        '
        Me.mnuZENRATOR17MC.Caption = "ZENRATOR17_MC MOTHER COIL INVENTORY VALUE"
        Me.mnuZENRATOR17MC.Id = 155
        Me.mnuZENRATOR17MC.Name = "mnuZENRATOR17MC"
        '
        'mnuZENRATOR18FG
        '
        Me.mnuZENRATOR18FG.Caption = "ZENRATOR18_FG FINISH GOODS INVENTORY VALUE BY MATERIAL SPEC"
        Me.mnuZENRATOR18FG.Id = 156
        Me.mnuZENRATOR18FG.Name = "mnuZENRATOR18FG"
        '
        'mnuZENRATOR18MC
        '
        Me.mnuZENRATOR18MC.Caption = "ZENRATOR18_MC MOTHER COIL INVENTORY VALUE BY MATERIAL SPEC"
        Me.mnuZENRATOR18MC.Id = 157
        Me.mnuZENRATOR18MC.Name = "mnuZENRATOR18MC"
        '
        'mnuZENRATOR19FG
        '
        Me.mnuZENRATOR19FG.Caption = "ZENRATOR19_FG FINISH GOODS INVENTORY VALUE BY CUSTOMER CODE"
        Me.mnuZENRATOR19FG.Id = 158
        Me.mnuZENRATOR19FG.Name = "mnuZENRATOR19FG"
        '
        'mnuZENRATOR19MC
        '
        Me.mnuZENRATOR19MC.Caption = "ZENRATOR19_MC MOTHER COIL INVENTORY VALUE"
        Me.mnuZENRATOR19MC.Id = 159
        Me.mnuZENRATOR19MC.Name = "mnuZENRATOR19MC"
        '
        'BarMdiChildrenListItem1
        '
        Me.BarMdiChildrenListItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarMdiChildrenListItem1.Caption = "Windows"
        Me.BarMdiChildrenListItem1.Id = 23
        Me.BarMdiChildrenListItem1.Name = "BarMdiChildrenListItem1"
        '
        'mnuHelp
        '
        Me.mnuHelp.Caption = "Help"
        Me.mnuHelp.Id = 24
        Me.mnuHelp.Name = "mnuHelp"
        '
        'Bar3
        '
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar3.Appearance.Options.UseFont = True
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarInfo)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Custom 4"
        '
        'BarInfo
        '
        Me.BarInfo.Caption = "Info"
        Me.BarInfo.Id = 3
        Me.BarInfo.Name = "BarInfo"
        Me.BarInfo.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarSubItem17
        '
        Me.BarSubItem17.Caption = "โปรแกรมแก้ไขข้อมูลลูกหนี้ปลายปี"
        Me.BarSubItem17.Id = 17
        Me.BarSubItem17.Name = "BarSubItem17"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "RF018 CREDIT BALANCE"
        Me.BarButtonItem1.Id = 29
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Id = 36
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Id = 37
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Id = 38
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "ZENRATOR012B ประมวลผล F/G COSTING (UPDATE)"
        Me.BarButtonItem5.Id = 121
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "STOCK REPORT"
        Me.BarButtonItem6.Id = 172
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'mnuZENRATOR018_MC
        '
        Me.mnuZENRATOR018_MC.Caption = "ZENRATOR018_MC MOTHER COIL INVENTORY VALUE BY MATERIAL SPEC"
        Me.mnuZENRATOR018_MC.Id = 179
        Me.mnuZENRATOR018_MC.Name = "mnuZENRATOR018_MC"
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.XtraTabbedMdiManager1.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.XtraTabbedMdiManager1.Appearance.Options.UseBackColor = True
        Me.XtraTabbedMdiManager1.AppearancePage.PageClient.BorderColor = System.Drawing.Color.Gray
        Me.XtraTabbedMdiManager1.AppearancePage.PageClient.Options.UseBorderColor = True
        Me.XtraTabbedMdiManager1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabbedMdiManager1.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1032, 738)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DoubleBuffered = True
        Me.IsMdiContainer = True
        Me.Name = "MainMenu"
        Me.Text = "CS ACCOUNT 2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
