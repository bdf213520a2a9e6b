<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZENRATOR020A_CHECK
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim FormatConditionRuleValue1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim FormatConditionRuleValue2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim FormatConditionRuleValue3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZENRATOR020A_CHECK))
        Me.colPROBLEM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBRANCH_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_ABV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIN_YEAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIN_MONTH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_TYPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_TYPE_NAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCONTRACT_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINVOICE_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMATERIAL_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMC_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMC_CODE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMC_CODE3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST_KGS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDISCOUNT_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTOTAL_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCAL_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPURCHASE_PRICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREPORT_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnViewReport2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit()
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ReportViewerMini2 = New JALTETRA.ReportViewerMini()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.colS_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOTHER_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'colPROBLEM_ID
        '
        Me.colPROBLEM_ID.Caption = "PROBLEM ID"
        Me.colPROBLEM_ID.FieldName = "PROBLEM_ID"
        Me.colPROBLEM_ID.Name = "colPROBLEM_ID"
        Me.colPROBLEM_ID.Visible = True
        Me.colPROBLEM_ID.VisibleIndex = 27
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(940, 445)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn3, Me.DataColumn4, Me.DataColumn2, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "BRANCH_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_ABV"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "IN_YEAR"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MAT_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MAT_TYPE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "IN_DATE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "CONTRACT_NO"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "INVOICE_NO"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "MAT_SPEC"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "SIZE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "QTY"
        Me.DataColumn11.DataType = GetType(Integer)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "WT"
        Me.DataColumn12.DataType = GetType(Integer)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "MATERIAL_COST"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "DISCOUNT_COST"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PROCESS_COST"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "TOTAL_COST"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "CAL_TOTAL_COST"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "PURCHASE_PRICE"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "REPORT_NO"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "PROBLEM_ID"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "IN_MONTH"
        Me.DataColumn21.DataType = GetType(Integer)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "PACK_NO"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "MAT_TYPE_NAME"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "MC_CODE1"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "MC_CODE2"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "MC_CODE3"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "PROCESS_COST1"
        Me.DataColumn27.DataType = GetType(Decimal)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "PROCESS_COST2"
        Me.DataColumn28.DataType = GetType(Decimal)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "PROCESS_COST3"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "PROCESS_COST_KGS"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBRANCH_CODE, Me.colMAT_ABV, Me.colIN_YEAR, Me.colIN_MONTH, Me.colPACK_NO, Me.colMAT_NO, Me.colMAT_TYPE, Me.colMAT_TYPE_NAME, Me.colIN_DATE, Me.colCONTRACT_NO, Me.colINVOICE_NO, Me.colMAT_SPEC, Me.colSIZE, Me.colQTY, Me.colWT, Me.colMATERIAL_COST, Me.colMC_CODE1, Me.colMC_CODE2, Me.colMC_CODE3, Me.colPROCESS_COST1, Me.colPROCESS_COST2, Me.colPROCESS_COST3, Me.colPROCESS_COST_KGS, Me.colDISCOUNT_COST, Me.colPROCESS_COST, Me.colTOTAL_COST, Me.colCAL_COST, Me.colPURCHASE_PRICE, Me.colREPORT_NO, Me.colPROBLEM_ID, Me.colS_WT, Me.colOTHER_COST})
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.Red
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.ApplyToRow = True
        FormatConditionRuleValue1.Column = Me.colPROBLEM_ID
        FormatConditionRuleValue1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        FormatConditionRuleValue1.Value1 = 1
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.ApplyToRow = True
        FormatConditionRuleValue2.Column = Me.colPROBLEM_ID
        FormatConditionRuleValue2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        FormatConditionRuleValue2.Value1 = 2
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.Silver
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.ApplyToRow = True
        FormatConditionRuleValue3.Column = Me.colPROBLEM_ID
        FormatConditionRuleValue3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        FormatConditionRuleValue3.Value1 = "3"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {FormatConditionRuleValue1, FormatConditionRuleValue2, FormatConditionRuleValue3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colBRANCH_CODE
        '
        Me.colBRANCH_CODE.Caption = "BRANCH CODE"
        Me.colBRANCH_CODE.FieldName = "BRANCH_CODE"
        Me.colBRANCH_CODE.Name = "colBRANCH_CODE"
        Me.colBRANCH_CODE.Visible = True
        Me.colBRANCH_CODE.VisibleIndex = 0
        '
        'colMAT_ABV
        '
        Me.colMAT_ABV.Caption = "MAT ABV"
        Me.colMAT_ABV.FieldName = "MAT_ABV"
        Me.colMAT_ABV.Name = "colMAT_ABV"
        Me.colMAT_ABV.Visible = True
        Me.colMAT_ABV.VisibleIndex = 1
        '
        'colIN_YEAR
        '
        Me.colIN_YEAR.Caption = "IN YEAR"
        Me.colIN_YEAR.FieldName = "IN_YEAR"
        Me.colIN_YEAR.Name = "colIN_YEAR"
        Me.colIN_YEAR.Visible = True
        Me.colIN_YEAR.VisibleIndex = 2
        '
        'colIN_MONTH
        '
        Me.colIN_MONTH.Caption = "IN MONTH"
        Me.colIN_MONTH.FieldName = "IN_MONTH"
        Me.colIN_MONTH.Name = "colIN_MONTH"
        Me.colIN_MONTH.Visible = True
        Me.colIN_MONTH.VisibleIndex = 3
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "PACK NO"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 4
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 5
        '
        'colMAT_TYPE
        '
        Me.colMAT_TYPE.Caption = "MAT TYPE"
        Me.colMAT_TYPE.FieldName = "MAT_TYPE"
        Me.colMAT_TYPE.Name = "colMAT_TYPE"
        Me.colMAT_TYPE.Visible = True
        Me.colMAT_TYPE.VisibleIndex = 6
        '
        'colMAT_TYPE_NAME
        '
        Me.colMAT_TYPE_NAME.Caption = "MAT TYPE NAME"
        Me.colMAT_TYPE_NAME.FieldName = "MAT_TYPE_NAME"
        Me.colMAT_TYPE_NAME.Name = "colMAT_TYPE_NAME"
        Me.colMAT_TYPE_NAME.Visible = True
        Me.colMAT_TYPE_NAME.VisibleIndex = 7
        '
        'colIN_DATE
        '
        Me.colIN_DATE.Caption = "IN DATE"
        Me.colIN_DATE.FieldName = "IN_DATE"
        Me.colIN_DATE.Name = "colIN_DATE"
        Me.colIN_DATE.Visible = True
        Me.colIN_DATE.VisibleIndex = 8
        '
        'colCONTRACT_NO
        '
        Me.colCONTRACT_NO.Caption = "CONTRACT NO"
        Me.colCONTRACT_NO.FieldName = "CONTRACT_NO"
        Me.colCONTRACT_NO.Name = "colCONTRACT_NO"
        Me.colCONTRACT_NO.Width = 102
        '
        'colINVOICE_NO
        '
        Me.colINVOICE_NO.Caption = "INVOICE NO"
        Me.colINVOICE_NO.FieldName = "INVOICE_NO"
        Me.colINVOICE_NO.Name = "colINVOICE_NO"
        Me.colINVOICE_NO.Visible = True
        Me.colINVOICE_NO.VisibleIndex = 9
        Me.colINVOICE_NO.Width = 80
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 10
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 11
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.DisplayFormat = "{0:N0}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 12
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.DisplayFormat = "{0:N0}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 13
        '
        'colMATERIAL_COST
        '
        Me.colMATERIAL_COST.Caption = "MATERIAL COST"
        Me.colMATERIAL_COST.FieldName = "MATERIAL_COST"
        Me.colMATERIAL_COST.Name = "colMATERIAL_COST"
        Me.colMATERIAL_COST.Visible = True
        Me.colMATERIAL_COST.VisibleIndex = 14
        Me.colMATERIAL_COST.Width = 105
        '
        'colMC_CODE1
        '
        Me.colMC_CODE1.Caption = "MC CODE1"
        Me.colMC_CODE1.FieldName = "MC_CODE1"
        Me.colMC_CODE1.Name = "colMC_CODE1"
        Me.colMC_CODE1.Visible = True
        Me.colMC_CODE1.VisibleIndex = 15
        '
        'colMC_CODE2
        '
        Me.colMC_CODE2.Caption = "MC CODE2"
        Me.colMC_CODE2.FieldName = "MC_CODE2"
        Me.colMC_CODE2.Name = "colMC_CODE2"
        Me.colMC_CODE2.Visible = True
        Me.colMC_CODE2.VisibleIndex = 16
        '
        'colMC_CODE3
        '
        Me.colMC_CODE3.Caption = "MC CODE3"
        Me.colMC_CODE3.FieldName = "MC_CODE3"
        Me.colMC_CODE3.Name = "colMC_CODE3"
        Me.colMC_CODE3.Visible = True
        Me.colMC_CODE3.VisibleIndex = 17
        '
        'colPROCESS_COST1
        '
        Me.colPROCESS_COST1.Caption = "PROCESS COST1"
        Me.colPROCESS_COST1.FieldName = "PROCESS_COST1"
        Me.colPROCESS_COST1.Name = "colPROCESS_COST1"
        Me.colPROCESS_COST1.Visible = True
        Me.colPROCESS_COST1.VisibleIndex = 18
        Me.colPROCESS_COST1.Width = 107
        '
        'colPROCESS_COST2
        '
        Me.colPROCESS_COST2.Caption = "PROCESS COST2"
        Me.colPROCESS_COST2.FieldName = "PROCESS_COST2"
        Me.colPROCESS_COST2.Name = "colPROCESS_COST2"
        Me.colPROCESS_COST2.Visible = True
        Me.colPROCESS_COST2.VisibleIndex = 19
        Me.colPROCESS_COST2.Width = 106
        '
        'colPROCESS_COST3
        '
        Me.colPROCESS_COST3.Caption = "PROCESS COST3"
        Me.colPROCESS_COST3.FieldName = "PROCESS_COST3"
        Me.colPROCESS_COST3.Name = "colPROCESS_COST3"
        Me.colPROCESS_COST3.Visible = True
        Me.colPROCESS_COST3.VisibleIndex = 20
        Me.colPROCESS_COST3.Width = 107
        '
        'colPROCESS_COST_KGS
        '
        Me.colPROCESS_COST_KGS.Caption = "PROCESS COST KGS"
        Me.colPROCESS_COST_KGS.FieldName = "PROCESS_COST_KGS"
        Me.colPROCESS_COST_KGS.Name = "colPROCESS_COST_KGS"
        Me.colPROCESS_COST_KGS.Visible = True
        Me.colPROCESS_COST_KGS.VisibleIndex = 21
        Me.colPROCESS_COST_KGS.Width = 134
        '
        'colDISCOUNT_COST
        '
        Me.colDISCOUNT_COST.Caption = "DISCOUNT COST"
        Me.colDISCOUNT_COST.FieldName = "DISCOUNT_COST"
        Me.colDISCOUNT_COST.Name = "colDISCOUNT_COST"
        Me.colDISCOUNT_COST.Width = 108
        '
        'colPROCESS_COST
        '
        Me.colPROCESS_COST.Caption = "PROCESS COST"
        Me.colPROCESS_COST.FieldName = "PROCESS_COST"
        Me.colPROCESS_COST.Name = "colPROCESS_COST"
        Me.colPROCESS_COST.Visible = True
        Me.colPROCESS_COST.VisibleIndex = 22
        Me.colPROCESS_COST.Width = 105
        '
        'colTOTAL_COST
        '
        Me.colTOTAL_COST.Caption = "TOTAL COST"
        Me.colTOTAL_COST.FieldName = "TOTAL_COST"
        Me.colTOTAL_COST.Name = "colTOTAL_COST"
        Me.colTOTAL_COST.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colTOTAL_COST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTOTAL_COST.Visible = True
        Me.colTOTAL_COST.VisibleIndex = 23
        Me.colTOTAL_COST.Width = 96
        '
        'colCAL_COST
        '
        Me.colCAL_COST.Caption = "CAL COST"
        Me.colCAL_COST.FieldName = "CAL_TOTAL_COST"
        Me.colCAL_COST.Name = "colCAL_COST"
        Me.colCAL_COST.Visible = True
        Me.colCAL_COST.VisibleIndex = 24
        '
        'colPURCHASE_PRICE
        '
        Me.colPURCHASE_PRICE.Caption = "PURCHASE PRICE"
        Me.colPURCHASE_PRICE.FieldName = "PURCHASE_PRICE"
        Me.colPURCHASE_PRICE.Name = "colPURCHASE_PRICE"
        Me.colPURCHASE_PRICE.Visible = True
        Me.colPURCHASE_PRICE.VisibleIndex = 25
        Me.colPURCHASE_PRICE.Width = 114
        '
        'colREPORT_NO
        '
        Me.colREPORT_NO.Caption = "REPORT NO"
        Me.colREPORT_NO.FieldName = "REPORT_NO"
        Me.colREPORT_NO.Name = "colREPORT_NO"
        Me.colREPORT_NO.Visible = True
        Me.colREPORT_NO.VisibleIndex = 26
        Me.colREPORT_NO.Width = 89
        '
        'BtnView
        '
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Image = My.Resources.Resources.list
        Me.BtnView.Location = New System.Drawing.Point(424, 4)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(95, 37)
        Me.BtnView.TabIndex = 4
        Me.BtnView.Text = "VIEW"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Location = New System.Drawing.Point(103, 19)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "เดือน :"
        '
        'BtnExport
        '
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.Image = My.Resources.Resources.file_transfer
        Me.BtnExport.Location = New System.Drawing.Point(525, 4)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(145, 37)
        Me.BtnExport.TabIndex = 5
        Me.BtnExport.Text = "Export to Excel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnViewReport2)
        Me.PanelControl1.Controls.Add(Me.BtnView)
        Me.PanelControl1.Controls.Add(Me.BtnExport)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxMONTH)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Location = New System.Drawing.Point(2, 41)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(949, 61)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(56, 41)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(840, 16)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Problem ID 0 =Normal (ปกติ), 1=Price Incorrect (สีแดง), 2=Decimal Incorrect (สีเหลือ" & _
            "ง), 3=Cannot Determine(สีเทา)"
        '
        'btnViewReport2
        '
        Me.btnViewReport2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewReport2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewReport2.Appearance.Options.UseFont = True
        Me.btnViewReport2.Image = CType(resources.GetObject("btnViewReport2.Image"), System.Drawing.Image)
        Me.btnViewReport2.Location = New System.Drawing.Point(806, 5)
        Me.btnViewReport2.Name = "btnViewReport2"
        Me.btnViewReport2.Size = New System.Drawing.Size(137, 36)
        Me.btnViewReport2.TabIndex = 6
        Me.btnViewReport2.Text = "VIEW REPORT"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl11.Location = New System.Drawing.Point(250, 19)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "ปี :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.EnterMoveNextControl = True
        Me.TbxMONTH.Location = New System.Drawing.Point(172, 15)
        Me.TbxMONTH.Name = "TbxMONTH"
        Me.TbxMONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH.Size = New System.Drawing.Size(72, 22)
        Me.TbxMONTH.TabIndex = 1
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(291, 15)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR.Size = New System.Drawing.Size(72, 22)
        Me.TbxYEAR.TabIndex = 3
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
        Me.PanelControl3.Size = New System.Drawing.Size(953, 40)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'LblHeaderName
        '
        Me.LblHeaderName.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblHeaderName.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderName.Appearance.Options.UseFont = True
        Me.LblHeaderName.Appearance.Options.UseForeColor = True
        Me.LblHeaderName.Location = New System.Drawing.Point(27, -4)
        Me.LblHeaderName.Name = "LblHeaderName"
        Me.LblHeaderName.Size = New System.Drawing.Size(509, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "ZENRATOR020A_CHECK INVENTORY F/G CHECK"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 106)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(949, 476)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(940, 445)
        Me.XtraTabPage1.Text = "Data"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(940, 445)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini2
        '
        Me.ReportViewerMini2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini2.Name = "ReportViewerMini2"
        Me.ReportViewerMini2.Size = New System.Drawing.Size(940, 445)
        Me.ReportViewerMini2.TabIndex = 5
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "S_WT"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "OTHER_COST"
        Me.DataColumn32.DataType = GetType(Decimal)
        '
        'colS_WT
        '
        Me.colS_WT.Caption = "S.WT"
        Me.colS_WT.FieldName = "S_WT"
        Me.colS_WT.Name = "colS_WT"
        Me.colS_WT.Visible = True
        Me.colS_WT.VisibleIndex = 28
        '
        'colOTHER_COST
        '
        Me.colOTHER_COST.Caption = "S.COST"
        Me.colOTHER_COST.FieldName = "OTHER_COST"
        Me.colOTHER_COST.Name = "colOTHER_COST"
        Me.colOTHER_COST.Visible = True
        Me.colOTHER_COST.VisibleIndex = 29
        '
        'ZENRATOR020A_CHECK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(953, 582)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "ZENRATOR020A_CHECK"
        Me.Text = "ZENRATOR020A_CHECK"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBRANCH_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_ABV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_YEAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTRACT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVOICE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMATERIAL_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDISCOUNT_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCAL_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPURCHASE_PRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREPORT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROBLEM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxYEAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents colIN_MONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnViewReport2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini2 As JALTETRA.ReportViewerMini
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents colMAT_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_TYPE_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_CODE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_CODE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_CODE3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST_KGS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents colS_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOTHER_COST As DevExpress.XtraGrid.Columns.GridColumn
End Class
