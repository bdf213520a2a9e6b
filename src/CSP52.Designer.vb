<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP52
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP52))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnList = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit()
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DT_MC = New System.Data.DataTable()
        Me.DT_FG = New System.Data.DataTable()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnSaveMC = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxMC_Size = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMC_MatSpec = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMC_Cost = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMC_ContractNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMC_LCNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.LueScrapType = New DevExpress.XtraEditors.LookUpEdit()
        Me.TbxOT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxHR = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxGI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSaveScrap = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxEG = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCR = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnSaveFG = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxFG_Size = New DevExpress.XtraEditors.TextEdit()
        Me.TbxFG_MatSpec = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxFG_Cost = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxFG_ContractNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxFG_LCNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnCuttingCost = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGetPrice = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnProcessPrice = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_MC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxMC_Size.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_MatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_Cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_ContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMC_LCNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.LueScrapType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxFG_Size.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_MatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_Cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_ContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFG_LCNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.BtnClear)
        Me.PanelControl1.Controls.Add(Me.BtnList)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxMONTH)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(431, 40)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(329, 5)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 30)
        Me.BtnClear.TabIndex = 5
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnList
        '
        Me.BtnList.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnList.Appearance.Options.UseFont = True
        Me.BtnList.Image = My.Resources.Resources.list
        Me.BtnList.Location = New System.Drawing.Point(228, 5)
        Me.BtnList.Name = "BtnList"
        Me.BtnList.Size = New System.Drawing.Size(95, 30)
        Me.BtnList.TabIndex = 4
        Me.BtnList.Text = "LIST"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(112, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Month :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl11.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "Year :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.EnterMoveNextControl = True
        Me.TbxMONTH.Location = New System.Drawing.Point(173, 8)
        Me.TbxMONTH.Name = "TbxMONTH"
        Me.TbxMONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH.Properties.ReadOnly = True
        Me.TbxMONTH.Size = New System.Drawing.Size(49, 22)
        Me.TbxMONTH.TabIndex = 3
        Me.TbxMONTH.TabStop = False
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(56, 9)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR.Properties.ReadOnly = True
        Me.TbxYEAR.Size = New System.Drawing.Size(50, 22)
        Me.TbxYEAR.TabIndex = 1
        Me.TbxYEAR.TabStop = False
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
        Me.PanelControl3.Size = New System.Drawing.Size(992, 38)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'LblHeaderName
        '
        Me.LblHeaderName.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblHeaderName.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderName.Appearance.Options.UseFont = True
        Me.LblHeaderName.Appearance.Options.UseForeColor = True
        Me.LblHeaderName.Location = New System.Drawing.Point(26, -8)
        Me.LblHeaderName.Name = "LblHeaderName"
        Me.LblHeaderName.Size = New System.Drawing.Size(471, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSP52  INDIVIDUAL COST PROCESSING"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 86)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(968, 568)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(959, 531)
        Me.XtraTabPage1.Text = "M/C"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "MC"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(3, 71)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN, Me.ResDate})
        Me.GridControl1.Size = New System.Drawing.Size(953, 457)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DT_MC, Me.DT_FG})
        '
        'DT_MC
        '
        Me.DT_MC.TableName = "MC"
        '
        'DT_FG
        '
        Me.DT_FG.TableName = "FG"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'ResN
        '
        Me.ResN.AutoHeight = False
        Me.ResN.Name = "ResN"
        '
        'ResDate
        '
        Me.ResDate.AutoHeight = False
        Me.ResDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDate.Mask.ShowPlaceHolders = False
        Me.ResDate.Name = "ResDate"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.BtnSaveMC)
        Me.PanelControl4.Controls.Add(Me.TbxMC_Size)
        Me.PanelControl4.Controls.Add(Me.TbxMC_MatSpec)
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Controls.Add(Me.TbxMC_Cost)
        Me.PanelControl4.Controls.Add(Me.LabelControl5)
        Me.PanelControl4.Controls.Add(Me.TbxMC_ContractNo)
        Me.PanelControl4.Controls.Add(Me.LabelControl3)
        Me.PanelControl4.Controls.Add(Me.TbxMC_LCNo)
        Me.PanelControl4.Controls.Add(Me.LabelControl7)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(953, 62)
        Me.PanelControl4.TabIndex = 0
        Me.PanelControl4.Text = "PanelControl4"
        '
        'BtnSaveMC
        '
        Me.BtnSaveMC.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveMC.Appearance.Options.UseFont = True
        Me.BtnSaveMC.Image = CType(resources.GetObject("BtnSaveMC.Image"), System.Drawing.Image)
        Me.BtnSaveMC.Location = New System.Drawing.Point(780, 11)
        Me.BtnSaveMC.Name = "BtnSaveMC"
        Me.BtnSaveMC.Size = New System.Drawing.Size(95, 39)
        Me.BtnSaveMC.TabIndex = 5
        Me.BtnSaveMC.Text = "SAVE"
        '
        'TbxMC_Size
        '
        Me.TbxMC_Size.EnterMoveNextControl = True
        Me.TbxMC_Size.Location = New System.Drawing.Point(372, 33)
        Me.TbxMC_Size.Name = "TbxMC_Size"
        Me.TbxMC_Size.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_Size.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_Size.Size = New System.Drawing.Size(138, 22)
        Me.TbxMC_Size.TabIndex = 3
        '
        'TbxMC_MatSpec
        '
        Me.TbxMC_MatSpec.EnterMoveNextControl = True
        Me.TbxMC_MatSpec.Location = New System.Drawing.Point(115, 33)
        Me.TbxMC_MatSpec.Name = "TbxMC_MatSpec"
        Me.TbxMC_MatSpec.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_MatSpec.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_MatSpec.Size = New System.Drawing.Size(138, 22)
        Me.TbxMC_MatSpec.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.Location = New System.Drawing.Point(265, 36)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 15
        Me.LabelControl4.Text = "Size :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Location = New System.Drawing.Point(8, 36)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl2.TabIndex = 15
        Me.LabelControl2.Text = "Mat Spec :"
        '
        'TbxMC_Cost
        '
        Me.TbxMC_Cost.EnterMoveNextControl = True
        Me.TbxMC_Cost.Location = New System.Drawing.Point(657, 19)
        Me.TbxMC_Cost.Name = "TbxMC_Cost"
        Me.TbxMC_Cost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_Cost.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_Cost.Properties.Mask.EditMask = "n3"
        Me.TbxMC_Cost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_Cost.Size = New System.Drawing.Size(98, 22)
        Me.TbxMC_Cost.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl5.Location = New System.Drawing.Point(550, 22)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "Average Cost :"
        '
        'TbxMC_ContractNo
        '
        Me.TbxMC_ContractNo.EnterMoveNextControl = True
        Me.TbxMC_ContractNo.Location = New System.Drawing.Point(372, 5)
        Me.TbxMC_ContractNo.Name = "TbxMC_ContractNo"
        Me.TbxMC_ContractNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_ContractNo.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_ContractNo.Size = New System.Drawing.Size(138, 22)
        Me.TbxMC_ContractNo.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Location = New System.Drawing.Point(265, 8)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl3.TabIndex = 15
        Me.LabelControl3.Text = "Contract No. :"
        '
        'TbxMC_LCNo
        '
        Me.TbxMC_LCNo.EnterMoveNextControl = True
        Me.TbxMC_LCNo.Location = New System.Drawing.Point(115, 5)
        Me.TbxMC_LCNo.Name = "TbxMC_LCNo"
        Me.TbxMC_LCNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_LCNo.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_LCNo.Size = New System.Drawing.Size(138, 22)
        Me.TbxMC_LCNo.TabIndex = 0
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl7.TabIndex = 15
        Me.LabelControl7.Text = "LC No. :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(959, 531)
        Me.XtraTabPage2.Text = "F/G"
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.LueScrapType)
        Me.PanelControl6.Controls.Add(Me.TbxOT)
        Me.PanelControl6.Controls.Add(Me.LabelControl18)
        Me.PanelControl6.Controls.Add(Me.TbxHR)
        Me.PanelControl6.Controls.Add(Me.LabelControl14)
        Me.PanelControl6.Controls.Add(Me.TbxGI)
        Me.PanelControl6.Controls.Add(Me.LabelControl15)
        Me.PanelControl6.Controls.Add(Me.BtnSaveScrap)
        Me.PanelControl6.Controls.Add(Me.TbxEG)
        Me.PanelControl6.Controls.Add(Me.LabelControl13)
        Me.PanelControl6.Controls.Add(Me.TbxCR)
        Me.PanelControl6.Controls.Add(Me.LabelControl16)
        Me.PanelControl6.Controls.Add(Me.LabelControl17)
        Me.PanelControl6.Location = New System.Drawing.Point(3, 58)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(953, 54)
        Me.PanelControl6.TabIndex = 1
        Me.PanelControl6.Text = "PanelControl6"
        '
        'LueScrapType
        '
        Me.LueScrapType.Location = New System.Drawing.Point(115, 7)
        Me.LueScrapType.Name = "LueScrapType"
        Me.LueScrapType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueScrapType.Properties.Appearance.Options.UseFont = True
        Me.LueScrapType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueScrapType.Properties.NullText = ""
        Me.LueScrapType.Size = New System.Drawing.Size(138, 22)
        Me.LueScrapType.TabIndex = 1
        '
        'TbxOT
        '
        Me.TbxOT.EnterMoveNextControl = True
        Me.TbxOT.Location = New System.Drawing.Point(662, 5)
        Me.TbxOT.Name = "TbxOT"
        Me.TbxOT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOT.Properties.Appearance.Options.UseFont = True
        Me.TbxOT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxOT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOT.Properties.EditFormat.FormatString = "n2"
        Me.TbxOT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOT.Size = New System.Drawing.Size(138, 22)
        Me.TbxOT.TabIndex = 7
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl18.Location = New System.Drawing.Point(624, 8)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl18.TabIndex = 6
        Me.LabelControl18.Text = "OT :"
        '
        'TbxHR
        '
        Me.TbxHR.EnterMoveNextControl = True
        Me.TbxHR.Location = New System.Drawing.Point(482, 28)
        Me.TbxHR.Name = "TbxHR"
        Me.TbxHR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxHR.Properties.Appearance.Options.UseFont = True
        Me.TbxHR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxHR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxHR.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxHR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxHR.Properties.EditFormat.FormatString = "n2"
        Me.TbxHR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxHR.Size = New System.Drawing.Size(138, 22)
        Me.TbxHR.TabIndex = 11
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl14.Location = New System.Drawing.Point(444, 31)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl14.TabIndex = 10
        Me.LabelControl14.Text = "HR :"
        '
        'TbxGI
        '
        Me.TbxGI.EnterMoveNextControl = True
        Me.TbxGI.Location = New System.Drawing.Point(482, 5)
        Me.TbxGI.Name = "TbxGI"
        Me.TbxGI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGI.Properties.Appearance.Options.UseFont = True
        Me.TbxGI.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxGI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxGI.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxGI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxGI.Properties.EditFormat.FormatString = "n2"
        Me.TbxGI.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxGI.Size = New System.Drawing.Size(138, 22)
        Me.TbxGI.TabIndex = 5
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl15.Location = New System.Drawing.Point(444, 8)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl15.TabIndex = 4
        Me.LabelControl15.Text = "GI :"
        '
        'BtnSaveScrap
        '
        Me.BtnSaveScrap.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveScrap.Appearance.Options.UseFont = True
        Me.BtnSaveScrap.Image = CType(resources.GetObject("BtnSaveScrap.Image"), System.Drawing.Image)
        Me.BtnSaveScrap.Location = New System.Drawing.Point(818, 8)
        Me.BtnSaveScrap.Name = "BtnSaveScrap"
        Me.BtnSaveScrap.Size = New System.Drawing.Size(130, 39)
        Me.BtnSaveScrap.TabIndex = 12
        Me.BtnSaveScrap.Text = "SAVE SCRAP"
        '
        'TbxEG
        '
        Me.TbxEG.EnterMoveNextControl = True
        Me.TbxEG.Location = New System.Drawing.Point(303, 28)
        Me.TbxEG.Name = "TbxEG"
        Me.TbxEG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEG.Properties.Appearance.Options.UseFont = True
        Me.TbxEG.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxEG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxEG.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxEG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxEG.Properties.EditFormat.FormatString = "n2"
        Me.TbxEG.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxEG.Size = New System.Drawing.Size(138, 22)
        Me.TbxEG.TabIndex = 9
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl13.Location = New System.Drawing.Point(265, 31)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl13.TabIndex = 8
        Me.LabelControl13.Text = "EG :"
        '
        'TbxCR
        '
        Me.TbxCR.EnterMoveNextControl = True
        Me.TbxCR.Location = New System.Drawing.Point(303, 5)
        Me.TbxCR.Name = "TbxCR"
        Me.TbxCR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCR.Properties.Appearance.Options.UseFont = True
        Me.TbxCR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCR.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxCR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCR.Properties.EditFormat.FormatString = "n2"
        Me.TbxCR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCR.Size = New System.Drawing.Size(138, 22)
        Me.TbxCR.TabIndex = 3
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl16.Location = New System.Drawing.Point(265, 8)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl16.TabIndex = 2
        Me.LabelControl16.Text = "CR :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl17.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl17.TabIndex = 0
        Me.LabelControl17.Text = "Scrap Type :"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "FG"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        'GridControl2.EmbeddedNavigator
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(3, 114)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.GridControl2.Size = New System.Drawing.Size(953, 414)
        Me.GridControl2.TabIndex = 2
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
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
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
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.BtnSaveFG)
        Me.PanelControl5.Controls.Add(Me.TbxFG_Size)
        Me.PanelControl5.Controls.Add(Me.TbxFG_MatSpec)
        Me.PanelControl5.Controls.Add(Me.LabelControl6)
        Me.PanelControl5.Controls.Add(Me.LabelControl8)
        Me.PanelControl5.Controls.Add(Me.TbxFG_Cost)
        Me.PanelControl5.Controls.Add(Me.LabelControl9)
        Me.PanelControl5.Controls.Add(Me.TbxFG_ContractNo)
        Me.PanelControl5.Controls.Add(Me.LabelControl10)
        Me.PanelControl5.Controls.Add(Me.TbxFG_LCNo)
        Me.PanelControl5.Controls.Add(Me.LabelControl12)
        Me.PanelControl5.Location = New System.Drawing.Point(3, 2)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(953, 54)
        Me.PanelControl5.TabIndex = 0
        Me.PanelControl5.Text = "PanelControl5"
        '
        'BtnSaveFG
        '
        Me.BtnSaveFG.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveFG.Appearance.Options.UseFont = True
        Me.BtnSaveFG.Image = CType(resources.GetObject("BtnSaveFG.Image"), System.Drawing.Image)
        Me.BtnSaveFG.Location = New System.Drawing.Point(818, 8)
        Me.BtnSaveFG.Name = "BtnSaveFG"
        Me.BtnSaveFG.Size = New System.Drawing.Size(130, 39)
        Me.BtnSaveFG.TabIndex = 10
        Me.BtnSaveFG.Text = "SAVE"
        '
        'TbxFG_Size
        '
        Me.TbxFG_Size.EnterMoveNextControl = True
        Me.TbxFG_Size.Location = New System.Drawing.Point(372, 28)
        Me.TbxFG_Size.Name = "TbxFG_Size"
        Me.TbxFG_Size.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_Size.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_Size.Size = New System.Drawing.Size(138, 22)
        Me.TbxFG_Size.TabIndex = 7
        '
        'TbxFG_MatSpec
        '
        Me.TbxFG_MatSpec.EnterMoveNextControl = True
        Me.TbxFG_MatSpec.Location = New System.Drawing.Point(115, 28)
        Me.TbxFG_MatSpec.Name = "TbxFG_MatSpec"
        Me.TbxFG_MatSpec.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_MatSpec.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_MatSpec.Size = New System.Drawing.Size(138, 22)
        Me.TbxFG_MatSpec.TabIndex = 5
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl6.Location = New System.Drawing.Point(265, 31)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl6.TabIndex = 6
        Me.LabelControl6.Text = "Size :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.Location = New System.Drawing.Point(8, 31)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "Mat Spec :"
        '
        'TbxFG_Cost
        '
        Me.TbxFG_Cost.EnterMoveNextControl = True
        Me.TbxFG_Cost.Location = New System.Drawing.Point(636, 19)
        Me.TbxFG_Cost.Name = "TbxFG_Cost"
        Me.TbxFG_Cost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_Cost.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_Cost.Properties.Mask.EditMask = "n"
        Me.TbxFG_Cost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_Cost.Size = New System.Drawing.Size(98, 22)
        Me.TbxFG_Cost.TabIndex = 9
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl9.Location = New System.Drawing.Point(529, 22)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl9.TabIndex = 8
        Me.LabelControl9.Text = "Average Cost :"
        '
        'TbxFG_ContractNo
        '
        Me.TbxFG_ContractNo.EnterMoveNextControl = True
        Me.TbxFG_ContractNo.Location = New System.Drawing.Point(372, 5)
        Me.TbxFG_ContractNo.Name = "TbxFG_ContractNo"
        Me.TbxFG_ContractNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_ContractNo.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_ContractNo.Size = New System.Drawing.Size(138, 22)
        Me.TbxFG_ContractNo.TabIndex = 3
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl10.Location = New System.Drawing.Point(265, 8)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl10.TabIndex = 2
        Me.LabelControl10.Text = "Contract No. :"
        '
        'TbxFG_LCNo
        '
        Me.TbxFG_LCNo.EnterMoveNextControl = True
        Me.TbxFG_LCNo.Location = New System.Drawing.Point(115, 5)
        Me.TbxFG_LCNo.Name = "TbxFG_LCNo"
        Me.TbxFG_LCNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_LCNo.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_LCNo.Size = New System.Drawing.Size(138, 22)
        Me.TbxFG_LCNo.TabIndex = 1
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl12.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "LC No. :"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.BtnCuttingCost)
        Me.PanelControl2.Controls.Add(Me.BtnGetPrice)
        Me.PanelControl2.Controls.Add(Me.BtnProcessPrice)
        Me.PanelControl2.Location = New System.Drawing.Point(449, 40)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(531, 40)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnCuttingCost
        '
        Me.BtnCuttingCost.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCuttingCost.Appearance.Options.UseFont = True
        Me.BtnCuttingCost.Image = My.Resources.Resources.gear
        Me.BtnCuttingCost.Location = New System.Drawing.Point(361, 5)
        Me.BtnCuttingCost.Name = "BtnCuttingCost"
        Me.BtnCuttingCost.Size = New System.Drawing.Size(161, 30)
        Me.BtnCuttingCost.TabIndex = 2
        Me.BtnCuttingCost.Text = "3. CUTTING COST"
        '
        'BtnGetPrice
        '
        Me.BtnGetPrice.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetPrice.Appearance.Options.UseFont = True
        Me.BtnGetPrice.Image = My.Resources.Resources.download
        Me.BtnGetPrice.Location = New System.Drawing.Point(7, 4)
        Me.BtnGetPrice.Name = "BtnGetPrice"
        Me.BtnGetPrice.Size = New System.Drawing.Size(168, 30)
        Me.BtnGetPrice.TabIndex = 0
        Me.BtnGetPrice.Text = "1. GET BRANCH PRICE"
        '
        'BtnProcessPrice
        '
        Me.BtnProcessPrice.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProcessPrice.Appearance.Options.UseFont = True
        Me.BtnProcessPrice.Image = My.Resources.Resources.gear
        Me.BtnProcessPrice.Location = New System.Drawing.Point(187, 4)
        Me.BtnProcessPrice.Name = "BtnProcessPrice"
        Me.BtnProcessPrice.Size = New System.Drawing.Size(161, 30)
        Me.BtnProcessPrice.TabIndex = 1
        Me.BtnProcessPrice.Text = "2. PROCESS PRICE"
        '
        'CSP52
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "CSP52"
        Me.Text = "CSP52"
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
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_MC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxMC_Size.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_MatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_Cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_ContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_LCNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.LueScrapType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxFG_Size.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_MatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_Cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_ContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_LCNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxYEAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnGetPrice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnProcessPrice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxMC_Size As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMC_MatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMC_Cost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMC_ContractNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMC_LCNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSaveMC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ResN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnSaveFG As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxFG_Size As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxFG_MatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxFG_Cost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxFG_ContractNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxFG_LCNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DT_MC As System.Data.DataTable
    Friend WithEvents DT_FG As System.Data.DataTable
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxOT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxHR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxGI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSaveScrap As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxEG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LueScrapType As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BtnCuttingCost As DevExpress.XtraEditors.SimpleButton
End Class
