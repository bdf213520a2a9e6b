Partial Class CSP50
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP50))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_CON_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCON_CN_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCON_DN_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCON_FG_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCON_MC_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_OWN_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOWN_GI_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOWN_CN_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOWN_DN_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOWN_FG_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOWN_MC_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCUST_CODE = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCREDIT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCUST_NAME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_ALL_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUST_NAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCREDIT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTOTAL_OWN_AMT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTOTAL_CON_AMT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTOTAL_ALL_AMT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLAN_BILL_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPLAN_PAYMENT_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBANK_NAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnList = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit()
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit()
        Me.LueBRANCH_CODE = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit()
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.colCASH_FLOW_AMT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCASH_FLOW_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxTOTAL_CON_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCON_CN_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCON_DN_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCON_FG_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCON_MC_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxTOTAL_OWN_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOWN_GI_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOWN_CN_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOWN_DN_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOWN_FG_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOWN_MC_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_ALL_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueBRANCH_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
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
        Me.LblHeaderName.Size = New System.Drawing.Size(350, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSP50  A/R PLAN SCHEDULE"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.PanelControl4)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 113)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(868, 496)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.LabelControl12)
        Me.PanelControl4.Controls.Add(Me.GroupControl2)
        Me.PanelControl4.Controls.Add(Me.GroupControl1)
        Me.PanelControl4.Controls.Add(Me.LabelControl8)
        Me.PanelControl4.Controls.Add(Me.TbxCUST_CODE)
        Me.PanelControl4.Controls.Add(Me.TbxCREDIT)
        Me.PanelControl4.Controls.Add(Me.TbxCUST_NAME)
        Me.PanelControl4.Controls.Add(Me.LabelControl10)
        Me.PanelControl4.Controls.Add(Me.TbxTOTAL_ALL_AMT)
        Me.PanelControl4.Location = New System.Drawing.Point(5, 226)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(858, 265)
        Me.PanelControl4.TabIndex = 68
        Me.PanelControl4.Text = "PanelControl4"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(31, 234)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl12.TabIndex = 70
        Me.LabelControl12.Text = "Sub Total :"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.TbxTOTAL_CON_AMT)
        Me.GroupControl2.Controls.Add(Me.TbxCON_CN_AMT)
        Me.GroupControl2.Controls.Add(Me.TbxCON_DN_AMT)
        Me.GroupControl2.Controls.Add(Me.TbxCON_FG_AMT)
        Me.GroupControl2.Controls.Add(Me.TbxCON_MC_AMT)
        Me.GroupControl2.Location = New System.Drawing.Point(381, 33)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(370, 193)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "Consignment"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(26, 167)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl13.TabIndex = 70
        Me.LabelControl13.Text = "Total :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Location = New System.Drawing.Point(26, 111)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl15.TabIndex = 70
        Me.LabelControl15.Text = "C/N Amt :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Location = New System.Drawing.Point(26, 83)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl16.TabIndex = 70
        Me.LabelControl16.Text = "D/N Amt :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Location = New System.Drawing.Point(26, 55)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl17.TabIndex = 70
        Me.LabelControl17.Text = "F/G Amt :"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Location = New System.Drawing.Point(26, 27)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl18.TabIndex = 70
        Me.LabelControl18.Text = "M/C Amt :"
        '
        'TbxTOTAL_CON_AMT
        '
        Me.TbxTOTAL_CON_AMT.EnterMoveNextControl = True
        Me.TbxTOTAL_CON_AMT.Location = New System.Drawing.Point(156, 165)
        Me.TbxTOTAL_CON_AMT.Name = "TbxTOTAL_CON_AMT"
        Me.TbxTOTAL_CON_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTOTAL_CON_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_CON_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTOTAL_CON_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTOTAL_CON_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_CON_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_CON_AMT.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_CON_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_CON_AMT.Properties.ReadOnly = True
        Me.TbxTOTAL_CON_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxTOTAL_CON_AMT.TabIndex = 4
        '
        'TbxCON_CN_AMT
        '
        Me.TbxCON_CN_AMT.EnterMoveNextControl = True
        Me.TbxCON_CN_AMT.Location = New System.Drawing.Point(156, 109)
        Me.TbxCON_CN_AMT.Name = "TbxCON_CN_AMT"
        Me.TbxCON_CN_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCON_CN_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxCON_CN_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCON_CN_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCON_CN_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxCON_CN_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCON_CN_AMT.Properties.Mask.EditMask = "n"
        Me.TbxCON_CN_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCON_CN_AMT.Properties.ReadOnly = True
        Me.TbxCON_CN_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxCON_CN_AMT.TabIndex = 3
        '
        'TbxCON_DN_AMT
        '
        Me.TbxCON_DN_AMT.EnterMoveNextControl = True
        Me.TbxCON_DN_AMT.Location = New System.Drawing.Point(156, 81)
        Me.TbxCON_DN_AMT.Name = "TbxCON_DN_AMT"
        Me.TbxCON_DN_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCON_DN_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxCON_DN_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCON_DN_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCON_DN_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxCON_DN_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCON_DN_AMT.Properties.Mask.EditMask = "n"
        Me.TbxCON_DN_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCON_DN_AMT.Properties.ReadOnly = True
        Me.TbxCON_DN_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxCON_DN_AMT.TabIndex = 2
        '
        'TbxCON_FG_AMT
        '
        Me.TbxCON_FG_AMT.EnterMoveNextControl = True
        Me.TbxCON_FG_AMT.Location = New System.Drawing.Point(156, 53)
        Me.TbxCON_FG_AMT.Name = "TbxCON_FG_AMT"
        Me.TbxCON_FG_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCON_FG_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxCON_FG_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCON_FG_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCON_FG_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxCON_FG_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCON_FG_AMT.Properties.Mask.EditMask = "n"
        Me.TbxCON_FG_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCON_FG_AMT.Properties.ReadOnly = True
        Me.TbxCON_FG_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxCON_FG_AMT.TabIndex = 1
        '
        'TbxCON_MC_AMT
        '
        Me.TbxCON_MC_AMT.EnterMoveNextControl = True
        Me.TbxCON_MC_AMT.Location = New System.Drawing.Point(156, 25)
        Me.TbxCON_MC_AMT.Name = "TbxCON_MC_AMT"
        Me.TbxCON_MC_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCON_MC_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxCON_MC_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCON_MC_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCON_MC_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxCON_MC_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCON_MC_AMT.Properties.Mask.EditMask = "n"
        Me.TbxCON_MC_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCON_MC_AMT.Properties.ReadOnly = True
        Me.TbxCON_MC_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxCON_MC_AMT.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.TbxTOTAL_OWN_AMT)
        Me.GroupControl1.Controls.Add(Me.TbxOWN_GI_AMT)
        Me.GroupControl1.Controls.Add(Me.TbxOWN_CN_AMT)
        Me.GroupControl1.Controls.Add(Me.TbxOWN_DN_AMT)
        Me.GroupControl1.Controls.Add(Me.TbxOWN_FG_AMT)
        Me.GroupControl1.Controls.Add(Me.TbxOWN_MC_AMT)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 33)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(370, 193)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Ownstock"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(26, 167)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl9.TabIndex = 70
        Me.LabelControl9.Text = "Total :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(26, 139)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl7.TabIndex = 70
        Me.LabelControl7.Text = "General Inv. Amt :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(26, 111)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl5.TabIndex = 70
        Me.LabelControl5.Text = "C/N Amt :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(26, 83)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl4.TabIndex = 70
        Me.LabelControl4.Text = "D/N Amt :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(26, 55)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl3.TabIndex = 70
        Me.LabelControl3.Text = "F/G Amt :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(26, 27)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl6.TabIndex = 70
        Me.LabelControl6.Text = "M/C Amt :"
        '
        'TbxTOTAL_OWN_AMT
        '
        Me.TbxTOTAL_OWN_AMT.EnterMoveNextControl = True
        Me.TbxTOTAL_OWN_AMT.Location = New System.Drawing.Point(156, 165)
        Me.TbxTOTAL_OWN_AMT.Name = "TbxTOTAL_OWN_AMT"
        Me.TbxTOTAL_OWN_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTOTAL_OWN_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_OWN_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTOTAL_OWN_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTOTAL_OWN_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_OWN_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_OWN_AMT.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_OWN_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_OWN_AMT.Properties.ReadOnly = True
        Me.TbxTOTAL_OWN_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxTOTAL_OWN_AMT.TabIndex = 5
        '
        'TbxOWN_GI_AMT
        '
        Me.TbxOWN_GI_AMT.EnterMoveNextControl = True
        Me.TbxOWN_GI_AMT.Location = New System.Drawing.Point(156, 137)
        Me.TbxOWN_GI_AMT.Name = "TbxOWN_GI_AMT"
        Me.TbxOWN_GI_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOWN_GI_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOWN_GI_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOWN_GI_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOWN_GI_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxOWN_GI_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOWN_GI_AMT.Properties.Mask.EditMask = "n"
        Me.TbxOWN_GI_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOWN_GI_AMT.Properties.ReadOnly = True
        Me.TbxOWN_GI_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxOWN_GI_AMT.TabIndex = 4
        '
        'TbxOWN_CN_AMT
        '
        Me.TbxOWN_CN_AMT.EnterMoveNextControl = True
        Me.TbxOWN_CN_AMT.Location = New System.Drawing.Point(156, 109)
        Me.TbxOWN_CN_AMT.Name = "TbxOWN_CN_AMT"
        Me.TbxOWN_CN_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOWN_CN_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOWN_CN_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOWN_CN_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOWN_CN_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxOWN_CN_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOWN_CN_AMT.Properties.Mask.EditMask = "n"
        Me.TbxOWN_CN_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOWN_CN_AMT.Properties.ReadOnly = True
        Me.TbxOWN_CN_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxOWN_CN_AMT.TabIndex = 3
        '
        'TbxOWN_DN_AMT
        '
        Me.TbxOWN_DN_AMT.EnterMoveNextControl = True
        Me.TbxOWN_DN_AMT.Location = New System.Drawing.Point(156, 81)
        Me.TbxOWN_DN_AMT.Name = "TbxOWN_DN_AMT"
        Me.TbxOWN_DN_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOWN_DN_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOWN_DN_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOWN_DN_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOWN_DN_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxOWN_DN_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOWN_DN_AMT.Properties.Mask.EditMask = "n"
        Me.TbxOWN_DN_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOWN_DN_AMT.Properties.ReadOnly = True
        Me.TbxOWN_DN_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxOWN_DN_AMT.TabIndex = 2
        '
        'TbxOWN_FG_AMT
        '
        Me.TbxOWN_FG_AMT.EnterMoveNextControl = True
        Me.TbxOWN_FG_AMT.Location = New System.Drawing.Point(156, 53)
        Me.TbxOWN_FG_AMT.Name = "TbxOWN_FG_AMT"
        Me.TbxOWN_FG_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOWN_FG_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOWN_FG_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOWN_FG_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOWN_FG_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxOWN_FG_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOWN_FG_AMT.Properties.Mask.EditMask = "n"
        Me.TbxOWN_FG_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOWN_FG_AMT.Properties.ReadOnly = True
        Me.TbxOWN_FG_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxOWN_FG_AMT.TabIndex = 1
        '
        'TbxOWN_MC_AMT
        '
        Me.TbxOWN_MC_AMT.EnterMoveNextControl = True
        Me.TbxOWN_MC_AMT.Location = New System.Drawing.Point(156, 25)
        Me.TbxOWN_MC_AMT.Name = "TbxOWN_MC_AMT"
        Me.TbxOWN_MC_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOWN_MC_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOWN_MC_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOWN_MC_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOWN_MC_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxOWN_MC_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOWN_MC_AMT.Properties.Mask.EditMask = "n"
        Me.TbxOWN_MC_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOWN_MC_AMT.Properties.ReadOnly = True
        Me.TbxOWN_MC_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxOWN_MC_AMT.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(490, 9)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl8.TabIndex = 66
        Me.LabelControl8.Text = "Credit :"
        '
        'TbxCUST_CODE
        '
        Me.TbxCUST_CODE.EnterMoveNextControl = True
        Me.TbxCUST_CODE.Location = New System.Drawing.Point(122, 5)
        Me.TbxCUST_CODE.Name = "TbxCUST_CODE"
        Me.TbxCUST_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_CODE.Properties.ReadOnly = True
        Me.TbxCUST_CODE.Size = New System.Drawing.Size(71, 22)
        Me.TbxCUST_CODE.TabIndex = 0
        '
        'TbxCREDIT
        '
        Me.TbxCREDIT.EnterMoveNextControl = True
        Me.TbxCREDIT.Location = New System.Drawing.Point(557, 5)
        Me.TbxCREDIT.Name = "TbxCREDIT"
        Me.TbxCREDIT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCREDIT.Properties.Appearance.Options.UseFont = True
        Me.TbxCREDIT.Properties.ReadOnly = True
        Me.TbxCREDIT.Size = New System.Drawing.Size(86, 22)
        Me.TbxCREDIT.TabIndex = 2
        '
        'TbxCUST_NAME
        '
        Me.TbxCUST_NAME.EnterMoveNextControl = True
        Me.TbxCUST_NAME.Location = New System.Drawing.Point(199, 5)
        Me.TbxCUST_NAME.Name = "TbxCUST_NAME"
        Me.TbxCUST_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_NAME.Properties.ReadOnly = True
        Me.TbxCUST_NAME.Size = New System.Drawing.Size(285, 22)
        Me.TbxCUST_NAME.TabIndex = 1
        Me.TbxCUST_NAME.TabStop = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl10.TabIndex = 58
        Me.LabelControl10.Text = "Customer :"
        '
        'TbxTOTAL_ALL_AMT
        '
        Me.TbxTOTAL_ALL_AMT.EnterMoveNextControl = True
        Me.TbxTOTAL_ALL_AMT.Location = New System.Drawing.Point(161, 232)
        Me.TbxTOTAL_ALL_AMT.Name = "TbxTOTAL_ALL_AMT"
        Me.TbxTOTAL_ALL_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTOTAL_ALL_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_ALL_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTOTAL_ALL_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTOTAL_ALL_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_ALL_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_ALL_AMT.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_ALL_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_ALL_AMT.Properties.ReadOnly = True
        Me.TbxTOTAL_ALL_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxTOTAL_ALL_AMT.TabIndex = 5
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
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
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN, Me.ResDate})
        Me.GridControl1.Size = New System.Drawing.Size(858, 215)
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
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "BRANCH_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "YEAR"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MONTH"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "CUST_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "OWN_MC_AMT"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "OWN_FG_AMT"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "OWN_DN_AMT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "OWN_CN_AMT"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "OWN_GI_AMT"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "CON_MC_AMT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "CON_FG_AMT"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "CON_DN_AMT"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "CON_CN_AMT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "TOTAL_OWN_AMT"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "TOTAL_ALL_AMT"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "PLAN_BILL_DATE"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "PLAN_PAYMENT_DATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "BANK_NAME"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "CUST_NAME"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "CREDIT"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "TOTAL_CON_AMT"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "USER_ID"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "UPDATE_DATE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCUST_CODE, Me.colCUST_NAME, Me.colCREDIT, Me.colTOTAL_OWN_AMT, Me.colTOTAL_CON_AMT, Me.colTOTAL_ALL_AMT, Me.colCASH_FLOW_AMT, Me.colPLAN_BILL_DATE, Me.colPLAN_PAYMENT_DATE, Me.colCASH_FLOW_DATE, Me.colBANK_NAME})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "Cust Code"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.OptionsColumn.AllowEdit = False
        Me.colCUST_CODE.OptionsColumn.AllowFocus = False
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 0
        Me.colCUST_CODE.Width = 88
        '
        'colCUST_NAME
        '
        Me.colCUST_NAME.Caption = "Cust Name"
        Me.colCUST_NAME.FieldName = "CUST_NAME"
        Me.colCUST_NAME.Name = "colCUST_NAME"
        Me.colCUST_NAME.OptionsColumn.AllowEdit = False
        Me.colCUST_NAME.OptionsColumn.AllowFocus = False
        Me.colCUST_NAME.Width = 112
        '
        'colCREDIT
        '
        Me.colCREDIT.Caption = "Credit"
        Me.colCREDIT.FieldName = "CREDIT"
        Me.colCREDIT.Name = "colCREDIT"
        Me.colCREDIT.OptionsColumn.AllowEdit = False
        Me.colCREDIT.OptionsColumn.AllowFocus = False
        Me.colCREDIT.Visible = True
        Me.colCREDIT.VisibleIndex = 1
        Me.colCREDIT.Width = 57
        '
        'colTOTAL_OWN_AMT
        '
        Me.colTOTAL_OWN_AMT.Caption = "Total Ownstock"
        Me.colTOTAL_OWN_AMT.DisplayFormat.FormatString = "n"
        Me.colTOTAL_OWN_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTOTAL_OWN_AMT.FieldName = "TOTAL_OWN_AMT"
        Me.colTOTAL_OWN_AMT.Name = "colTOTAL_OWN_AMT"
        Me.colTOTAL_OWN_AMT.OptionsColumn.AllowEdit = False
        Me.colTOTAL_OWN_AMT.OptionsColumn.AllowFocus = False
        Me.colTOTAL_OWN_AMT.Visible = True
        Me.colTOTAL_OWN_AMT.VisibleIndex = 2
        Me.colTOTAL_OWN_AMT.Width = 127
        '
        'colTOTAL_CON_AMT
        '
        Me.colTOTAL_CON_AMT.Caption = "Total Consignment"
        Me.colTOTAL_CON_AMT.DisplayFormat.FormatString = "n"
        Me.colTOTAL_CON_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTOTAL_CON_AMT.FieldName = "TOTAL_CON_AMT"
        Me.colTOTAL_CON_AMT.Name = "colTOTAL_CON_AMT"
        Me.colTOTAL_CON_AMT.OptionsColumn.AllowEdit = False
        Me.colTOTAL_CON_AMT.OptionsColumn.AllowFocus = False
        Me.colTOTAL_CON_AMT.Visible = True
        Me.colTOTAL_CON_AMT.VisibleIndex = 3
        Me.colTOTAL_CON_AMT.Width = 135
        '
        'colTOTAL_ALL_AMT
        '
        Me.colTOTAL_ALL_AMT.Caption = "Sub Total"
        Me.colTOTAL_ALL_AMT.DisplayFormat.FormatString = "n"
        Me.colTOTAL_ALL_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTOTAL_ALL_AMT.FieldName = "TOTAL_ALL_AMT"
        Me.colTOTAL_ALL_AMT.Name = "colTOTAL_ALL_AMT"
        Me.colTOTAL_ALL_AMT.OptionsColumn.AllowEdit = False
        Me.colTOTAL_ALL_AMT.OptionsColumn.AllowFocus = False
        Me.colTOTAL_ALL_AMT.Visible = True
        Me.colTOTAL_ALL_AMT.VisibleIndex = 4
        Me.colTOTAL_ALL_AMT.Width = 108
        '
        'colPLAN_BILL_DATE
        '
        Me.colPLAN_BILL_DATE.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colPLAN_BILL_DATE.AppearanceCell.Options.UseBackColor = True
        Me.colPLAN_BILL_DATE.Caption = "Plan Bill Date"
        Me.colPLAN_BILL_DATE.ColumnEdit = Me.ResDate
        Me.colPLAN_BILL_DATE.FieldName = "PLAN_BILL_DATE"
        Me.colPLAN_BILL_DATE.Name = "colPLAN_BILL_DATE"
        Me.colPLAN_BILL_DATE.Visible = True
        Me.colPLAN_BILL_DATE.VisibleIndex = 5
        Me.colPLAN_BILL_DATE.Width = 107
        '
        'ResDate
        '
        Me.ResDate.AutoHeight = False
        Me.ResDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDate.Mask.ShowPlaceHolders = False
        Me.ResDate.Name = "ResDate"
        '
        'colPLAN_PAYMENT_DATE
        '
        Me.colPLAN_PAYMENT_DATE.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colPLAN_PAYMENT_DATE.AppearanceCell.Options.UseBackColor = True
        Me.colPLAN_PAYMENT_DATE.Caption = "Plan Payment Date"
        Me.colPLAN_PAYMENT_DATE.ColumnEdit = Me.ResDate
        Me.colPLAN_PAYMENT_DATE.FieldName = "PLAN_PAYMENT_DATE"
        Me.colPLAN_PAYMENT_DATE.Name = "colPLAN_PAYMENT_DATE"
        Me.colPLAN_PAYMENT_DATE.Visible = True
        Me.colPLAN_PAYMENT_DATE.VisibleIndex = 7
        Me.colPLAN_PAYMENT_DATE.Width = 141
        '
        'colBANK_NAME
        '
        Me.colBANK_NAME.Caption = "Bank"
        Me.colBANK_NAME.FieldName = "BANK_NAME"
        Me.colBANK_NAME.Name = "colBANK_NAME"
        Me.colBANK_NAME.OptionsColumn.AllowEdit = False
        Me.colBANK_NAME.OptionsColumn.AllowFocus = False
        Me.colBANK_NAME.Visible = True
        Me.colBANK_NAME.VisibleIndex = 8
        Me.colBANK_NAME.Width = 91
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
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.BtnList)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxMONTH)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Controls.Add(Me.LueBRANCH_CODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(868, 51)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'BtnList
        '
        Me.BtnList.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnList.Appearance.Options.UseFont = True
        Me.BtnList.Image = My.Resources.Resources.list
        Me.BtnList.Location = New System.Drawing.Point(742, 5)
        Me.BtnList.Name = "BtnList"
        Me.BtnList.Size = New System.Drawing.Size(95, 39)
        Me.BtnList.TabIndex = 3
        Me.BtnList.Text = "VIEW"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(522, 19)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl2.TabIndex = 84
        Me.LabelControl2.Text = "Month :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(348, 19)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl11.TabIndex = 85
        Me.LabelControl11.Text = "Invoice Year :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.EnterMoveNextControl = True
        Me.TbxMONTH.Location = New System.Drawing.Point(591, 15)
        Me.TbxMONTH.Name = "TbxMONTH"
        Me.TbxMONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH.Size = New System.Drawing.Size(57, 22)
        Me.TbxMONTH.TabIndex = 2
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(447, 15)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR.Size = New System.Drawing.Size(72, 22)
        Me.TbxYEAR.TabIndex = 1
        '
        'LueBRANCH_CODE
        '
        Me.LueBRANCH_CODE.EnterMoveNextControl = True
        Me.LueBRANCH_CODE.Location = New System.Drawing.Point(100, 15)
        Me.LueBRANCH_CODE.Name = "LueBRANCH_CODE"
        Me.LueBRANCH_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueBRANCH_CODE.Properties.Appearance.Options.UseFont = True
        Me.LueBRANCH_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueBRANCH_CODE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ACC_BRANCH_CODE", "Branch Code", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BRANCH_CODE", "Branch Name", 40), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("USE_FLAG", "", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueBRANCH_CODE.Properties.NullText = ""
        Me.LueBRANCH_CODE.Size = New System.Drawing.Size(214, 22)
        Me.LueBRANCH_CODE.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(36, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl1.TabIndex = 81
        Me.LabelControl1.Text = "Branch :"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Image = CType(resources.GetObject("BtnCancel.Image"), System.Drawing.Image)
        Me.BtnCancel.Location = New System.Drawing.Point(666, 615)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(113, 39)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "CANCEL ALL"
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
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.Location = New System.Drawing.Point(550, 615)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(110, 39)
        Me.BtnSave.TabIndex = 2
        Me.BtnSave.Text = "SAVE ALL"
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
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.TbxUpdateTime)
        Me.GroupControl3.Controls.Add(Me.TbxUserID)
        Me.GroupControl3.Controls.Add(Me.LabelControl76)
        Me.GroupControl3.Controls.Add(Me.LabelControl77)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 615)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(532, 40)
        Me.GroupControl3.TabIndex = 22
        Me.GroupControl3.Text = "GroupControl3"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "CASH_FLOW_AMT"
        Me.DataColumn24.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "CASH_FLOW_DATE"
        '
        'colCASH_FLOW_AMT
        '
        Me.colCASH_FLOW_AMT.Caption = "Cash Flow Amount"
        Me.colCASH_FLOW_AMT.DisplayFormat.FormatString = "n"
        Me.colCASH_FLOW_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCASH_FLOW_AMT.FieldName = "CASH_FLOW_AMT"
        Me.colCASH_FLOW_AMT.Name = "colCASH_FLOW_AMT"
        Me.colCASH_FLOW_AMT.Visible = True
        Me.colCASH_FLOW_AMT.VisibleIndex = 6
        '
        'colCASH_FLOW_DATE
        '
        Me.colCASH_FLOW_DATE.Caption = "Cash Flow Date"
        Me.colCASH_FLOW_DATE.ColumnEdit = Me.ResDate
        Me.colCASH_FLOW_DATE.FieldName = "CASH_FLOW_DATE"
        Me.colCASH_FLOW_DATE.Name = "colCASH_FLOW_DATE"
        Me.colCASH_FLOW_DATE.Visible = True
        Me.colCASH_FLOW_DATE.VisibleIndex = 9
        '
        'CSP50
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 666)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "CSP50"
        Me.Text = "CSP50"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.TbxTOTAL_CON_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCON_CN_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCON_DN_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCON_FG_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCON_MC_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.TbxTOTAL_OWN_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOWN_GI_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOWN_CN_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOWN_DN_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOWN_FG_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOWN_MC_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_ALL_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueBRANCH_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
