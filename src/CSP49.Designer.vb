<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP49
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP49))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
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
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBRANCH_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResBranch = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colINV_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBL_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colTT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResTT = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colCREDIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResD = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colDUE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRICE_UNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResPriceUnit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colAMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colIMPORT_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBANK_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResBank = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colEXRATE_CUSTOM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResUSD = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colEXRATE_TODAY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPAY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEXRATE_MD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMD_BOOKING_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUP_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResRemark = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.ResJPY = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResMDRate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnGetData = New DevExpress.XtraEditors.SimpleButton
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.TbxBOOK_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_NO = New DevExpress.XtraEditors.TextEdit
        Me.TbxEDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.BtnViewReport = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini1 = New JALTETRA.ReportViewerMini
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResBranch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResPriceUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResUSD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResRemark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResJPY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResMDRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxBOOK_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.TbxINV_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.PanelControl3.Size = New System.Drawing.Size(892, 50)
        Me.PanelControl3.TabIndex = 4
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
        Me.LblHeaderName.Size = New System.Drawing.Size(227, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSP49 BOOK RATE"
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
        Me.XtraTabControl1.Size = New System.Drawing.Size(868, 552)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(859, 518)
        Me.XtraTabPage1.Text = "Data"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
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
        Me.GridControl1.Location = New System.Drawing.Point(0, 61)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN, Me.ResDate, Me.ResTT, Me.ResPriceUnit, Me.ResUSD, Me.ResJPY, Me.ResD, Me.ResBranch, Me.ResBank, Me.ResMDRate, Me.ResRemark})
        Me.GridControl1.Size = New System.Drawing.Size(859, 457)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"INV_NO"}, True)})
        Me.DataTable1.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn2}
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.AllowDBNull = False
        Me.DataColumn2.ColumnName = "INV_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "BL_DATE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "CREDIT"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "DUE_DATE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "AMT"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "IMPORT_DATE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "BANK_CODE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "EXRATE_CUSTOM"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "EXRATE_TODAY"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PAY_DATE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "EXRATE_MD"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "MD_BOOKING_DATE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PRICE_UNIT"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "BRANCH_CODE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "TT"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "BOOK_DATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "SUP_CODE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "STATUS"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "REMARK"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colBRANCH_CODE, Me.colINV_NO, Me.colBL_DATE, Me.colTT, Me.colCREDIT, Me.colDUE_DATE, Me.colPRICE_UNIT, Me.colAMT, Me.colIMPORT_DATE, Me.colBANK_CODE, Me.colEXRATE_CUSTOM, Me.colEXRATE_TODAY, Me.colPAY_DATE, Me.colEXRATE_MD, Me.colMD_BOOKING_DATE, Me.colSUP_CODE, Me.colSTATUS, Me.colREMARK})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colITEM
        '
        Me.colITEM.Caption = "Item"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 50
        '
        'colBRANCH_CODE
        '
        Me.colBRANCH_CODE.Caption = "Branch"
        Me.colBRANCH_CODE.ColumnEdit = Me.ResBranch
        Me.colBRANCH_CODE.FieldName = "BRANCH_CODE"
        Me.colBRANCH_CODE.Name = "colBRANCH_CODE"
        Me.colBRANCH_CODE.Visible = True
        Me.colBRANCH_CODE.VisibleIndex = 1
        Me.colBRANCH_CODE.Width = 67
        '
        'ResBranch
        '
        Me.ResBranch.AutoHeight = False
        Me.ResBranch.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResBranch.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BRANCH_NAME", "Branch Name", 40)})
        Me.ResBranch.Name = "ResBranch"
        Me.ResBranch.NullText = ""
        '
        'colINV_NO
        '
        Me.colINV_NO.Caption = "Invoice No."
        Me.colINV_NO.FieldName = "INV_NO"
        Me.colINV_NO.Name = "colINV_NO"
        Me.colINV_NO.Visible = True
        Me.colINV_NO.VisibleIndex = 2
        Me.colINV_NO.Width = 92
        '
        'colBL_DATE
        '
        Me.colBL_DATE.Caption = "B/L Date"
        Me.colBL_DATE.ColumnEdit = Me.ResDate
        Me.colBL_DATE.FieldName = "BL_DATE"
        Me.colBL_DATE.Name = "colBL_DATE"
        Me.colBL_DATE.Visible = True
        Me.colBL_DATE.VisibleIndex = 3
        Me.colBL_DATE.Width = 80
        '
        'ResDate
        '
        Me.ResDate.AutoHeight = False
        Me.ResDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDate.Mask.ShowPlaceHolders = False
        Me.ResDate.Name = "ResDate"
        '
        'colTT
        '
        Me.colTT.Caption = "T/T"
        Me.colTT.ColumnEdit = Me.ResTT
        Me.colTT.FieldName = "TT"
        Me.colTT.Name = "colTT"
        Me.colTT.Visible = True
        Me.colTT.VisibleIndex = 4
        Me.colTT.Width = 53
        '
        'ResTT
        '
        Me.ResTT.AutoHeight = False
        Me.ResTT.Name = "ResTT"
        Me.ResTT.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.ResTT.ValueChecked = "*"
        Me.ResTT.ValueUnchecked = Nothing
        '
        'colCREDIT
        '
        Me.colCREDIT.Caption = "T/T After B/L Date"
        Me.colCREDIT.ColumnEdit = Me.ResD
        Me.colCREDIT.FieldName = "CREDIT"
        Me.colCREDIT.Name = "colCREDIT"
        Me.colCREDIT.Visible = True
        Me.colCREDIT.VisibleIndex = 5
        Me.colCREDIT.Width = 143
        '
        'ResD
        '
        Me.ResD.AutoHeight = False
        Me.ResD.DisplayFormat.FormatString = "d"
        Me.ResD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResD.Mask.EditMask = "d"
        Me.ResD.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResD.Name = "ResD"
        '
        'colDUE_DATE
        '
        Me.colDUE_DATE.Caption = "Due Date"
        Me.colDUE_DATE.ColumnEdit = Me.ResDate
        Me.colDUE_DATE.FieldName = "DUE_DATE"
        Me.colDUE_DATE.Name = "colDUE_DATE"
        Me.colDUE_DATE.Visible = True
        Me.colDUE_DATE.VisibleIndex = 6
        Me.colDUE_DATE.Width = 82
        '
        'colPRICE_UNIT
        '
        Me.colPRICE_UNIT.Caption = "Price Unit"
        Me.colPRICE_UNIT.ColumnEdit = Me.ResPriceUnit
        Me.colPRICE_UNIT.FieldName = "PRICE_UNIT"
        Me.colPRICE_UNIT.Name = "colPRICE_UNIT"
        Me.colPRICE_UNIT.Visible = True
        Me.colPRICE_UNIT.VisibleIndex = 7
        Me.colPRICE_UNIT.Width = 83
        '
        'ResPriceUnit
        '
        Me.ResPriceUnit.AutoHeight = False
        Me.ResPriceUnit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResPriceUnit.Items.AddRange(New Object() {"USD", "JPY"})
        Me.ResPriceUnit.Name = "ResPriceUnit"
        Me.ResPriceUnit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colAMT
        '
        Me.colAMT.Caption = "Amount"
        Me.colAMT.ColumnEdit = Me.ResN
        Me.colAMT.FieldName = "AMT"
        Me.colAMT.Name = "colAMT"
        Me.colAMT.Visible = True
        Me.colAMT.VisibleIndex = 8
        '
        'ResN
        '
        Me.ResN.AutoHeight = False
        Me.ResN.DisplayFormat.FormatString = "n"
        Me.ResN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN.Mask.EditMask = "n"
        Me.ResN.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN.Name = "ResN"
        '
        'colIMPORT_DATE
        '
        Me.colIMPORT_DATE.Caption = "Import Date"
        Me.colIMPORT_DATE.ColumnEdit = Me.ResDate
        Me.colIMPORT_DATE.FieldName = "IMPORT_DATE"
        Me.colIMPORT_DATE.Name = "colIMPORT_DATE"
        Me.colIMPORT_DATE.Visible = True
        Me.colIMPORT_DATE.VisibleIndex = 9
        Me.colIMPORT_DATE.Width = 99
        '
        'colBANK_CODE
        '
        Me.colBANK_CODE.Caption = "Bank"
        Me.colBANK_CODE.ColumnEdit = Me.ResBank
        Me.colBANK_CODE.FieldName = "BANK_CODE"
        Me.colBANK_CODE.Name = "colBANK_CODE"
        Me.colBANK_CODE.Visible = True
        Me.colBANK_CODE.VisibleIndex = 10
        Me.colBANK_CODE.Width = 57
        '
        'ResBank
        '
        Me.ResBank.AutoHeight = False
        Me.ResBank.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResBank.Items.AddRange(New Object() {"MCB", "SMBC", "BAY"})
        Me.ResBank.Name = "ResBank"
        Me.ResBank.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colEXRATE_CUSTOM
        '
        Me.colEXRATE_CUSTOM.Caption = "Ex.Rate Customs"
        Me.colEXRATE_CUSTOM.ColumnEdit = Me.ResUSD
        Me.colEXRATE_CUSTOM.FieldName = "EXRATE_CUSTOM"
        Me.colEXRATE_CUSTOM.Name = "colEXRATE_CUSTOM"
        Me.colEXRATE_CUSTOM.Visible = True
        Me.colEXRATE_CUSTOM.VisibleIndex = 11
        Me.colEXRATE_CUSTOM.Width = 134
        '
        'ResUSD
        '
        Me.ResUSD.AutoHeight = False
        Me.ResUSD.DisplayFormat.FormatString = "n6"
        Me.ResUSD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResUSD.Mask.EditMask = "n6"
        Me.ResUSD.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResUSD.Name = "ResUSD"
        '
        'colEXRATE_TODAY
        '
        Me.colEXRATE_TODAY.Caption = "Ex.Rate Today"
        Me.colEXRATE_TODAY.ColumnEdit = Me.ResUSD
        Me.colEXRATE_TODAY.FieldName = "EXRATE_TODAY"
        Me.colEXRATE_TODAY.Name = "colEXRATE_TODAY"
        Me.colEXRATE_TODAY.Visible = True
        Me.colEXRATE_TODAY.VisibleIndex = 12
        Me.colEXRATE_TODAY.Width = 113
        '
        'colPAY_DATE
        '
        Me.colPAY_DATE.Caption = "Due Pay T/T"
        Me.colPAY_DATE.ColumnEdit = Me.ResDate
        Me.colPAY_DATE.FieldName = "PAY_DATE"
        Me.colPAY_DATE.Name = "colPAY_DATE"
        Me.colPAY_DATE.Visible = True
        Me.colPAY_DATE.VisibleIndex = 13
        Me.colPAY_DATE.Width = 99
        '
        'colEXRATE_MD
        '
        Me.colEXRATE_MD.Caption = "Ex.Rate MD"
        Me.colEXRATE_MD.ColumnEdit = Me.ResUSD
        Me.colEXRATE_MD.FieldName = "EXRATE_MD"
        Me.colEXRATE_MD.Name = "colEXRATE_MD"
        Me.colEXRATE_MD.Visible = True
        Me.colEXRATE_MD.VisibleIndex = 14
        Me.colEXRATE_MD.Width = 94
        '
        'colMD_BOOKING_DATE
        '
        Me.colMD_BOOKING_DATE.Caption = "MD Booking Date"
        Me.colMD_BOOKING_DATE.ColumnEdit = Me.ResDate
        Me.colMD_BOOKING_DATE.FieldName = "MD_BOOKING_DATE"
        Me.colMD_BOOKING_DATE.Name = "colMD_BOOKING_DATE"
        Me.colMD_BOOKING_DATE.Visible = True
        Me.colMD_BOOKING_DATE.VisibleIndex = 15
        Me.colMD_BOOKING_DATE.Width = 130
        '
        'colSUP_CODE
        '
        Me.colSUP_CODE.Caption = "Supplier"
        Me.colSUP_CODE.FieldName = "SUP_CODE"
        Me.colSUP_CODE.Name = "colSUP_CODE"
        Me.colSUP_CODE.Visible = True
        Me.colSUP_CODE.VisibleIndex = 16
        Me.colSUP_CODE.Width = 72
        '
        'colSTATUS
        '
        Me.colSTATUS.Caption = "Status"
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.ColumnEdit = Me.ResRemark
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 17
        '
        'ResRemark
        '
        Me.ResRemark.AutoHeight = False
        Me.ResRemark.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResRemark.Items.AddRange(New Object() {"USD A/C", "JPY A/C"})
        Me.ResRemark.Name = "ResRemark"
        Me.ResRemark.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'ResJPY
        '
        Me.ResJPY.AutoHeight = False
        Me.ResJPY.DisplayFormat.FormatString = "n6"
        Me.ResJPY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResJPY.Mask.EditMask = "n6"
        Me.ResJPY.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResJPY.Name = "ResJPY"
        '
        'ResMDRate
        '
        Me.ResMDRate.AutoHeight = False
        Me.ResMDRate.Mask.EditMask = "(USD A/C)|(JPY A/C)|(\d+\.\d{6})"
        Me.ResMDRate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResMDRate.Name = "ResMDRate"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.BtnGetData)
        Me.PanelControl1.Controls.Add(Me.BtnView)
        Me.PanelControl1.Controls.Add(Me.TbxBOOK_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(859, 52)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(594, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(265, 39)
        Me.LabelControl1.TabIndex = 70
        Me.LabelControl1.Text = "กดปุ่ม VIEW เพื่อเรียกดูข้อมูล ที่ถูกบันทึก" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "กดปุ่ม GET DATA FROM ALL BRANCH เพื่อดึงข้อมูล Book R" & _
            "ate จากสาขาอื่น (ข้อมูลในตารางจะถูกแทนที่ทั้งหมด)"
        '
        'BtnGetData
        '
        Me.BtnGetData.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetData.Appearance.Options.UseFont = True
        Me.BtnGetData.Image = My.Resources.Resources.download
        Me.BtnGetData.Location = New System.Drawing.Point(370, 5)
        Me.BtnGetData.Name = "BtnGetData"
        Me.BtnGetData.Size = New System.Drawing.Size(218, 39)
        Me.BtnGetData.TabIndex = 2
        Me.BtnGetData.Text = "GET DATA FROM ALL BRANCH"
        '
        'BtnView
        '
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Image = My.Resources.Resources.list
        Me.BtnView.Location = New System.Drawing.Point(269, 5)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(95, 39)
        Me.BtnView.TabIndex = 1
        Me.BtnView.Text = "VIEW"
        '
        'TbxBOOK_DATE
        '
        Me.TbxBOOK_DATE.EnterMoveNextControl = True
        Me.TbxBOOK_DATE.Location = New System.Drawing.Point(112, 15)
        Me.TbxBOOK_DATE.Name = "TbxBOOK_DATE"
        Me.TbxBOOK_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBOOK_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxBOOK_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBOOK_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBOOK_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBOOK_DATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxBOOK_DATE.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(5, 18)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 67
        Me.LabelControl4.Text = "Book Date :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage2.Controls.Add(Me.TbxINV_NO)
        Me.XtraTabPage2.Controls.Add(Me.TbxEDate)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage2.Controls.Add(Me.TbxBDate)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage2.Controls.Add(Me.BtnViewReport)
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(859, 518)
        Me.XtraTabPage2.Text = "Report"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Location = New System.Drawing.Point(327, 18)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl8.TabIndex = 70
        Me.LabelControl8.Text = "Invoice No. :"
        '
        'TbxINV_NO
        '
        Me.TbxINV_NO.EnterMoveNextControl = True
        Me.TbxINV_NO.Location = New System.Drawing.Point(423, 14)
        Me.TbxINV_NO.Name = "TbxINV_NO"
        Me.TbxINV_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINV_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_NO.Size = New System.Drawing.Size(147, 22)
        Me.TbxINV_NO.TabIndex = 2
        '
        'TbxEDate
        '
        Me.TbxEDate.EnterMoveNextControl = True
        Me.TbxEDate.Location = New System.Drawing.Point(214, 15)
        Me.TbxEDate.Name = "TbxEDate"
        Me.TbxEDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEDate.Properties.Appearance.Options.UseFont = True
        Me.TbxEDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDate.Size = New System.Drawing.Size(103, 22)
        Me.TbxEDate.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(198, 18)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(10, 16)
        Me.LabelControl3.TabIndex = 69
        Me.LabelControl3.Text = "-"
        '
        'TbxBDate
        '
        Me.TbxBDate.EnterMoveNextControl = True
        Me.TbxBDate.Location = New System.Drawing.Point(92, 15)
        Me.TbxBDate.Name = "TbxBDate"
        Me.TbxBDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBDate.Properties.Appearance.Options.UseFont = True
        Me.TbxBDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDate.Size = New System.Drawing.Size(103, 22)
        Me.TbxBDate.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(5, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl2.TabIndex = 69
        Me.LabelControl2.Text = "Book Date :"
        '
        'BtnViewReport
        '
        Me.BtnViewReport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReport.Appearance.Options.UseFont = True
        Me.BtnViewReport.Image = CType(resources.GetObject("BtnViewReport.Image"), System.Drawing.Image)
        Me.BtnViewReport.Location = New System.Drawing.Point(587, 3)
        Me.BtnViewReport.Name = "BtnViewReport"
        Me.BtnViewReport.Size = New System.Drawing.Size(137, 39)
        Me.BtnViewReport.TabIndex = 3
        Me.BtnViewReport.Text = "VIEW REPORT"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 48)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(859, 470)
        Me.ReportViewerMini1.TabIndex = 4
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(785, 615)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 2
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.Location = New System.Drawing.Point(684, 615)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(95, 39)
        Me.BtnSave.TabIndex = 1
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
        Me.GroupControl3.TabIndex = 30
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
        'CSP49
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 666)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "CSP49"
        Me.Text = "CSP49"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResBranch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPriceUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResUSD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResRemark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResJPY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResMDRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxBOOK_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.TbxINV_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxBOOK_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnGetData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ResN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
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
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBL_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCREDIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDUE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIMPORT_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBANK_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXRATE_CUSTOM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXRATE_TODAY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXRATE_MD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMD_BOOKING_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE_UNIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBRANCH_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUP_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResTT As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ResPriceUnit As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ResUSD As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResJPY As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResD As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResBranch As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ResBank As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ResMDRate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResRemark As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ReportViewerMini1 As JALTETRA.ReportViewerMini
    Friend WithEvents TbxBDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnViewReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxEDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_NO As DevExpress.XtraEditors.TextEdit
End Class
