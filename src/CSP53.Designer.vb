Partial Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP53))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.TabSubMC = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnMCClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnMCProcess = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.TbxMC_CR_WT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMC_OT_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_HR_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_GI_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_EG_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_DEDUCT_BAHT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMC_DEDUCT_PCT2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxMC_DEDUCT_PCT1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxMC_OT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_HR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_GI_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_EG_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_CR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMC_CR_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.TbxMC_OT_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_HR_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_EG_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMC_GI_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.TbxMCDateTo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMCDateFrom = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewMC_Old = New JALTETRA.ReportViewerMini
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.BtnViewReportMC_Old = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH_MC_OLD = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR_MC_OLD = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewMC_New = New JALTETRA.ReportViewerMini
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnViewReportMC_New = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH_MC_NEW = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR_MC_NEW = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewMC_Ind = New JALTETRA.ReportViewerMini
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.BtnViewReportMC_Ind = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH_MC_IND = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR_MC_IND = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.TabSubFG = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnFGClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnFGProcess = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl117 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl109 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx9CR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx9OT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl110 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx9HR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx9GI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl111 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl112 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx9EG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl113 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl114 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl103 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx8CR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx8OT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl104 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx8HR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx8GI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl105 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl106 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx8EG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl107 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl108 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl116 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl97 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx7CR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx7OT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl98 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx7HR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx7GI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl99 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl100 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx7EG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl101 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl102 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl115 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx6CR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx6OT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl92 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx6HR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx6GI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl93 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl94 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx6EG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl95 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl96 = New DevExpress.XtraEditors.LabelControl
        Me.BtnAnotherTypeProcess = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx5CR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx5OT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx5HR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx5GI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx5EG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx4CR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx4OT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx4HR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx4GI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx4EG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx3CR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx3OT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx3HR = New DevExpress.XtraEditors.TextEdit
        Me.Tbx3GI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl
        Me.Tbx3EG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.TbxFG_CR_WT = New DevExpress.XtraEditors.TextEdit
        Me.TbxFG_OT_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_HR_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_GI_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_EG_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_OT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_HR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_GI_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_EG_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_CR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxFG_CR_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.TbxFG_OT_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_HR_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.TbxFG_EG_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFG_GI_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.TbxFGDateTo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFGDateFrom = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewFG_Old = New JALTETRA.ReportViewerMini
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.BtnViewReportFG_Old = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH_FG_OLD = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR_FG_OLD = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewFG_New = New JALTETRA.ReportViewerMini
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.BtnViewReportFG_New = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH_FG_NEW = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR_FG_NEW = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewFG_Ind = New JALTETRA.ReportViewerMini
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.ChkConsign1 = New DevExpress.XtraEditors.CheckEdit
        Me.BtnViewReportFG_Ind = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH_FG_IND = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR_FG_IND = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage11 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportFixPrice = New JALTETRA.ReportViewerMini
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCONSIGN_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TbxFixPriceViewReport = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl119 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl120 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFixPriceMonth = New DevExpress.XtraEditors.TextEdit
        Me.TbxFixPriceYear = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.TabSubMC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSubMC.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxMC_CR_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_OT_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_HR_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_GI_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_EG_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_DEDUCT_BAHT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_DEDUCT_PCT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_DEDUCT_PCT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_OT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_HR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_GI_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_EG_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_CR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_CR_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_OT_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_HR_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_EG_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_GI_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMCDateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMCDateFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxMONTH_MC_OLD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR_MC_OLD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxMONTH_MC_NEW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR_MC_NEW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxMONTH_MC_IND.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR_MC_IND.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.TabSubFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSubFG.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.Tbx9CR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx9OT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx9HR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx9GI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx9EG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.Tbx8CR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx8OT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx8HR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx8GI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx8EG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.Tbx7CR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx7OT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx7HR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx7GI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx7EG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.Tbx6CR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx6OT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx6HR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx6GI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx6EG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.Tbx5CR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx5OT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx5HR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx5GI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx5EG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.Tbx4CR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx4OT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx4HR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx4GI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx4EG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.Tbx3CR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx3OT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx3HR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx3GI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbx3EG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxFG_CR_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_OT_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_HR_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_GI_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_EG_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_OT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_HR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_GI_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_EG_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_CR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_CR_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_OT_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_HR_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_EG_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_GI_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFGDateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFGDateFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxMONTH_FG_OLD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR_FG_OLD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.TbxMONTH_FG_NEW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR_FG_NEW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.ChkConsign1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMONTH_FG_IND.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR_FG_IND.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage11.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFixPriceMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFixPriceYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 33)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(845, 583)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.TabSubMC)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(836, 546)
        Me.XtraTabPage1.Text = "M/C"
        '
        'TabSubMC
        '
        Me.TabSubMC.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSubMC.AppearancePage.Header.Options.UseFont = True
        Me.TabSubMC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabSubMC.Location = New System.Drawing.Point(0, 0)
        Me.TabSubMC.Name = "TabSubMC"
        Me.TabSubMC.SelectedTabPage = Me.XtraTabPage7
        Me.TabSubMC.Size = New System.Drawing.Size(836, 546)
        Me.TabSubMC.TabIndex = 1
        Me.TabSubMC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage10})
        Me.TabSubMC.Text = "XtraTabControl3"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.BtnMCClear)
        Me.XtraTabPage7.Controls.Add(Me.BtnMCProcess)
        Me.XtraTabPage7.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage7.Controls.Add(Me.TbxMCDateTo)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl53)
        Me.XtraTabPage7.Controls.Add(Me.TbxMCDateFrom)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl54)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(827, 512)
        Me.XtraTabPage7.Text = "M/C Process"
        '
        'BtnMCClear
        '
        Me.BtnMCClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMCClear.Appearance.Options.UseFont = True
        Me.BtnMCClear.Image = CType(resources.GetObject("BtnMCClear.Image"), System.Drawing.Image)
        Me.BtnMCClear.Location = New System.Drawing.Point(704, 1)
        Me.BtnMCClear.Name = "BtnMCClear"
        Me.BtnMCClear.Size = New System.Drawing.Size(122, 35)
        Me.BtnMCClear.TabIndex = 3
        Me.BtnMCClear.Text = "CLEAR"
        '
        'BtnMCProcess
        '
        Me.BtnMCProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMCProcess.Appearance.Options.UseFont = True
        Me.BtnMCProcess.Image = My.Resources.Resources.gear
        Me.BtnMCProcess.Location = New System.Drawing.Point(560, 1)
        Me.BtnMCProcess.Name = "BtnMCProcess"
        Me.BtnMCProcess.Size = New System.Drawing.Size(138, 35)
        Me.BtnMCProcess.TabIndex = 2
        Me.BtnMCProcess.Text = "M/C PROCESS"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.TbxMC_CR_WT)
        Me.GroupControl2.Controls.Add(Me.TbxMC_OT_WT)
        Me.GroupControl2.Controls.Add(Me.LabelControl28)
        Me.GroupControl2.Controls.Add(Me.LabelControl29)
        Me.GroupControl2.Controls.Add(Me.LabelControl30)
        Me.GroupControl2.Controls.Add(Me.TbxMC_HR_WT)
        Me.GroupControl2.Controls.Add(Me.LabelControl31)
        Me.GroupControl2.Controls.Add(Me.LabelControl32)
        Me.GroupControl2.Controls.Add(Me.LabelControl33)
        Me.GroupControl2.Controls.Add(Me.TbxMC_GI_WT)
        Me.GroupControl2.Controls.Add(Me.LabelControl34)
        Me.GroupControl2.Controls.Add(Me.LabelControl35)
        Me.GroupControl2.Controls.Add(Me.LabelControl36)
        Me.GroupControl2.Controls.Add(Me.LabelControl37)
        Me.GroupControl2.Controls.Add(Me.LabelControl38)
        Me.GroupControl2.Controls.Add(Me.TbxMC_EG_WT)
        Me.GroupControl2.Controls.Add(Me.LabelControl39)
        Me.GroupControl2.Controls.Add(Me.LabelControl40)
        Me.GroupControl2.Controls.Add(Me.LabelControl41)
        Me.GroupControl2.Controls.Add(Me.LabelControl42)
        Me.GroupControl2.Controls.Add(Me.LabelControl43)
        Me.GroupControl2.Controls.Add(Me.LabelControl44)
        Me.GroupControl2.Controls.Add(Me.LabelControl58)
        Me.GroupControl2.Controls.Add(Me.LabelControl56)
        Me.GroupControl2.Controls.Add(Me.LabelControl60)
        Me.GroupControl2.Controls.Add(Me.LabelControl45)
        Me.GroupControl2.Controls.Add(Me.TbxMC_DEDUCT_BAHT)
        Me.GroupControl2.Controls.Add(Me.TbxMC_DEDUCT_PCT2)
        Me.GroupControl2.Controls.Add(Me.TbxMC_DEDUCT_PCT1)
        Me.GroupControl2.Controls.Add(Me.TbxMC_OT_AMT)
        Me.GroupControl2.Controls.Add(Me.LabelControl46)
        Me.GroupControl2.Controls.Add(Me.TbxMC_HR_AMT)
        Me.GroupControl2.Controls.Add(Me.LabelControl47)
        Me.GroupControl2.Controls.Add(Me.TbxMC_GI_AMT)
        Me.GroupControl2.Controls.Add(Me.LabelControl48)
        Me.GroupControl2.Controls.Add(Me.TbxMC_EG_AMT)
        Me.GroupControl2.Controls.Add(Me.LabelControl49)
        Me.GroupControl2.Controls.Add(Me.TbxMC_CR_AMT)
        Me.GroupControl2.Controls.Add(Me.TbxMC_CR_OPRC)
        Me.GroupControl2.Controls.Add(Me.TbxMC_OT_OPRC)
        Me.GroupControl2.Controls.Add(Me.LabelControl59)
        Me.GroupControl2.Controls.Add(Me.LabelControl50)
        Me.GroupControl2.Controls.Add(Me.LabelControl57)
        Me.GroupControl2.Controls.Add(Me.TbxMC_HR_OPRC)
        Me.GroupControl2.Controls.Add(Me.LabelControl55)
        Me.GroupControl2.Controls.Add(Me.TbxMC_EG_OPRC)
        Me.GroupControl2.Controls.Add(Me.LabelControl51)
        Me.GroupControl2.Controls.Add(Me.LabelControl52)
        Me.GroupControl2.Controls.Add(Me.TbxMC_GI_OPRC)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 38)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(821, 245)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "Adjust other weight"
        '
        'TbxMC_CR_WT
        '
        Me.TbxMC_CR_WT.EnterMoveNextControl = True
        Me.TbxMC_CR_WT.Location = New System.Drawing.Point(128, 23)
        Me.TbxMC_CR_WT.Name = "TbxMC_CR_WT"
        Me.TbxMC_CR_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_CR_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_CR_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_CR_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_CR_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_CR_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_CR_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_CR_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_CR_WT.Properties.Mask.EditMask = "d"
        Me.TbxMC_CR_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_CR_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_CR_WT.TabIndex = 0
        '
        'TbxMC_OT_WT
        '
        Me.TbxMC_OT_WT.EnterMoveNextControl = True
        Me.TbxMC_OT_WT.Location = New System.Drawing.Point(128, 131)
        Me.TbxMC_OT_WT.Name = "TbxMC_OT_WT"
        Me.TbxMC_OT_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_OT_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_OT_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_OT_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_OT_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_OT_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_OT_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_OT_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_OT_WT.Properties.Mask.EditMask = "d"
        Me.TbxMC_OT_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_OT_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_OT_WT.TabIndex = 12
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Location = New System.Drawing.Point(90, 26)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl28.TabIndex = 13
        Me.LabelControl28.Text = "CR :"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.Location = New System.Drawing.Point(233, 134)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl29.TabIndex = 13
        Me.LabelControl29.Text = "Kgs."
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl30.Location = New System.Drawing.Point(233, 26)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl30.TabIndex = 13
        Me.LabelControl30.Text = "Kgs."
        '
        'TbxMC_HR_WT
        '
        Me.TbxMC_HR_WT.EnterMoveNextControl = True
        Me.TbxMC_HR_WT.Location = New System.Drawing.Point(128, 104)
        Me.TbxMC_HR_WT.Name = "TbxMC_HR_WT"
        Me.TbxMC_HR_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_HR_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_HR_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_HR_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_HR_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_HR_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_HR_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_HR_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_HR_WT.Properties.Mask.EditMask = "d"
        Me.TbxMC_HR_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_HR_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_HR_WT.TabIndex = 9
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl31.Location = New System.Drawing.Point(744, 26)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl31.TabIndex = 13
        Me.LabelControl31.Text = "Baht"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl32.Location = New System.Drawing.Point(233, 107)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl32.TabIndex = 13
        Me.LabelControl32.Text = "Kgs."
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseTextOptions = True
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl33.Location = New System.Drawing.Point(328, 26)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl33.TabIndex = 13
        Me.LabelControl33.Text = "Price :"
        '
        'TbxMC_GI_WT
        '
        Me.TbxMC_GI_WT.EnterMoveNextControl = True
        Me.TbxMC_GI_WT.Location = New System.Drawing.Point(128, 77)
        Me.TbxMC_GI_WT.Name = "TbxMC_GI_WT"
        Me.TbxMC_GI_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_GI_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_GI_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_GI_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_GI_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_GI_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_GI_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_GI_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_GI_WT.Properties.Mask.EditMask = "d"
        Me.TbxMC_GI_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_GI_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_GI_WT.TabIndex = 6
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl34.Location = New System.Drawing.Point(744, 53)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl34.TabIndex = 13
        Me.LabelControl34.Text = "Baht"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
