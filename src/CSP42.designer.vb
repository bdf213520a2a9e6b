Partial Class CSP42
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP42))
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_ABV1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBAL_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBAL_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataTable3 = New System.Data.DataTable
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn74 = New System.Data.DataColumn
        Me.DataTable4 = New System.Data.DataTable
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.DataColumn53 = New System.Data.DataColumn
        Me.DataColumn54 = New System.Data.DataColumn
        Me.DataColumn55 = New System.Data.DataColumn
        Me.DataColumn56 = New System.Data.DataColumn
        Me.DataColumn57 = New System.Data.DataColumn
        Me.DataColumn58 = New System.Data.DataColumn
        Me.DataColumn59 = New System.Data.DataColumn
        Me.DataColumn60 = New System.Data.DataColumn
        Me.DataColumn61 = New System.Data.DataColumn
        Me.DataColumn62 = New System.Data.DataColumn
        Me.DataColumn63 = New System.Data.DataColumn
        Me.DataColumn64 = New System.Data.DataColumn
        Me.DataColumn65 = New System.Data.DataColumn
        Me.DataColumn66 = New System.Data.DataColumn
        Me.DataColumn77 = New System.Data.DataColumn
        Me.DataTable5 = New System.Data.DataTable
        Me.DataColumn67 = New System.Data.DataColumn
        Me.DataColumn68 = New System.Data.DataColumn
        Me.DataColumn69 = New System.Data.DataColumn
        Me.DataColumn70 = New System.Data.DataColumn
        Me.DataColumn71 = New System.Data.DataColumn
        Me.DataColumn72 = New System.Data.DataColumn
        Me.DataColumn73 = New System.Data.DataColumn
        Me.DataColumn75 = New System.Data.DataColumn
        Me.DataColumn76 = New System.Data.DataColumn
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LueACC_PAYABLE_NO = New DevExpress.XtraEditors.LookUpEdit
        Me.LueLOCAL_COUNTRY = New DevExpress.XtraEditors.LookUpEdit
        Me.LueIMPORT_LOCAL = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxREPORT_NO = New DevExpress.XtraEditors.TextEdit
        Me.TbxIMPORT_NO = New DevExpress.XtraEditors.TextEdit
        Me.TbxACC_NAME_ENG = New DevExpress.XtraEditors.TextEdit
        Me.TbxMARK_NOS = New DevExpress.XtraEditors.TextEdit
        Me.TbxVESSEL_NAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAKER = New DevExpress.XtraEditors.TextEdit
        Me.TbxINLAND_NO = New DevExpress.XtraEditors.TextEdit
        Me.ChkDN_CN_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBAHT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxEX_RATE = New DevExpress.XtraEditors.TextEdit
        Me.TbxTOTAL_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxIMPORT2_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxINLAND2_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxIMPORT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxINLAND_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxUS_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxRCV_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINVOICE_NO = New JALTETRA.textboxSearchPFRF
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnAddCN = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAddDN = New DevExpress.XtraEditors.SimpleButton
        Me.CboMAT_ABV = New DevExpress.XtraEditors.ComboBoxEdit
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colLC_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTRACT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWL_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRCV_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_ABV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINLAND_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colTAX_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEX_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colEX_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAMOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAVG_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.TbxCONTRACT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLC_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.TbxWL_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.BtnAddCN3 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAddDN3 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSearch3 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd3 = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.TbxINVNO3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnViewReport = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini1 = New JALTETRA.ReportViewerMini
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.btnViewReport2 = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini2 = New JALTETRA.ReportViewerMini
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.LueACC_PAYABLE_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueLOCAL_COUNTRY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueIMPORT_LOCAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREPORT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIMPORT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACC_NAME_ENG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMARK_NOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVESSEL_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAKER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINLAND_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDN_CN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBAHT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEX_RATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIMPORT2_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINLAND2_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIMPORT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINLAND_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUS_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRCV_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CboMAT_ABV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLC_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWL_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINVNO3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridView5
        '
        Me.GridView5.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView5.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMAT_NO, Me.colMAT_ABV1, Me.colMAT_SPEC1, Me.colSIZE1, Me.colMAT_CODE, Me.colBAL_QTY, Me.colBAL_WT, Me.colIN_DATE})
        Me.GridView5.GridControl = Me.GridControl3
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.Editable = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT_NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 0
        '
        'colMAT_ABV1
        '
        Me.colMAT_ABV1.Caption = "MAT_ABV"
        Me.colMAT_ABV1.FieldName = "MAT_ABV"
        Me.colMAT_ABV1.Name = "colMAT_ABV1"
        Me.colMAT_ABV1.Visible = True
        Me.colMAT_ABV1.VisibleIndex = 1
        '
        'colMAT_SPEC1
        '
        Me.colMAT_SPEC1.Caption = "MAT_SPEC"
        Me.colMAT_SPEC1.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC1.Name = "colMAT_SPEC1"
        Me.colMAT_SPEC1.Visible = True
        Me.colMAT_SPEC1.VisibleIndex = 2
        '
        'colSIZE1
        '
        Me.colSIZE1.Caption = "SIZE"
        Me.colSIZE1.FieldName = "SIZE"
        Me.colSIZE1.Name = "colSIZE1"
        Me.colSIZE1.Visible = True
        Me.colSIZE1.VisibleIndex = 3
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT_CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 4
        '
        'colBAL_QTY
        '
        Me.colBAL_QTY.Caption = "BAL_QTY"
        Me.colBAL_QTY.FieldName = "BAL_QTY"
        Me.colBAL_QTY.Name = "colBAL_QTY"
        Me.colBAL_QTY.Visible = True
        Me.colBAL_QTY.VisibleIndex = 5
        '
        'colBAL_WT
        '
        Me.colBAL_WT.Caption = "BAL_WT"
        Me.colBAL_WT.FieldName = "BAL_WT"
        Me.colBAL_WT.Name = "colBAL_WT"
        Me.colBAL_WT.Visible = True
        Me.colBAL_WT.VisibleIndex = 6
        '
        'colIN_DATE
        '
        Me.colIN_DATE.Caption = "IN_DATE"
        Me.colIN_DATE.FieldName = "IN_DATE"
        Me.colIN_DATE.Name = "colIN_DATE"
        Me.colIN_DATE.Visible = True
        Me.colIN_DATE.VisibleIndex = 7
        '
        'GridControl3
        '
        Me.GridControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl3.DataMember = "Table3"
        Me.GridControl3.DataSource = Me.DataSet1
        '
        'GridControl3.EmbeddedNavigator
        '
        Me.GridControl3.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl3.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl3.EmbeddedNavigator.Name = ""
        GridLevelNode3.LevelTemplate = Me.GridView5
        GridLevelNode3.RelationName = "Relation1"
        Me.GridControl3.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode3})
        Me.GridControl3.Location = New System.Drawing.Point(1, 36)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit4})
        Me.GridControl3.Size = New System.Drawing.Size(842, 195)
        Me.GridControl3.TabIndex = 5
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3, Me.GridView5})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Relations.AddRange(New System.Data.DataRelation() {New System.Data.DataRelation("Relation1", "Table3", "Table5", New String() {"INVOICE_NO", "MAT_SPEC", "MAT_ABV", "SIZE", "RCV_DATE"}, New String() {"INVOICE_NO", "MAT_SPEC", "MAT_ABV", "SIZE", "IN_DATE"}, False)})
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2, Me.DataTable3, Me.DataTable4, Me.DataTable5})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.ColumnName = "LC_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.AllowDBNull = False
        Me.DataColumn2.ColumnName = "CONTRACT_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.AllowDBNull = False
        Me.DataColumn3.ColumnName = "WL_DATE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "RCV_DATE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MAT_TYPE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "MAT_ABV"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAT_SPEC"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "SIZE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "IN_QTY"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "IN_WT"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "MAT_NO"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "AVG_COST"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "AMOUNT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "INLAND_AMT"
        Me.DataColumn24.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "TAX_AMT"
        Me.DataColumn25.DataType = GetType(Decimal)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "EX_AMT"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "EX_RATE"
        Me.DataColumn27.DataType = GetType(Decimal)
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "LC_NO"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "CONTRACT_NO"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "WL_DATE"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "RCV_DATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "MAT_TYPE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "MAT_ABV"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "MAT_SPEC"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "SIZE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "IN_QTY"
        Me.DataColumn22.DataType = GetType(Integer)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "IN_WT"
        Me.DataColumn23.DataType = GetType(Integer)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "TAX_AMT"
        Me.DataColumn28.DataType = GetType(Decimal)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "EX_AMT"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "EX_RATE"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "INLAND_AMT"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "AMOUNT"
        Me.DataColumn32.DataType = GetType(Decimal)
        '
        'DataTable3
        '
        Me.DataTable3.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn74})
        Me.DataTable3.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"INVOICE_NO", "MAT_SPEC", "MAT_ABV", "SIZE", "RCV_DATE"}, True)})
        Me.DataTable3.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn74, Me.DataColumn39, Me.DataColumn38, Me.DataColumn40, Me.DataColumn36}
        Me.DataTable3.TableName = "Table3"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "LC_NO"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "CONTRACT_NO"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "WL_DATE"
        '
        'DataColumn36
        '
        Me.DataColumn36.AllowDBNull = False
        Me.DataColumn36.ColumnName = "RCV_DATE"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "MAT_TYPE"
        '
        'DataColumn38
        '
        Me.DataColumn38.AllowDBNull = False
        Me.DataColumn38.ColumnName = "MAT_ABV"
        '
        'DataColumn39
        '
        Me.DataColumn39.AllowDBNull = False
        Me.DataColumn39.ColumnName = "MAT_SPEC"
        '
        'DataColumn40
        '
        Me.DataColumn40.AllowDBNull = False
        Me.DataColumn40.ColumnName = "SIZE"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "IN_QTY"
        Me.DataColumn41.DataType = GetType(Integer)
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "IN_WT"
        Me.DataColumn42.DataType = GetType(Integer)
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "MAT_NO"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "AVG_COST"
        Me.DataColumn44.DataType = GetType(Decimal)
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "AMOUNT"
        Me.DataColumn45.DataType = GetType(Decimal)
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "INLAND_AMT"
        Me.DataColumn46.DataType = GetType(Decimal)
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "TAX_AMT"
        Me.DataColumn47.DataType = GetType(Decimal)
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "EX_AMT"
        Me.DataColumn48.DataType = GetType(Decimal)
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "EX_RATE"
        Me.DataColumn49.DataType = GetType(Decimal)
        '
        'DataColumn74
        '
        Me.DataColumn74.AllowDBNull = False
        Me.DataColumn74.ColumnName = "INVOICE_NO"
        '
        'DataTable4
        '
        Me.DataTable4.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn77})
        Me.DataTable4.TableName = "Table4"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "LC_NO"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "CONTRACT_NO"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "WL_DATE"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "RCV_DATE"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "MAT_TYPE"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "MAT_ABV"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "MAT_SPEC"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "SIZE"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "IN_QTY"
        Me.DataColumn58.DataType = GetType(Integer)
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "IN_WT"
        Me.DataColumn59.DataType = GetType(Integer)
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "MAT_NO"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "AVG_COST"
        Me.DataColumn61.DataType = GetType(Decimal)
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "AMOUNT"
        Me.DataColumn62.DataType = GetType(Decimal)
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "INLAND_AMT"
        Me.DataColumn63.DataType = GetType(Decimal)
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "TAX_AMT"
        Me.DataColumn64.DataType = GetType(Decimal)
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "EX_AMT"
        Me.DataColumn65.DataType = GetType(Decimal)
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "EX_RATE"
        Me.DataColumn66.DataType = GetType(Decimal)
        '
        'DataColumn77
        '
        Me.DataColumn77.ColumnName = "INVOICE_NO"
        '
        'DataTable5
        '
        Me.DataTable5.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn67, Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73, Me.DataColumn75, Me.DataColumn76})
        Me.DataTable5.Constraints.AddRange(New System.Data.Constraint() {New System.Data.ForeignKeyConstraint("Relation1", "Table3", New String() {"INVOICE_NO", "MAT_SPEC", "MAT_ABV", "SIZE", "RCV_DATE"}, New String() {"INVOICE_NO", "MAT_SPEC", "MAT_ABV", "SIZE", "IN_DATE"}, System.Data.AcceptRejectRule.None, System.Data.Rule.Cascade, System.Data.Rule.Cascade)})
        Me.DataTable5.TableName = "Table5"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "MAT_NO"
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "MAT_ABV"
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "MAT_SPEC"
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "SIZE"
        '
        'DataColumn71
        '
        Me.DataColumn71.ColumnName = "MAT_CODE"
        '
        'DataColumn72
        '
        Me.DataColumn72.ColumnName = "BAL_QTY"
        Me.DataColumn72.DataType = GetType(Integer)
        '
        'DataColumn73
        '
        Me.DataColumn73.ColumnName = "BAL_WT"
        Me.DataColumn73.DataType = GetType(Integer)
        '
        'DataColumn75
        '
        Me.DataColumn75.ColumnName = "IN_DATE"
        '
        'DataColumn76
        '
        Me.DataColumn76.ColumnName = "INVOICE_NO"
        '
        'GridView3
        '
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView3.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsCustomization.AllowFilter = False
        Me.GridView3.OptionsCustomization.AllowGroup = False
        Me.GridView3.OptionsCustomization.AllowSort = False
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowIndicator = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "L/C No."
        Me.GridColumn11.FieldName = "LC_NO"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 81
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Contract No."
        Me.GridColumn12.FieldName = "CONTRACT_NO"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        Me.GridColumn12.Width = 97
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "WL Date"
        Me.GridColumn13.FieldName = "WL_DATE"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        Me.GridColumn13.Width = 79
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "RCV Date"
        Me.GridColumn14.FieldName = "RCV_DATE"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        Me.GridColumn14.Width = 79
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Mat Type"
        Me.GridColumn15.FieldName = "MAT_TYPE"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        Me.GridColumn15.Width = 72
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Mat ABV"
        Me.GridColumn16.FieldName = "MAT_ABV"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 5
        Me.GridColumn16.Width = 68
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Mat Spec"
        Me.GridColumn17.FieldName = "MAT_SPEC"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        Me.GridColumn17.Width = 97
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Size"
        Me.GridColumn18.FieldName = "SIZE"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 7
        Me.GridColumn18.Width = 109
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Qty"
        Me.GridColumn19.FieldName = "IN_QTY"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 8
        Me.GridColumn19.Width = 68
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Wt"
        Me.GridColumn20.FieldName = "IN_WT"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 9
        Me.GridColumn20.Width = 68
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit4.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit4.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BackgroundImage = My.Resources.Resources.Header2
        Me.PanelControl3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LblHeaderName)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(996, 50)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'LblHeaderName
        '
        Me.LblHeaderName.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblHeaderName.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderName.Appearance.Options.UseFont = True
        Me.LblHeaderName.Appearance.Options.UseForeColor = True
        Me.LblHeaderName.Location = New System.Drawing.Point(28, 0)
        Me.LblHeaderName.Name = "LblHeaderName"
        Me.LblHeaderName.Size = New System.Drawing.Size(546, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSP42  กรอกรับข้อมูลวัตถุดิบจากโรงงานมาฝ่ายบัญชี"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 56)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(976, 552)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage4, Me.XtraTabPage3, Me.XtraTabPage5})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(967, 518)
        Me.XtraTabPage1.Text = "Data"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LueACC_PAYABLE_NO)
        Me.PanelControl1.Controls.Add(Me.LueLOCAL_COUNTRY)
        Me.PanelControl1.Controls.Add(Me.LueIMPORT_LOCAL)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxREPORT_NO)
        Me.PanelControl1.Controls.Add(Me.TbxIMPORT_NO)
        Me.PanelControl1.Controls.Add(Me.TbxACC_NAME_ENG)
        Me.PanelControl1.Controls.Add(Me.TbxMARK_NOS)
        Me.PanelControl1.Controls.Add(Me.TbxVESSEL_NAME)
        Me.PanelControl1.Controls.Add(Me.TbxMAKER)
        Me.PanelControl1.Controls.Add(Me.TbxINLAND_NO)
        Me.PanelControl1.Controls.Add(Me.ChkDN_CN_FLAG)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.TbxBAHT_AMT)
        Me.PanelControl1.Controls.Add(Me.TbxEX_RATE)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT)
        Me.PanelControl1.Controls.Add(Me.TbxIMPORT2_AMT)
        Me.PanelControl1.Controls.Add(Me.TbxINLAND2_AMT)
        Me.PanelControl1.Controls.Add(Me.TbxIMPORT_AMT)
        Me.PanelControl1.Controls.Add(Me.TbxINLAND_AMT)
        Me.PanelControl1.Controls.Add(Me.TbxUS_AMT)
        Me.PanelControl1.Controls.Add(Me.TbxRCV_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxINVOICE_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(967, 229)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LueACC_PAYABLE_NO
        '
        Me.LueACC_PAYABLE_NO.Location = New System.Drawing.Point(135, 173)
        Me.LueACC_PAYABLE_NO.Name = "LueACC_PAYABLE_NO"
        Me.LueACC_PAYABLE_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueACC_PAYABLE_NO.Properties.Appearance.Options.UseFont = True
        Me.LueACC_PAYABLE_NO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueACC_PAYABLE_NO.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ACC_NO", "ACC No.", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ACC_NAME_ENG", "ACC Name", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.LueACC_PAYABLE_NO.Properties.NullText = ""
        Me.LueACC_PAYABLE_NO.Size = New System.Drawing.Size(138, 22)
        Me.LueACC_PAYABLE_NO.TabIndex = 16
        '
        'LueLOCAL_COUNTRY
        '
        Me.LueLOCAL_COUNTRY.Location = New System.Drawing.Point(426, 145)
        Me.LueLOCAL_COUNTRY.Name = "LueLOCAL_COUNTRY"
        Me.LueLOCAL_COUNTRY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueLOCAL_COUNTRY.Properties.Appearance.Options.UseFont = True
        Me.LueLOCAL_COUNTRY.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueLOCAL_COUNTRY.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("COUNTRY_CODE", "Code", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("COUNTRY_NAME", "Country", 40)})
        Me.LueLOCAL_COUNTRY.Properties.NullText = ""
        Me.LueLOCAL_COUNTRY.Size = New System.Drawing.Size(138, 22)
        Me.LueLOCAL_COUNTRY.TabIndex = 17
        '
        'LueIMPORT_LOCAL
        '
        Me.LueIMPORT_LOCAL.Location = New System.Drawing.Point(716, 145)
        Me.LueIMPORT_LOCAL.Name = "LueIMPORT_LOCAL"
        Me.LueIMPORT_LOCAL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueIMPORT_LOCAL.Properties.Appearance.Options.UseFont = True
        Me.LueIMPORT_LOCAL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueIMPORT_LOCAL.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TYPE", "TYPE", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DESC", "DESC", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.LueIMPORT_LOCAL.Properties.NullText = ""
        Me.LueIMPORT_LOCAL.Properties.ReadOnly = True
        Me.LueIMPORT_LOCAL.Size = New System.Drawing.Size(138, 22)
        Me.LueIMPORT_LOCAL.TabIndex = 15
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(584, 120)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl13.TabIndex = 73
        Me.LabelControl13.Text = "Report No. :"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Location = New System.Drawing.Point(584, 148)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl18.TabIndex = 73
        Me.LabelControl18.Text = "Import/Local :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(294, 120)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl12.TabIndex = 73
        Me.LabelControl12.Text = "Import No. :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Location = New System.Drawing.Point(294, 149)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl15.TabIndex = 73
        Me.LabelControl15.Text = "Country :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Location = New System.Drawing.Point(3, 176)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl16.TabIndex = 73
        Me.LabelControl16.Text = "Payable ACC No. :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Location = New System.Drawing.Point(294, 204)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl20.TabIndex = 73
        Me.LabelControl20.Text = "Mark && NOS :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Location = New System.Drawing.Point(3, 204)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl19.TabIndex = 73
        Me.LabelControl19.Text = "Vessel Name :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(3, 148)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl14.TabIndex = 73
        Me.LabelControl14.Text = "Maker :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(3, 120)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl11.TabIndex = 73
        Me.LabelControl11.Text = "In Land No. :"
        '
        'TbxREPORT_NO
        '
        Me.TbxREPORT_NO.EnterMoveNextControl = True
        Me.TbxREPORT_NO.Location = New System.Drawing.Point(716, 117)
        Me.TbxREPORT_NO.Name = "TbxREPORT_NO"
        Me.TbxREPORT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxREPORT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxREPORT_NO.Size = New System.Drawing.Size(138, 22)
        Me.TbxREPORT_NO.TabIndex = 13
        '
        'TbxIMPORT_NO
        '
        Me.TbxIMPORT_NO.EnterMoveNextControl = True
        Me.TbxIMPORT_NO.Location = New System.Drawing.Point(426, 117)
        Me.TbxIMPORT_NO.Name = "TbxIMPORT_NO"
        Me.TbxIMPORT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIMPORT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxIMPORT_NO.Size = New System.Drawing.Size(138, 22)
        Me.TbxIMPORT_NO.TabIndex = 12
        '
        'TbxACC_NAME_ENG
        '
        Me.TbxACC_NAME_ENG.EnterMoveNextControl = True
        Me.TbxACC_NAME_ENG.Location = New System.Drawing.Point(279, 173)
        Me.TbxACC_NAME_ENG.Name = "TbxACC_NAME_ENG"
        Me.TbxACC_NAME_ENG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxACC_NAME_ENG.Properties.Appearance.Options.UseFont = True
        Me.TbxACC_NAME_ENG.Properties.ReadOnly = True
        Me.TbxACC_NAME_ENG.Size = New System.Drawing.Size(575, 22)
        Me.TbxACC_NAME_ENG.TabIndex = 74
        '
        'TbxMARK_NOS
        '
        Me.TbxMARK_NOS.EnterMoveNextControl = True
        Me.TbxMARK_NOS.Location = New System.Drawing.Point(426, 201)
        Me.TbxMARK_NOS.Name = "TbxMARK_NOS"
        Me.TbxMARK_NOS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMARK_NOS.Properties.Appearance.Options.UseFont = True
        Me.TbxMARK_NOS.Size = New System.Drawing.Size(428, 22)
        Me.TbxMARK_NOS.TabIndex = 19
        '
        'TbxVESSEL_NAME
        '
        Me.TbxVESSEL_NAME.EnterMoveNextControl = True
        Me.TbxVESSEL_NAME.Location = New System.Drawing.Point(135, 201)
        Me.TbxVESSEL_NAME.Name = "TbxVESSEL_NAME"
        Me.TbxVESSEL_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVESSEL_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxVESSEL_NAME.Size = New System.Drawing.Size(138, 22)
        Me.TbxVESSEL_NAME.TabIndex = 18
        '
        'TbxMAKER
        '
        Me.TbxMAKER.EnterMoveNextControl = True
        Me.TbxMAKER.Location = New System.Drawing.Point(135, 145)
        Me.TbxMAKER.Name = "TbxMAKER"
        Me.TbxMAKER.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMAKER.Properties.Appearance.Options.UseFont = True
        Me.TbxMAKER.Size = New System.Drawing.Size(138, 22)
        Me.TbxMAKER.TabIndex = 14
        '
        'TbxINLAND_NO
        '
        Me.TbxINLAND_NO.EnterMoveNextControl = True
        Me.TbxINLAND_NO.Location = New System.Drawing.Point(135, 117)
        Me.TbxINLAND_NO.Name = "TbxINLAND_NO"
        Me.TbxINLAND_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINLAND_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxINLAND_NO.Size = New System.Drawing.Size(138, 22)
        Me.TbxINLAND_NO.TabIndex = 11
        '
        'ChkDN_CN_FLAG
        '
        Me.ChkDN_CN_FLAG.Location = New System.Drawing.Point(714, 5)
        Me.ChkDN_CN_FLAG.Name = "ChkDN_CN_FLAG"
        Me.ChkDN_CN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDN_CN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkDN_CN_FLAG.Properties.Caption = "DEBIT/CREDIT"
        Me.ChkDN_CN_FLAG.Size = New System.Drawing.Size(124, 21)
        Me.ChkDN_CN_FLAG.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(586, 35)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl2.TabIndex = 70
        Me.LabelControl2.Text = "Baht Amount :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(296, 35)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl1.TabIndex = 70
        Me.LabelControl1.Text = "Exchange Rate :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(586, 91)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl10.TabIndex = 70
        Me.LabelControl10.Text = "Total Amount :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(296, 91)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl9.TabIndex = 70
        Me.LabelControl9.Text = "Import Amount 2 :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(296, 63)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl5.TabIndex = 70
        Me.LabelControl5.Text = "In Land Amount 2 :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(5, 91)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl7.TabIndex = 70
        Me.LabelControl7.Text = "Import Amount :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(5, 63)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl3.TabIndex = 70
        Me.LabelControl3.Text = "In Land Amount :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(5, 35)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl6.TabIndex = 70
        Me.LabelControl6.Text = "USD Amount :"
        '
        'TbxBAHT_AMT
        '
        Me.TbxBAHT_AMT.EnterMoveNextControl = True
        Me.TbxBAHT_AMT.Location = New System.Drawing.Point(716, 33)
        Me.TbxBAHT_AMT.Name = "TbxBAHT_AMT"
        Me.TbxBAHT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBAHT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxBAHT_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBAHT_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBAHT_AMT.Properties.Mask.EditMask = "n"
        Me.TbxBAHT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBAHT_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxBAHT_AMT.TabIndex = 5
        '
        'TbxEX_RATE
        '
        Me.TbxEX_RATE.EnterMoveNextControl = True
        Me.TbxEX_RATE.Location = New System.Drawing.Point(426, 33)
        Me.TbxEX_RATE.Name = "TbxEX_RATE"
        Me.TbxEX_RATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEX_RATE.Properties.Appearance.Options.UseFont = True
        Me.TbxEX_RATE.Properties.DisplayFormat.FormatString = "n5"
        Me.TbxEX_RATE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxEX_RATE.Properties.Mask.EditMask = "n5"
        Me.TbxEX_RATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEX_RATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxEX_RATE.TabIndex = 4
        '
        'TbxTOTAL_AMT
        '
        Me.TbxTOTAL_AMT.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT.Location = New System.Drawing.Point(716, 89)
        Me.TbxTOTAL_AMT.Name = "TbxTOTAL_AMT"
        Me.TbxTOTAL_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTOTAL_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT.Properties.ReadOnly = True
        Me.TbxTOTAL_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxTOTAL_AMT.TabIndex = 10
        '
        'TbxIMPORT2_AMT
        '
        Me.TbxIMPORT2_AMT.EnterMoveNextControl = True
        Me.TbxIMPORT2_AMT.Location = New System.Drawing.Point(426, 89)
        Me.TbxIMPORT2_AMT.Name = "TbxIMPORT2_AMT"
        Me.TbxIMPORT2_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIMPORT2_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxIMPORT2_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxIMPORT2_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxIMPORT2_AMT.Properties.Mask.EditMask = "n"
        Me.TbxIMPORT2_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxIMPORT2_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxIMPORT2_AMT.TabIndex = 9
        '
        'TbxINLAND2_AMT
        '
        Me.TbxINLAND2_AMT.EnterMoveNextControl = True
        Me.TbxINLAND2_AMT.Location = New System.Drawing.Point(426, 61)
        Me.TbxINLAND2_AMT.Name = "TbxINLAND2_AMT"
        Me.TbxINLAND2_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINLAND2_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxINLAND2_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxINLAND2_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxINLAND2_AMT.Properties.Mask.EditMask = "n"
        Me.TbxINLAND2_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxINLAND2_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxINLAND2_AMT.TabIndex = 7
        '
        'TbxIMPORT_AMT
        '
        Me.TbxIMPORT_AMT.EnterMoveNextControl = True
        Me.TbxIMPORT_AMT.Location = New System.Drawing.Point(135, 89)
        Me.TbxIMPORT_AMT.Name = "TbxIMPORT_AMT"
        Me.TbxIMPORT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIMPORT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxIMPORT_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxIMPORT_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxIMPORT_AMT.Properties.Mask.EditMask = "n"
        Me.TbxIMPORT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxIMPORT_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxIMPORT_AMT.TabIndex = 8
        '
        'TbxINLAND_AMT
        '
        Me.TbxINLAND_AMT.EnterMoveNextControl = True
        Me.TbxINLAND_AMT.Location = New System.Drawing.Point(135, 61)
        Me.TbxINLAND_AMT.Name = "TbxINLAND_AMT"
        Me.TbxINLAND_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINLAND_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxINLAND_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxINLAND_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxINLAND_AMT.Properties.Mask.EditMask = "n"
        Me.TbxINLAND_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxINLAND_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxINLAND_AMT.TabIndex = 6
        '
        'TbxUS_AMT
        '
        Me.TbxUS_AMT.EnterMoveNextControl = True
        Me.TbxUS_AMT.Location = New System.Drawing.Point(135, 33)
        Me.TbxUS_AMT.Name = "TbxUS_AMT"
        Me.TbxUS_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxUS_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxUS_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxUS_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxUS_AMT.Properties.Mask.EditMask = "n"
        Me.TbxUS_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUS_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxUS_AMT.TabIndex = 3
        '
        'TbxRCV_DATE
        '
        Me.TbxRCV_DATE.EnterMoveNextControl = True
        Me.TbxRCV_DATE.Location = New System.Drawing.Point(426, 5)
        Me.TbxRCV_DATE.Name = "TbxRCV_DATE"
        Me.TbxRCV_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRCV_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxRCV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxRCV_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRCV_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxRCV_DATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxRCV_DATE.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(319, 8)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 65
        Me.LabelControl4.Text = "Receive Date :"
        '
        'TbxINVOICE_NO
        '
        Me.TbxINVOICE_NO.Location = New System.Drawing.Point(135, 5)
        Me.TbxINVOICE_NO.Name = "TbxINVOICE_NO"
        Me.TbxINVOICE_NO.Size = New System.Drawing.Size(165, 22)
        Me.TbxINVOICE_NO.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(3, 9)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl8.TabIndex = 23
        Me.LabelControl8.Text = "Invoice No. :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(967, 518)
        Me.XtraTabPage2.Text = "Data 2"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.BtnAddCN)
        Me.PanelControl2.Controls.Add(Me.BtnAddDN)
        Me.PanelControl2.Controls.Add(Me.CboMAT_ABV)
        Me.PanelControl2.Controls.Add(Me.BtnSearch)
        Me.PanelControl2.Controls.Add(Me.BtnAdd)
        Me.PanelControl2.Controls.Add(Me.GridControl2)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Controls.Add(Me.TbxCONTRACT_NO)
        Me.PanelControl2.Controls.Add(Me.LabelControl21)
        Me.PanelControl2.Controls.Add(Me.TbxLC_NO)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.TbxWL_DATE)
        Me.PanelControl2.Controls.Add(Me.LabelControl23)
        Me.PanelControl2.Controls.Add(Me.LabelControl22)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(967, 518)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnAddCN
        '
        Me.BtnAddCN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAddCN.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddCN.Appearance.Options.UseFont = True
        Me.BtnAddCN.Location = New System.Drawing.Point(908, 55)
        Me.BtnAddCN.Name = "BtnAddCN"
        Me.BtnAddCN.Size = New System.Drawing.Size(54, 31)
        Me.BtnAddCN.TabIndex = 7
        Me.BtnAddCN.Text = "Add CN"
        Me.BtnAddCN.Visible = False
        '
        'BtnAddDN
        '
        Me.BtnAddDN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAddDN.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddDN.Appearance.Options.UseFont = True
        Me.BtnAddDN.Location = New System.Drawing.Point(849, 55)
        Me.BtnAddDN.Name = "BtnAddDN"
        Me.BtnAddDN.Size = New System.Drawing.Size(54, 31)
        Me.BtnAddDN.TabIndex = 6
        Me.BtnAddDN.Text = "Add DN"
        Me.BtnAddDN.Visible = False
        '
        'CboMAT_ABV
        '
        Me.CboMAT_ABV.Location = New System.Drawing.Point(753, 7)
        Me.CboMAT_ABV.Name = "CboMAT_ABV"
        Me.CboMAT_ABV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboMAT_ABV.Properties.Appearance.Options.UseFont = True
        Me.CboMAT_ABV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboMAT_ABV.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboMAT_ABV.Size = New System.Drawing.Size(61, 22)
        Me.CboMAT_ABV.TabIndex = 3
        '
        'BtnSearch
        '
        Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.Image = My.Resources.Resources.zoomL
        Me.BtnSearch.Location = New System.Drawing.Point(849, 5)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(113, 32)
        Me.BtnSearch.TabIndex = 4
        Me.BtnSearch.Text = "Search"
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.Appearance.Options.UseFont = True
        Me.BtnAdd.Image = My.Resources.Resources.download
        Me.BtnAdd.Location = New System.Drawing.Point(849, 91)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(113, 32)
        Me.BtnAdd.TabIndex = 8
        Me.BtnAdd.Text = "Add"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        'GridControl2.EmbeddedNavigator
        '
        Me.GridControl2.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(1, 36)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.GridControl2.Size = New System.Drawing.Size(842, 141)
        Me.GridControl2.TabIndex = 5
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsCustomization.AllowSort = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "L/C No."
        Me.GridColumn1.FieldName = "LC_NO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 81
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Contract No."
        Me.GridColumn2.FieldName = "CONTRACT_NO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 97
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "WL Date"
        Me.GridColumn3.FieldName = "WL_DATE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 79
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "RCV Date"
        Me.GridColumn4.FieldName = "RCV_DATE"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 79
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Mat Type"
        Me.GridColumn5.FieldName = "MAT_TYPE"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 72
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Mat ABV"
        Me.GridColumn6.FieldName = "MAT_ABV"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 68
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Mat Spec"
        Me.GridColumn7.FieldName = "MAT_SPEC"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 97
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Size"
        Me.GridColumn8.FieldName = "SIZE"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 109
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Qty"
        Me.GridColumn9.FieldName = "IN_QTY"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 68
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Wt"
        Me.GridColumn10.FieldName = "IN_WT"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 68
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(3, 183)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN, Me.ResDate, Me.ResN4, Me.ResN5})
        Me.GridControl1.Size = New System.Drawing.Size(961, 332)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLC_NO, Me.colCONTRACT_NO, Me.colMAT_NO2, Me.colWL_DATE, Me.colRCV_DATE, Me.colMAT_TYPE, Me.colMAT_ABV, Me.colMAT_SPEC, Me.colSIZE, Me.colIN_QTY, Me.colIN_WT, Me.colINLAND_AMT, Me.colTAX_AMT, Me.colEX_RATE, Me.colEX_AMT, Me.colAMOUNT, Me.colAVG_COST})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colLC_NO
        '
        Me.colLC_NO.Caption = "L/C No."
        Me.colLC_NO.FieldName = "LC_NO"
        Me.colLC_NO.Name = "colLC_NO"
        Me.colLC_NO.OptionsColumn.AllowEdit = False
        Me.colLC_NO.OptionsColumn.AllowFocus = False
        Me.colLC_NO.Visible = True
        Me.colLC_NO.VisibleIndex = 0
        Me.colLC_NO.Width = 81
        '
        'colCONTRACT_NO
        '
        Me.colCONTRACT_NO.Caption = "Contract No."
        Me.colCONTRACT_NO.FieldName = "CONTRACT_NO"
        Me.colCONTRACT_NO.Name = "colCONTRACT_NO"
        Me.colCONTRACT_NO.OptionsColumn.AllowEdit = False
        Me.colCONTRACT_NO.OptionsColumn.AllowFocus = False
        Me.colCONTRACT_NO.Visible = True
        Me.colCONTRACT_NO.VisibleIndex = 1
        Me.colCONTRACT_NO.Width = 97
        '
        'colMAT_NO2
        '
        Me.colMAT_NO2.Caption = "Mat No"
        Me.colMAT_NO2.FieldName = "MAT_NO"
        Me.colMAT_NO2.Name = "colMAT_NO2"
        Me.colMAT_NO2.Visible = True
        Me.colMAT_NO2.VisibleIndex = 2
        '
        'colWL_DATE
        '
        Me.colWL_DATE.Caption = "WL Date"
        Me.colWL_DATE.FieldName = "WL_DATE"
        Me.colWL_DATE.Name = "colWL_DATE"
        Me.colWL_DATE.OptionsColumn.AllowEdit = False
        Me.colWL_DATE.OptionsColumn.AllowFocus = False
        Me.colWL_DATE.Visible = True
        Me.colWL_DATE.VisibleIndex = 3
        Me.colWL_DATE.Width = 79
        '
        'colRCV_DATE
        '
        Me.colRCV_DATE.Caption = "RCV Date"
        Me.colRCV_DATE.FieldName = "RCV_DATE"
        Me.colRCV_DATE.Name = "colRCV_DATE"
        Me.colRCV_DATE.OptionsColumn.AllowEdit = False
        Me.colRCV_DATE.OptionsColumn.AllowFocus = False
        Me.colRCV_DATE.Visible = True
        Me.colRCV_DATE.VisibleIndex = 4
        Me.colRCV_DATE.Width = 79
        '
        'colMAT_TYPE
        '
        Me.colMAT_TYPE.Caption = "Mat Type"
        Me.colMAT_TYPE.FieldName = "MAT_TYPE"
        Me.colMAT_TYPE.Name = "colMAT_TYPE"
        Me.colMAT_TYPE.OptionsColumn.AllowEdit = False
        Me.colMAT_TYPE.OptionsColumn.AllowFocus = False
        Me.colMAT_TYPE.Visible = True
        Me.colMAT_TYPE.VisibleIndex = 5
        Me.colMAT_TYPE.Width = 72
        '
        'colMAT_ABV
        '
        Me.colMAT_ABV.Caption = "Mat ABV"
        Me.colMAT_ABV.FieldName = "MAT_ABV"
        Me.colMAT_ABV.Name = "colMAT_ABV"
        Me.colMAT_ABV.OptionsColumn.AllowEdit = False
        Me.colMAT_ABV.OptionsColumn.AllowFocus = False
        Me.colMAT_ABV.Visible = True
        Me.colMAT_ABV.VisibleIndex = 6
        Me.colMAT_ABV.Width = 68
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "Mat Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.OptionsColumn.AllowEdit = False
        Me.colMAT_SPEC.OptionsColumn.AllowFocus = False
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 7
        Me.colMAT_SPEC.Width = 98
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.OptionsColumn.AllowEdit = False
        Me.colSIZE.OptionsColumn.AllowFocus = False
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 8
        Me.colSIZE.Width = 118
        '
        'colIN_QTY
        '
        Me.colIN_QTY.Caption = "Qty"
        Me.colIN_QTY.FieldName = "IN_QTY"
        Me.colIN_QTY.Name = "colIN_QTY"
        Me.colIN_QTY.OptionsColumn.AllowEdit = False
        Me.colIN_QTY.OptionsColumn.AllowFocus = False
        Me.colIN_QTY.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colIN_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colIN_QTY.Visible = True
        Me.colIN_QTY.VisibleIndex = 9
        Me.colIN_QTY.Width = 70
        '
        'colIN_WT
        '
        Me.colIN_WT.Caption = "Wt"
        Me.colIN_WT.FieldName = "IN_WT"
        Me.colIN_WT.Name = "colIN_WT"
        Me.colIN_WT.OptionsColumn.AllowEdit = False
        Me.colIN_WT.OptionsColumn.AllowFocus = False
        Me.colIN_WT.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colIN_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colIN_WT.Visible = True
        Me.colIN_WT.VisibleIndex = 10
        Me.colIN_WT.Width = 70
        '
        'colINLAND_AMT
        '
        Me.colINLAND_AMT.Caption = "INLAND AMT"
        Me.colINLAND_AMT.ColumnEdit = Me.ResN
        Me.colINLAND_AMT.FieldName = "INLAND_AMT"
        Me.colINLAND_AMT.Name = "colINLAND_AMT"
        Me.colINLAND_AMT.OptionsColumn.AllowEdit = False
        Me.colINLAND_AMT.Visible = True
        Me.colINLAND_AMT.VisibleIndex = 11
        Me.colINLAND_AMT.Width = 100
        '
        'ResN
        '
        Me.ResN.AutoHeight = False
        Me.ResN.DisplayFormat.FormatString = "n2"
        Me.ResN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN.Mask.EditMask = "n2"
        Me.ResN.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN.Name = "ResN"
        '
        'colTAX_AMT
        '
        Me.colTAX_AMT.Caption = "TAX AMT"
        Me.colTAX_AMT.ColumnEdit = Me.ResN
        Me.colTAX_AMT.FieldName = "TAX_AMT"
        Me.colTAX_AMT.Name = "colTAX_AMT"
        Me.colTAX_AMT.OptionsColumn.AllowEdit = False
        Me.colTAX_AMT.Visible = True
        Me.colTAX_AMT.VisibleIndex = 12
        Me.colTAX_AMT.Width = 76
        '
        'colEX_RATE
        '
        Me.colEX_RATE.Caption = "EX RATE"
        Me.colEX_RATE.ColumnEdit = Me.ResN5
        Me.colEX_RATE.FieldName = "EX_RATE"
        Me.colEX_RATE.Name = "colEX_RATE"
        Me.colEX_RATE.OptionsColumn.AllowEdit = False
        Me.colEX_RATE.Visible = True
        Me.colEX_RATE.VisibleIndex = 13
        Me.colEX_RATE.Width = 86
        '
        'ResN5
        '
        Me.ResN5.AutoHeight = False
        Me.ResN5.DisplayFormat.FormatString = "N5"
        Me.ResN5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN5.Mask.EditMask = "N5"
        Me.ResN5.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN5.Name = "ResN5"
        '
        'colEX_AMT
        '
        Me.colEX_AMT.Caption = "EX AMT"
        Me.colEX_AMT.ColumnEdit = Me.ResN
        Me.colEX_AMT.FieldName = "EX_AMT"
        Me.colEX_AMT.Name = "colEX_AMT"
        Me.colEX_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colEX_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colEX_AMT.Visible = True
        Me.colEX_AMT.VisibleIndex = 14
        Me.colEX_AMT.Width = 90
        '
        'colAMOUNT
        '
        Me.colAMOUNT.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colAMOUNT.AppearanceCell.Options.UseBackColor = True
        Me.colAMOUNT.Caption = "Amount"
        Me.colAMOUNT.ColumnEdit = Me.ResN
        Me.colAMOUNT.FieldName = "AMOUNT"
        Me.colAMOUNT.Name = "colAMOUNT"
        Me.colAMOUNT.OptionsColumn.AllowEdit = False
        Me.colAMOUNT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colAMOUNT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colAMOUNT.Visible = True
        Me.colAMOUNT.VisibleIndex = 15
        Me.colAMOUNT.Width = 69
        '
        'colAVG_COST
        '
        Me.colAVG_COST.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colAVG_COST.AppearanceCell.Options.UseBackColor = True
        Me.colAVG_COST.Caption = "AVG Cost"
        Me.colAVG_COST.ColumnEdit = Me.ResN4
        Me.colAVG_COST.FieldName = "AVG_COST"
        Me.colAVG_COST.Name = "colAVG_COST"
        Me.colAVG_COST.Visible = True
        Me.colAVG_COST.VisibleIndex = 16
        Me.colAVG_COST.Width = 76
        '
        'ResN4
        '
        Me.ResN4.AutoHeight = False
        Me.ResN4.DisplayFormat.FormatString = "n4"
        Me.ResN4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN4.Mask.EditMask = "n4"
        Me.ResN4.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN4.Name = "ResN4"
        '
        'ResDate
        '
        Me.ResDate.AutoHeight = False
        Me.ResDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDate.Mask.ShowPlaceHolders = False
        Me.ResDate.Name = "ResDate"
        '
        'TbxCONTRACT_NO
        '
        Me.TbxCONTRACT_NO.EnterMoveNextControl = True
        Me.TbxCONTRACT_NO.Location = New System.Drawing.Point(332, 7)
        Me.TbxCONTRACT_NO.Name = "TbxCONTRACT_NO"
        Me.TbxCONTRACT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCONTRACT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxCONTRACT_NO.Size = New System.Drawing.Size(138, 22)
        Me.TbxCONTRACT_NO.TabIndex = 1
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Location = New System.Drawing.Point(232, 10)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl21.TabIndex = 73
        Me.LabelControl21.Text = "Contract No. :"
        '
        'TbxLC_NO
        '
        Me.TbxLC_NO.EnterMoveNextControl = True
        Me.TbxLC_NO.Location = New System.Drawing.Point(88, 7)
        Me.TbxLC_NO.Name = "TbxLC_NO"
        Me.TbxLC_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLC_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxLC_NO.Size = New System.Drawing.Size(138, 22)
        Me.TbxLC_NO.TabIndex = 0
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Location = New System.Drawing.Point(5, 10)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl17.TabIndex = 73
        Me.LabelControl17.Text = "L/C No. :"
        '
        'TbxWL_DATE
        '
        Me.TbxWL_DATE.EnterMoveNextControl = True
        Me.TbxWL_DATE.Location = New System.Drawing.Point(584, 7)
        Me.TbxWL_DATE.Name = "TbxWL_DATE"
        Me.TbxWL_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxWL_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxWL_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxWL_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWL_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWL_DATE.Size = New System.Drawing.Size(99, 22)
        Me.TbxWL_DATE.TabIndex = 2
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.Location = New System.Drawing.Point(688, 11)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl23.TabIndex = 65
        Me.LabelControl23.Text = "Type :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Location = New System.Drawing.Point(477, 10)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl22.TabIndex = 65
        Me.LabelControl22.Text = "WL Date :"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(967, 518)
        Me.XtraTabPage4.Text = "Data 3"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.BtnAddCN3)
        Me.PanelControl4.Controls.Add(Me.BtnAddDN3)
        Me.PanelControl4.Controls.Add(Me.BtnSearch3)
        Me.PanelControl4.Controls.Add(Me.BtnAdd3)
        Me.PanelControl4.Controls.Add(Me.GridControl3)
        Me.PanelControl4.Controls.Add(Me.GridControl4)
        Me.PanelControl4.Controls.Add(Me.TbxINVNO3)
        Me.PanelControl4.Controls.Add(Me.LabelControl25)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(967, 518)
        Me.PanelControl4.TabIndex = 1
        Me.PanelControl4.Text = "PanelControl4"
        '
        'BtnAddCN3
        '
        Me.BtnAddCN3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAddCN3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddCN3.Appearance.Options.UseFont = True
        Me.BtnAddCN3.Location = New System.Drawing.Point(908, 55)
        Me.BtnAddCN3.Name = "BtnAddCN3"
        Me.BtnAddCN3.Size = New System.Drawing.Size(54, 31)
        Me.BtnAddCN3.TabIndex = 7
        Me.BtnAddCN3.Text = "Add CN"
        '
        'BtnAddDN3
        '
        Me.BtnAddDN3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAddDN3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddDN3.Appearance.Options.UseFont = True
        Me.BtnAddDN3.Location = New System.Drawing.Point(849, 55)
        Me.BtnAddDN3.Name = "BtnAddDN3"
        Me.BtnAddDN3.Size = New System.Drawing.Size(54, 31)
        Me.BtnAddDN3.TabIndex = 6
        Me.BtnAddDN3.Text = "Add DN"
        '
        'BtnSearch3
        '
        Me.BtnSearch3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearch3.Appearance.Options.UseFont = True
        Me.BtnSearch3.Image = My.Resources.Resources.zoomL
        Me.BtnSearch3.Location = New System.Drawing.Point(849, 5)
        Me.BtnSearch3.Name = "BtnSearch3"
        Me.BtnSearch3.Size = New System.Drawing.Size(113, 32)
        Me.BtnSearch3.TabIndex = 4
        Me.BtnSearch3.Text = "Search"
        '
        'BtnAdd3
        '
        Me.BtnAdd3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd3.Appearance.Options.UseFont = True
        Me.BtnAdd3.Image = My.Resources.Resources.download
        Me.BtnAdd3.Location = New System.Drawing.Point(849, 91)
        Me.BtnAdd3.Name = "BtnAdd3"
        Me.BtnAdd3.Size = New System.Drawing.Size(113, 32)
        Me.BtnAdd3.TabIndex = 8
        Me.BtnAdd3.Text = "Add"
        Me.BtnAdd3.Visible = False
        '
        'GridControl4
        '
        Me.GridControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl4.DataMember = "Table4"
        Me.GridControl4.DataSource = Me.DataSet1
        '
        'GridControl4.EmbeddedNavigator
        '
        Me.GridControl4.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl4.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl4.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl4.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl4.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl4.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl4.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl4.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl4.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl4.EmbeddedNavigator.Name = ""
        Me.GridControl4.Location = New System.Drawing.Point(3, 237)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit8, Me.RepositoryItemTextEdit7, Me.RepositoryItemTextEdit6})
        Me.GridControl4.Size = New System.Drawing.Size(961, 278)
        Me.GridControl4.TabIndex = 7
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView4.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn21, Me.GridColumn22, Me.colMAT_NO1, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsCustomization.AllowFilter = False
        Me.GridView4.OptionsCustomization.AllowGroup = False
        Me.GridView4.OptionsCustomization.AllowSort = False
        Me.GridView4.OptionsView.ShowFooter = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowIndicator = False
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "L/C No."
        Me.GridColumn21.FieldName = "LC_NO"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.AllowFocus = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 0
        Me.GridColumn21.Width = 81
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Contract No."
        Me.GridColumn22.FieldName = "CONTRACT_NO"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.OptionsColumn.AllowFocus = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 1
        Me.GridColumn22.Width = 97
        '
        'colMAT_NO1
        '
        Me.colMAT_NO1.Caption = "Mat No"
        Me.colMAT_NO1.FieldName = "MAT_NO"
        Me.colMAT_NO1.Name = "colMAT_NO1"
        Me.colMAT_NO1.Visible = True
        Me.colMAT_NO1.VisibleIndex = 2
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "WL Date"
        Me.GridColumn23.FieldName = "WL_DATE"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.AllowFocus = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 3
        Me.GridColumn23.Width = 79
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "RCV Date"
        Me.GridColumn24.FieldName = "RCV_DATE"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.OptionsColumn.AllowFocus = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 4
        Me.GridColumn24.Width = 79
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Mat Type"
        Me.GridColumn25.FieldName = "MAT_TYPE"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.OptionsColumn.AllowFocus = False
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 5
        Me.GridColumn25.Width = 72
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Mat ABV"
        Me.GridColumn26.FieldName = "MAT_ABV"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.OptionsColumn.AllowFocus = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 6
        Me.GridColumn26.Width = 68
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Mat Spec"
        Me.GridColumn27.FieldName = "MAT_SPEC"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.AllowFocus = False
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 7
        Me.GridColumn27.Width = 98
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Size"
        Me.GridColumn28.FieldName = "SIZE"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.AllowFocus = False
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 8
        Me.GridColumn28.Width = 118
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Qty"
        Me.GridColumn29.FieldName = "IN_QTY"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.OptionsColumn.AllowFocus = False
        Me.GridColumn29.SummaryItem.DisplayFormat = "{0:n0}"
        Me.GridColumn29.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 9
        Me.GridColumn29.Width = 70
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Wt"
        Me.GridColumn30.FieldName = "IN_WT"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.OptionsColumn.AllowFocus = False
        Me.GridColumn30.SummaryItem.DisplayFormat = "{0:n0}"
        Me.GridColumn30.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 10
        Me.GridColumn30.Width = 70
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "INLAND AMT"
        Me.GridColumn31.ColumnEdit = Me.RepositoryItemTextEdit5
        Me.GridColumn31.FieldName = "INLAND_AMT"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 11
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.DisplayFormat.FormatString = "n"
        Me.RepositoryItemTextEdit5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit5.Mask.EditMask = "n"
        Me.RepositoryItemTextEdit5.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "TAX AMT"
        Me.GridColumn32.ColumnEdit = Me.RepositoryItemTextEdit5
        Me.GridColumn32.FieldName = "TAX_AMT"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 12
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "EX RATE"
        Me.GridColumn33.ColumnEdit = Me.RepositoryItemTextEdit6
        Me.GridColumn33.FieldName = "EX_RATE"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 13
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.DisplayFormat.FormatString = "N5"
        Me.RepositoryItemTextEdit6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit6.Mask.EditMask = "N5"
        Me.RepositoryItemTextEdit6.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "EX AMT"
        Me.GridColumn34.ColumnEdit = Me.RepositoryItemTextEdit5
        Me.GridColumn34.FieldName = "EX_AMT"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.SummaryItem.DisplayFormat = "{0:n}"
        Me.GridColumn34.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 14
        '
        'GridColumn35
        '
        Me.GridColumn35.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.GridColumn35.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn35.Caption = "Amount"
        Me.GridColumn35.ColumnEdit = Me.RepositoryItemTextEdit5
        Me.GridColumn35.FieldName = "AMOUNT"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.SummaryItem.DisplayFormat = "{0:n}"
        Me.GridColumn35.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 15
        Me.GridColumn35.Width = 62
        '
        'GridColumn36
        '
        Me.GridColumn36.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.GridColumn36.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn36.Caption = "AVG Cost"
        Me.GridColumn36.ColumnEdit = Me.RepositoryItemTextEdit7
        Me.GridColumn36.FieldName = "AVG_COST"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 16
        Me.GridColumn36.Width = 81
        '
        'RepositoryItemTextEdit7
        '
        Me.RepositoryItemTextEdit7.AutoHeight = False
        Me.RepositoryItemTextEdit7.DisplayFormat.FormatString = "n4"
        Me.RepositoryItemTextEdit7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit7.Mask.EditMask = "n4"
        Me.RepositoryItemTextEdit7.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit7.Name = "RepositoryItemTextEdit7"
        '
        'RepositoryItemTextEdit8
        '
        Me.RepositoryItemTextEdit8.AutoHeight = False
        Me.RepositoryItemTextEdit8.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit8.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit8.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit8.Name = "RepositoryItemTextEdit8"
        '
        'TbxINVNO3
        '
        Me.TbxINVNO3.EnterMoveNextControl = True
        Me.TbxINVNO3.Location = New System.Drawing.Point(155, 8)
        Me.TbxINVNO3.Name = "TbxINVNO3"
        Me.TbxINVNO3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINVNO3.Properties.Appearance.Options.UseFont = True
        Me.TbxINVNO3.Size = New System.Drawing.Size(138, 22)
        Me.TbxINVNO3.TabIndex = 0
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Location = New System.Drawing.Point(55, 11)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl25.TabIndex = 73
        Me.LabelControl25.Text = "Invoice No. :"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.BtnViewReport)
        Me.XtraTabPage3.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(967, 518)
        Me.XtraTabPage3.Text = "REPORT"
        '
        'BtnViewReport
        '
        Me.BtnViewReport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReport.Appearance.Options.UseFont = True
        Me.BtnViewReport.Image = CType(resources.GetObject("BtnViewReport.Image"), System.Drawing.Image)
        Me.BtnViewReport.Location = New System.Drawing.Point(3, 3)
        Me.BtnViewReport.Name = "BtnViewReport"
        Me.BtnViewReport.Size = New System.Drawing.Size(137, 39)
        Me.BtnViewReport.TabIndex = 0
        Me.BtnViewReport.Text = "VIEW REPORT"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 42)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(967, 476)
        Me.ReportViewerMini1.TabIndex = 1
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.btnViewReport2)
        Me.XtraTabPage5.Controls.Add(Me.ReportViewerMini2)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(967, 518)
        Me.XtraTabPage5.Text = "REPORT"
        '
        'btnViewReport2
        '
        Me.btnViewReport2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewReport2.Appearance.Options.UseFont = True
        Me.btnViewReport2.Image = CType(resources.GetObject("btnViewReport2.Image"), System.Drawing.Image)
        Me.btnViewReport2.Location = New System.Drawing.Point(3, 2)
        Me.btnViewReport2.Name = "btnViewReport2"
        Me.btnViewReport2.Size = New System.Drawing.Size(137, 36)
        Me.btnViewReport2.TabIndex = 2
        Me.btnViewReport2.Text = "VIEW REPORT"
        '
        'ReportViewerMini2
        '
        Me.ReportViewerMini2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini2.Location = New System.Drawing.Point(0, 39)
        Me.ReportViewerMini2.Name = "ReportViewerMini2"
        Me.ReportViewerMini2.Size = New System.Drawing.Size(967, 479)
        Me.ReportViewerMini2.TabIndex = 3
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Image = CType(resources.GetObject("BtnCancel.Image"), System.Drawing.Image)
        Me.BtnCancel.Location = New System.Drawing.Point(788, 615)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(95, 39)
        Me.BtnCancel.TabIndex = 5
        Me.BtnCancel.Text = "DELETE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(889, 615)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.Location = New System.Drawing.Point(687, 615)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(95, 39)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "SAVE"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.TbxUpdateTime)
        Me.GroupControl3.Controls.Add(Me.TbxUserID)
        Me.GroupControl3.Controls.Add(Me.LabelControl76)
        Me.GroupControl3.Controls.Add(Me.LabelControl77)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 614)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(532, 40)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "GroupControl3"
        '
        'TbxUpdateTime
        '
        Me.TbxUpdateTime.Enabled = False
        Me.TbxUpdateTime.EnterMoveNextControl = True
        Me.TbxUpdateTime.Location = New System.Drawing.Point(335, 10)
        Me.TbxUpdateTime.Name = "TbxUpdateTime"
        Me.TbxUpdateTime.Properties.ReadOnly = True
        Me.TbxUpdateTime.Size = New System.Drawing.Size(181, 20)
        Me.TbxUpdateTime.TabIndex = 3
        '
        'TbxUserID
        '
        Me.TbxUserID.Enabled = False
        Me.TbxUserID.EnterMoveNextControl = True
        Me.TbxUserID.Location = New System.Drawing.Point(82, 10)
        Me.TbxUserID.Name = "TbxUserID"
        Me.TbxUserID.Properties.ReadOnly = True
        Me.TbxUserID.Size = New System.Drawing.Size(116, 20)
        Me.TbxUserID.TabIndex = 1
        '
        'LabelControl76
        '
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl76.Appearance.Options.UseFont = True
        Me.LabelControl76.Location = New System.Drawing.Point(235, 12)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl76.TabIndex = 2
        Me.LabelControl76.Text = "Update Date : "
        '
        'LabelControl77
        '
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl77.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Location = New System.Drawing.Point(16, 12)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl77.TabIndex = 0
        Me.LabelControl77.Text = "User ID : "
        '
        'CSP42
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 666)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "CSP42"
        Me.Text = "CSP42"
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.LueACC_PAYABLE_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueLOCAL_COUNTRY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueIMPORT_LOCAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREPORT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIMPORT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACC_NAME_ENG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMARK_NOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVESSEL_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAKER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINLAND_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDN_CN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBAHT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEX_RATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIMPORT2_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINLAND2_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIMPORT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINLAND_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUS_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRCV_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CboMAT_ABV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLC_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWL_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINVNO3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
