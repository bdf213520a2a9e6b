Partial Class CSP10S
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP10S))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxINV_NO = New JALTETRA.textboxSearchPFRF()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxINV_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCREDIT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxDUE_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LueCUST_CODE = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCUST_NAME = New DevExpress.XtraEditors.TextEdit()
        Me.ChkCPO_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.RdoPRC_TYPE = New DevExpress.XtraEditors.RadioGroup()
        Me.ChkCONSIGN_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CboLine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnReLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxVat_NO = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TbxCreditLine = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TbxCreditBalance = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbxValidityDate = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.CboDONO = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colINV_ITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDO_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDO_QTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDO_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOLD_QTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOLD_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINV_AMT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResD = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxVAT_RATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxVAT_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnViewReport = New DevExpress.XtraEditors.SimpleButton()
        Me.ReportViewerMini1 = New JALTETRA.ReportViewerMini()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnViewReportDetail = New DevExpress.XtraEditors.SimpleButton()
        Me.ReportViewerMini2 = New JALTETRA.ReportViewerMini()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit()
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCPO_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoPRC_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVat_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCreditLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCreditBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxValidityDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CboDONO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_RATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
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
        Me.PanelControl3.TabIndex = 10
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
        Me.LblHeaderName.Size = New System.Drawing.Size(600, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSP10S กรอกทำ INVOICE MULTIPLE D/O"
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
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Controls.Add(Me.TbxVAT_AMT)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.TbxVAT_RATE)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(859, 518)
        Me.XtraTabPage1.Text = "Invoice"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.btnReLoad)
        Me.PanelControl1.Controls.Add(Me.CboLine)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.ChkCPO_FLAG)
        Me.PanelControl1.Controls.Add(Me.ChkCONSIGN_FLAG)
        Me.PanelControl1.Controls.Add(Me.RdoPRC_TYPE)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.TbxValidityDate)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.TbxCreditBalance)
        Me.PanelControl1.Controls.Add(Me.Label11)
        Me.PanelControl1.Controls.Add(Me.TbxCreditLine)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.TbxRemark)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.TbxVat_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.TbxCUST_NAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.LueCUST_CODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TbxDUE_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.TbxCREDIT)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.TbxINV_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxINV_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(859, 150)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(6, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl2.TabIndex = 20
        Me.LabelControl2.Text = "Invoice No. :"
        '
        'TbxINV_NO
        '
        Me.TbxINV_NO.Location = New System.Drawing.Point(122, 9)
        Me.TbxINV_NO.Name = "TbxINV_NO"
        Me.TbxINV_NO.Size = New System.Drawing.Size(150, 22)
        Me.TbxINV_NO.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(280, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl4.TabIndex = 21
        Me.LabelControl4.Text = "INV-Date :"
        '
        'TbxINV_DATE
        '
        Me.TbxINV_DATE.EnterMoveNextControl = True
        Me.TbxINV_DATE.Location = New System.Drawing.Point(366, 9)
        Me.TbxINV_DATE.Name = "TbxINV_DATE"
        Me.TbxINV_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINV_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxINV_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINV_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxINV_DATE.Size = New System.Drawing.Size(100, 22)
        Me.TbxINV_DATE.TabIndex = 1
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(474, 12)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl8.TabIndex = 22
        Me.LabelControl8.Text = "Term :"
        '
        'TbxCREDIT
        '
        Me.TbxCREDIT.EnterMoveNextControl = True
        Me.TbxCREDIT.Location = New System.Drawing.Point(540, 9)
        Me.TbxCREDIT.Name = "TbxCREDIT"
        Me.TbxCREDIT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCREDIT.Properties.Appearance.Options.UseFont = True
        Me.TbxCREDIT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCREDIT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCREDIT.Properties.DisplayFormat.FormatString = "d"
        Me.TbxCREDIT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCREDIT.Properties.Mask.EditMask = "d"
        Me.TbxCREDIT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCREDIT.Size = New System.Drawing.Size(60, 22)
        Me.TbxCREDIT.TabIndex = 2
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(610, 12)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl9.TabIndex = 23
        Me.LabelControl9.Text = "Due-Date :"
        '
        'TbxDUE_DATE
        '
        Me.TbxDUE_DATE.EnterMoveNextControl = True
        Me.TbxDUE_DATE.Location = New System.Drawing.Point(706, 9)
        Me.TbxDUE_DATE.Name = "TbxDUE_DATE"
        Me.TbxDUE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDUE_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDUE_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDUE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDUE_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDUE_DATE.Size = New System.Drawing.Size(100, 22)
        Me.TbxDUE_DATE.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(6, 40)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl1.TabIndex = 24
        Me.LabelControl1.Text = "Cust Code :"
        '
        'LueCUST_CODE
        '
        Me.LueCUST_CODE.EnterMoveNextControl = True
        Me.LueCUST_CODE.Location = New System.Drawing.Point(122, 37)
        Me.LueCUST_CODE.Name = "LueCUST_CODE"
        Me.LueCUST_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueCUST_CODE.Properties.Appearance.Options.UseFont = True
        Me.LueCUST_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueCUST_CODE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_CODE", "Customer", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_NAME", "Cust Name", 50)})
        Me.LueCUST_CODE.Properties.NullText = ""
        Me.LueCUST_CODE.Size = New System.Drawing.Size(150, 22)
        Me.LueCUST_CODE.TabIndex = 4
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(280, 40)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl10.TabIndex = 25
        Me.LabelControl10.Text = "Name :"
        '
        'TbxCUST_NAME
        '
        Me.TbxCUST_NAME.EnterMoveNextControl = True
        Me.TbxCUST_NAME.Location = New System.Drawing.Point(366, 37)
        Me.TbxCUST_NAME.Name = "TbxCUST_NAME"
        Me.TbxCUST_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_NAME.Properties.ReadOnly = True
        Me.TbxCUST_NAME.Size = New System.Drawing.Size(330, 22)
        Me.TbxCUST_NAME.TabIndex = 5
        Me.TbxCUST_NAME.TabStop = False
        '
        'ChkCPO_FLAG
        '
        Me.ChkCPO_FLAG.Location = New System.Drawing.Point(706, 38)
        Me.ChkCPO_FLAG.Name = "ChkCPO_FLAG"
        Me.ChkCPO_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCPO_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCPO_FLAG.Properties.Caption = "Customer P/O"
        Me.ChkCPO_FLAG.Properties.ReadOnly = True
        Me.ChkCPO_FLAG.Size = New System.Drawing.Size(130, 21)
        Me.ChkCPO_FLAG.TabIndex = 26
        Me.ChkCPO_FLAG.TabStop = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(6, 68)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl5.TabIndex = 27
        Me.LabelControl5.Text = "PRC Type :"
        '
        'RdoPRC_TYPE
        '
        Me.RdoPRC_TYPE.Location = New System.Drawing.Point(122, 64)
        Me.RdoPRC_TYPE.Name = "RdoPRC_TYPE"
        Me.RdoPRC_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoPRC_TYPE.Properties.Appearance.Options.UseFont = True
        Me.RdoPRC_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "PCS"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "KGS")})
        Me.RdoPRC_TYPE.Size = New System.Drawing.Size(150, 26)
        Me.RdoPRC_TYPE.TabIndex = 6
        '
        'ChkCONSIGN_FLAG
        '
        Me.ChkCONSIGN_FLAG.Location = New System.Drawing.Point(280, 66)
        Me.ChkCONSIGN_FLAG.Name = "ChkCONSIGN_FLAG"
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCONSIGN_FLAG.Properties.Caption = "Consignment"
        Me.ChkCONSIGN_FLAG.Size = New System.Drawing.Size(120, 21)
        Me.ChkCONSIGN_FLAG.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(406, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Line :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CboLine
        '
        Me.CboLine.EnterMoveNextControl = True
        Me.CboLine.Location = New System.Drawing.Point(472, 65)
        Me.CboLine.Name = "CboLine"
        Me.CboLine.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboLine.Properties.Appearance.Options.UseFont = True
        Me.CboLine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboLine.Properties.Items.AddRange(New Object() {"LINE1", "LINE2", "LINE3", "LINE4", "LINE5", "LINE6", "LINE7", "LINE8"})
        Me.CboLine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboLine.Size = New System.Drawing.Size(100, 22)
        Me.CboLine.TabIndex = 8
        '
        'btnReLoad
        '
        Me.btnReLoad.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReLoad.Appearance.Options.UseFont = True
        Me.btnReLoad.Location = New System.Drawing.Point(610, 64)
        Me.btnReLoad.Name = "btnReLoad"
        Me.btnReLoad.Size = New System.Drawing.Size(95, 24)
        Me.btnReLoad.TabIndex = 29
        Me.btnReLoad.Text = "RELOAD"
        Me.btnReLoad.Visible = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(6, 96)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl7.TabIndex = 30
        Me.LabelControl7.Text = "VAT No. :"
        '
        'TbxVat_NO
        '
        Me.TbxVat_NO.EnterMoveNextControl = True
        Me.TbxVat_NO.Location = New System.Drawing.Point(122, 93)
        Me.TbxVat_NO.Name = "TbxVat_NO"
        Me.TbxVat_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVat_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxVat_NO.Properties.ReadOnly = True
        Me.TbxVat_NO.Size = New System.Drawing.Size(150, 22)
        Me.TbxVat_NO.TabIndex = 9
        Me.TbxVat_NO.TabStop = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(280, 96)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl3.TabIndex = 31
        Me.LabelControl3.Text = "Remark :"
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(366, 93)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRemark.Properties.Appearance.Options.UseFont = True
        Me.TbxRemark.Size = New System.Drawing.Size(440, 22)
        Me.TbxRemark.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 16)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "Credit Line :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TbxCreditLine
        '
        Me.TbxCreditLine.EnterMoveNextControl = True
        Me.TbxCreditLine.Location = New System.Drawing.Point(122, 121)
        Me.TbxCreditLine.Name = "TbxCreditLine"
        Me.TbxCreditLine.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCreditLine.Properties.Appearance.Options.UseFont = True
        Me.TbxCreditLine.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCreditLine.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCreditLine.Properties.ReadOnly = True
        Me.TbxCreditLine.Size = New System.Drawing.Size(150, 22)
        Me.TbxCreditLine.TabIndex = 33
        Me.TbxCreditLine.TabStop = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(280, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 16)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Credit Balance :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TbxCreditBalance
        '
        Me.TbxCreditBalance.EnterMoveNextControl = True
        Me.TbxCreditBalance.Location = New System.Drawing.Point(406, 121)
        Me.TbxCreditBalance.Name = "TbxCreditBalance"
        Me.TbxCreditBalance.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCreditBalance.Properties.Appearance.Options.UseFont = True
        Me.TbxCreditBalance.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCreditBalance.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCreditBalance.Properties.ReadOnly = True
        Me.TbxCreditBalance.Size = New System.Drawing.Size(130, 22)
        Me.TbxCreditBalance.TabIndex = 35
        Me.TbxCreditBalance.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(560, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Validity Date :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TbxValidityDate
        '
        Me.TbxValidityDate.EnterMoveNextControl = True
        Me.TbxValidityDate.Location = New System.Drawing.Point(676, 121)
        Me.TbxValidityDate.Name = "TbxValidityDate"
        Me.TbxValidityDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxValidityDate.Properties.Appearance.Options.UseFont = True
        Me.TbxValidityDate.Properties.ReadOnly = True
        Me.TbxValidityDate.Size = New System.Drawing.Size(100, 22)
        Me.TbxValidityDate.TabIndex = 37
        Me.TbxValidityDate.TabStop = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.BtnDelete)
        Me.GroupControl1.Controls.Add(Me.BtnAdd)
        Me.GroupControl1.Controls.Add(Me.CboDONO)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 154)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(859, 40)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(6, 12)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl11.TabIndex = 3
        Me.LabelControl11.Text = "D/O No. :"
        '
        'CboDONO
        '
        Me.CboDONO.EnterMoveNextControl = True
        Me.CboDONO.Location = New System.Drawing.Point(122, 9)
        Me.CboDONO.Name = "CboDONO"
        Me.CboDONO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboDONO.Properties.Appearance.Options.UseFont = True
        Me.CboDONO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboDONO.Size = New System.Drawing.Size(150, 22)
        Me.CboDONO.TabIndex = 0
        '
        'BtnAdd
        '
        Me.BtnAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.Appearance.Options.UseFont = True
        Me.BtnAdd.Image = CType(resources.GetObject("BtnAdd.Image"), System.Drawing.Image)
        Me.BtnAdd.Location = New System.Drawing.Point(280, 5)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(95, 30)
        Me.BtnAdd.TabIndex = 1
        Me.BtnAdd.Text = "ADD"
        '
        'BtnDelete
        '
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.Image = CType(resources.GetObject("BtnDelete.Image"), System.Drawing.Image)
        Me.BtnDelete.Location = New System.Drawing.Point(381, 5)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(95, 30)
        Me.BtnDelete.TabIndex = 2
        Me.BtnDelete.Text = "DELETE"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 198)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResD, Me.ResN})
        Me.GridControl1.Size = New System.Drawing.Size(859, 282)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn27, Me.DataColumn10, Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn12, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn11})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "INV_ITEM"
        Me.DataColumn27.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "DO_NO"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PACK_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_NO"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "MAT_CODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "DO_QTY"
        Me.DataColumn4.DataType = GetType(Decimal)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "DO_WT"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "OLD_QTY"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "OLD_WT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PRICE"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "INV_AMT"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PRC_TYPE"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "INV_ITEM"
        Me.DataColumn13.DataType = GetType(Integer)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "DO_NO"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ITEM"
        Me.DataColumn15.DataType = GetType(Integer)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "PACK_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "MAT_NO"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "MAT_CODE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "DO_QTY"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "DO_WT"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "OLD_QTY"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "OLD_WT"
        Me.DataColumn22.DataType = GetType(Decimal)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "PRICE"
        Me.DataColumn23.DataType = GetType(Decimal)
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "INV_AMT"
        Me.DataColumn24.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "PRC_TYPE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "LOCK_FLAG"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colINV_ITEM, Me.colDO_NO, Me.colITEM, Me.colPACK_NO, Me.colMAT_NO, Me.colMAT_CODE, Me.colDO_QTY, Me.colDO_WT, Me.colOLD_QTY, Me.colOLD_WT, Me.colPRICE, Me.colINV_AMT})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_AMT", Me.colINV_AMT, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "INV_AMT", Nothing, "VAT {0:n2}", CType("3", Object))})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDO_NO, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colINV_ITEM
        '
        Me.colINV_ITEM.Caption = "Item"
        Me.colINV_ITEM.FieldName = "INV_ITEM"
        Me.colINV_ITEM.Name = "colINV_ITEM"
        Me.colINV_ITEM.OptionsColumn.AllowEdit = False
        Me.colINV_ITEM.OptionsColumn.AllowFocus = False
        Me.colINV_ITEM.Visible = True
        Me.colINV_ITEM.VisibleIndex = 0
        Me.colINV_ITEM.Width = 45
        '
        'colDO_NO
        '
        Me.colDO_NO.Caption = "D/O No."
        Me.colDO_NO.FieldName = "DO_NO"
        Me.colDO_NO.Name = "colDO_NO"
        Me.colDO_NO.OptionsColumn.AllowEdit = False
        Me.colDO_NO.OptionsColumn.AllowFocus = False
        Me.colDO_NO.Visible = True
        Me.colDO_NO.VisibleIndex = 1
        Me.colDO_NO.Width = 100
        '
        'colITEM
        '
        Me.colITEM.Caption = "D/O Item"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.OptionsColumn.AllowFocus = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 2
        Me.colITEM.Width = 65
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "Pack No."
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.OptionsColumn.AllowEdit = False
        Me.colPACK_NO.OptionsColumn.AllowFocus = False
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 3
        Me.colPACK_NO.Width = 95
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "Mat No."
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.OptionsColumn.AllowEdit = False
        Me.colMAT_NO.OptionsColumn.AllowFocus = False
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 4
        Me.colMAT_NO.Width = 95
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "Mat Code"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.OptionsColumn.AllowEdit = False
        Me.colMAT_CODE.OptionsColumn.AllowFocus = False
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 5
        Me.colMAT_CODE.Width = 110
        '
        'colDO_QTY
        '
        Me.colDO_QTY.Caption = "D/O Qty"
        Me.colDO_QTY.ColumnEdit = Me.ResD
        Me.colDO_QTY.FieldName = "DO_QTY"
        Me.colDO_QTY.Name = "colDO_QTY"
        Me.colDO_QTY.OptionsColumn.AllowEdit = False
        Me.colDO_QTY.OptionsColumn.AllowFocus = False
        Me.colDO_QTY.Visible = True
        Me.colDO_QTY.VisibleIndex = 6
        Me.colDO_QTY.Width = 65
        '
        'colDO_WT
        '
        Me.colDO_WT.Caption = "D/O Wt"
        Me.colDO_WT.ColumnEdit = Me.ResD
        Me.colDO_WT.FieldName = "DO_WT"
        Me.colDO_WT.Name = "colDO_WT"
        Me.colDO_WT.OptionsColumn.AllowEdit = False
        Me.colDO_WT.OptionsColumn.AllowFocus = False
        Me.colDO_WT.Visible = True
        Me.colDO_WT.VisibleIndex = 7
        Me.colDO_WT.Width = 75
        '
        'colOLD_QTY
        '
        Me.colOLD_QTY.Caption = "Inv Qty"
        Me.colOLD_QTY.ColumnEdit = Me.ResD
        Me.colOLD_QTY.FieldName = "OLD_QTY"
        Me.colOLD_QTY.Name = "colOLD_QTY"
        Me.colOLD_QTY.OptionsColumn.AllowEdit = False
        Me.colOLD_QTY.OptionsColumn.AllowFocus = False
        Me.colOLD_QTY.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colOLD_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colOLD_QTY.Visible = True
        Me.colOLD_QTY.VisibleIndex = 8
        Me.colOLD_QTY.Width = 65
        '
        'colOLD_WT
        '
        Me.colOLD_WT.Caption = "Inv Wt"
        Me.colOLD_WT.ColumnEdit = Me.ResD
        Me.colOLD_WT.FieldName = "OLD_WT"
        Me.colOLD_WT.Name = "colOLD_WT"
        Me.colOLD_WT.OptionsColumn.AllowEdit = False
        Me.colOLD_WT.OptionsColumn.AllowFocus = False
        Me.colOLD_WT.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colOLD_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colOLD_WT.Visible = True
        Me.colOLD_WT.VisibleIndex = 9
        Me.colOLD_WT.Width = 75
        '
        'colPRICE
        '
        Me.colPRICE.Caption = "Price"
        Me.colPRICE.ColumnEdit = Me.ResN
        Me.colPRICE.FieldName = "PRICE"
        Me.colPRICE.Name = "colPRICE"
        Me.colPRICE.Visible = True
        Me.colPRICE.VisibleIndex = 10
        Me.colPRICE.Width = 80
        Me.colPRICE.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colPRICE.AppearanceCell.Options.UseBackColor = True
        '
        'colINV_AMT
        '
        Me.colINV_AMT.Caption = "Amount"
        Me.colINV_AMT.ColumnEdit = Me.ResN
        Me.colINV_AMT.FieldName = "INV_AMT"
        Me.colINV_AMT.Name = "colINV_AMT"
        Me.colINV_AMT.OptionsColumn.AllowEdit = False
        Me.colINV_AMT.OptionsColumn.AllowFocus = False
        Me.colINV_AMT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colINV_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colINV_AMT.Visible = True
        Me.colINV_AMT.VisibleIndex = 11
        Me.colINV_AMT.Width = 105
        '
        'ResD
        '
        Me.ResD.AutoHeight = False
        Me.ResD.DisplayFormat.FormatString = "n0"
        Me.ResD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResD.Mask.EditMask = "n0"
        Me.ResD.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResD.Name = "ResD"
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
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.Location = New System.Drawing.Point(470, 489)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl23.TabIndex = 5
        Me.LabelControl23.Text = "VAT Rate :"
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'TbxVAT_RATE
        '
        Me.TbxVAT_RATE.EnterMoveNextControl = True
        Me.TbxVAT_RATE.Location = New System.Drawing.Point(556, 486)
        Me.TbxVAT_RATE.Name = "TbxVAT_RATE"
        Me.TbxVAT_RATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVAT_RATE.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_RATE.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVAT_RATE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVAT_RATE.Properties.DisplayFormat.FormatString = "n2"
        Me.TbxVAT_RATE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT_RATE.Properties.Mask.EditMask = "n2"
        Me.TbxVAT_RATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT_RATE.Properties.ReadOnly = True
        Me.TbxVAT_RATE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT_RATE.Size = New System.Drawing.Size(60, 22)
        Me.TbxVAT_RATE.TabIndex = 6
        Me.TbxVAT_RATE.TabStop = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(626, 489)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "VAT Amount :"
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'TbxVAT_AMT
        '
        Me.TbxVAT_AMT.EnterMoveNextControl = True
        Me.TbxVAT_AMT.Location = New System.Drawing.Point(732, 486)
        Me.TbxVAT_AMT.Name = "TbxVAT_AMT"
        Me.TbxVAT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVAT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVAT_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVAT_AMT.Properties.DisplayFormat.FormatString = "n2"
        Me.TbxVAT_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT_AMT.Properties.Mask.EditMask = "n2"
        Me.TbxVAT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT_AMT.Properties.ReadOnly = True
        Me.TbxVAT_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT_AMT.Size = New System.Drawing.Size(120, 22)
        Me.TbxVAT_AMT.TabIndex = 8
        Me.TbxVAT_AMT.TabStop = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Controls.Add(Me.BtnViewReport)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(859, 518)
        Me.XtraTabPage2.Text = "Invoice Form"
        '
        'BtnViewReport
        '
        Me.BtnViewReport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReport.Appearance.Options.UseFont = True
        Me.BtnViewReport.Image = CType(resources.GetObject("BtnViewReport.Image"), System.Drawing.Image)
        Me.BtnViewReport.Location = New System.Drawing.Point(3, 3)
        Me.BtnViewReport.Name = "BtnViewReport"
        Me.BtnViewReport.Size = New System.Drawing.Size(95, 30)
        Me.BtnViewReport.TabIndex = 0
        Me.BtnViewReport.Text = "VIEW"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 40)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(859, 478)
        Me.ReportViewerMini1.TabIndex = 1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.ReportViewerMini2)
        Me.XtraTabPage3.Controls.Add(Me.BtnViewReportDetail)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(859, 518)
        Me.XtraTabPage3.Text = "Invoice Detail"
        '
        'BtnViewReportDetail
        '
        Me.BtnViewReportDetail.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReportDetail.Appearance.Options.UseFont = True
        Me.BtnViewReportDetail.Image = CType(resources.GetObject("BtnViewReportDetail.Image"), System.Drawing.Image)
        Me.BtnViewReportDetail.Location = New System.Drawing.Point(3, 3)
        Me.BtnViewReportDetail.Name = "BtnViewReportDetail"
        Me.BtnViewReportDetail.Size = New System.Drawing.Size(95, 30)
        Me.BtnViewReportDetail.TabIndex = 0
        Me.BtnViewReportDetail.Text = "VIEW"
        '
        'ReportViewerMini2
        '
        Me.ReportViewerMini2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini2.Location = New System.Drawing.Point(0, 40)
        Me.ReportViewerMini2.Name = "ReportViewerMini2"
        Me.ReportViewerMini2.Size = New System.Drawing.Size(859, 478)
        Me.ReportViewerMini2.TabIndex = 1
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
        Me.GroupControl3.TabIndex = 3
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
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Location = New System.Drawing.Point(16, 12)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl77.TabIndex = 0
        Me.LabelControl77.Text = "User ID : "
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.Location = New System.Drawing.Point(684, 614)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(95, 39)
        Me.BtnSave.TabIndex = 1
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(785, 614)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 2
        Me.BtnClear.Text = "CLEAR"
        '
        'CSP10S
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 666)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "CSP10S"
        Me.Text = "CSP10S กรอกทำ INVOICE MULTIPLE D/O"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCPO_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoPRC_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVat_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCreditLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCreditBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxValidityDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.CboDONO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_RATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxValidityDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxCreditBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxCreditLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnReLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChkCONSIGN_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RdoPRC_TYPE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LueCUST_CODE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TbxCUST_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCREDIT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDUE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_NO As JALTETRA.textboxSearchPFRF
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDO_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResD As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colDO_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOLD_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOLD_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colINV_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TbxVAT_RATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini1 As JALTETRA.ReportViewerMini
    Friend WithEvents BtnViewReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
End Class
