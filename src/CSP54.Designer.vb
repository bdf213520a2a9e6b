<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP54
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP54))
        Me.TabSubFG = New DevExpress.XtraTab.XtraTabControl
        Me.TabSubMC = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.BtnClearMachine = New DevExpress.XtraEditors.SimpleButton
        Me.TbxMachineYear = New DevExpress.XtraEditors.TextEdit
        Me.BtnGet = New DevExpress.XtraEditors.SimpleButton
        Me.TbxMachineMonth = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.BtnClearProcess = New DevExpress.XtraEditors.SimpleButton
        Me.TbxProcessYear = New DevExpress.XtraEditors.TextEdit
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton
        Me.TbxProcessMonth = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.BtnViewReport = New DevExpress.XtraEditors.SimpleButton
        Me.TbxParamYear = New DevExpress.XtraEditors.TextEdit
        Me.TbxParamMonth = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.ReportView1 = New JALTETRA.ReportViewerMini
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        CType(Me.TabSubFG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSubMC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TbxMachineYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMachineMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxProcessYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcessMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxParamYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxParamMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabSubFG
        '
        Me.TabSubFG.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSubFG.AppearancePage.Header.Options.UseFont = True
        Me.TabSubFG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabSubFG.Location = New System.Drawing.Point(0, 0)
        Me.TabSubFG.Name = "TabSubFG"
        Me.TabSubFG.Size = New System.Drawing.Size(838, 507)
        Me.TabSubFG.TabIndex = 0
        Me.TabSubFG.Text = "XtraTabControl2"
        '
        'TabSubMC
        '
        Me.TabSubMC.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSubMC.AppearancePage.Header.Options.UseFont = True
        Me.TabSubMC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabSubMC.Location = New System.Drawing.Point(0, 0)
        Me.TabSubMC.Name = "TabSubMC"
        Me.TabSubMC.Size = New System.Drawing.Size(838, 507)
        Me.TabSubMC.TabIndex = 1
        Me.TabSubMC.Text = "XtraTabControl3"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 51)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(847, 544)
        Me.XtraTabControl1.TabIndex = 8
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(838, 513)
        Me.XtraTabPage1.Text = "PROCESS"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.BtnClearMachine)
        Me.GroupControl4.Controls.Add(Me.TbxMachineYear)
        Me.GroupControl4.Controls.Add(Me.BtnGet)
        Me.GroupControl4.Controls.Add(Me.TbxMachineMonth)
        Me.GroupControl4.Controls.Add(Me.LabelControl75)
        Me.GroupControl4.Controls.Add(Me.LabelControl76)
        Me.GroupControl4.Location = New System.Drawing.Point(9, 155)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(823, 100)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "GET MACHINE DATA FROM BRANCH"
        '
        'BtnClearMachine
        '
        Me.BtnClearMachine.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearMachine.Appearance.Options.UseFont = True
        Me.BtnClearMachine.Image = CType(resources.GetObject("BtnClearMachine.Image"), System.Drawing.Image)
        Me.BtnClearMachine.Location = New System.Drawing.Point(594, 37)
        Me.BtnClearMachine.Name = "BtnClearMachine"
        Me.BtnClearMachine.Size = New System.Drawing.Size(122, 35)
        Me.BtnClearMachine.TabIndex = 5
        Me.BtnClearMachine.Text = "CLEAR"
        '
        'TbxMachineYear
        '
        Me.TbxMachineYear.EnterMoveNextControl = True
        Me.TbxMachineYear.Location = New System.Drawing.Point(148, 44)
        Me.TbxMachineYear.Name = "TbxMachineYear"
        Me.TbxMachineYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMachineYear.Properties.Appearance.Options.UseFont = True
        Me.TbxMachineYear.Properties.Mask.EditMask = "\d{4}"
        Me.TbxMachineYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMachineYear.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMachineYear.Properties.ReadOnly = True
        Me.TbxMachineYear.Size = New System.Drawing.Size(68, 22)
        Me.TbxMachineYear.TabIndex = 0
        '
        'BtnGet
        '
        Me.BtnGet.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGet.Appearance.Options.UseFont = True
        Me.BtnGet.Image = Global.JALTETRA.My.Resources.Resources.gear
        Me.BtnGet.Location = New System.Drawing.Point(450, 37)
        Me.BtnGet.Name = "BtnGet"
        Me.BtnGet.Size = New System.Drawing.Size(138, 35)
        Me.BtnGet.TabIndex = 4
        Me.BtnGet.Text = "GET"
        '
        'TbxMachineMonth
        '
        Me.TbxMachineMonth.EnterMoveNextControl = True
        Me.TbxMachineMonth.Location = New System.Drawing.Point(298, 43)
        Me.TbxMachineMonth.Name = "TbxMachineMonth"
        Me.TbxMachineMonth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMachineMonth.Properties.Appearance.Options.UseFont = True
        Me.TbxMachineMonth.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMachineMonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMachineMonth.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMachineMonth.Properties.ReadOnly = True
        Me.TbxMachineMonth.Size = New System.Drawing.Size(63, 22)
        Me.TbxMachineMonth.TabIndex = 1
        '
        'LabelControl75
        '
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.Appearance.Options.UseTextOptions = True
        Me.LabelControl75.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl75.Location = New System.Drawing.Point(237, 46)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl75.TabIndex = 2
        Me.LabelControl75.Text = "Month :"
        '
        'LabelControl76
        '
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl76.Appearance.Options.UseFont = True
        Me.LabelControl76.Appearance.Options.UseTextOptions = True
        Me.LabelControl76.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl76.Location = New System.Drawing.Point(97, 47)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl76.TabIndex = 0
        Me.LabelControl76.Text = "Year :"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.BtnClearProcess)
        Me.GroupControl3.Controls.Add(Me.TbxProcessYear)
        Me.GroupControl3.Controls.Add(Me.BtnProcess)
        Me.GroupControl3.Controls.Add(Me.TbxProcessMonth)
        Me.GroupControl3.Controls.Add(Me.LabelControl73)
        Me.GroupControl3.Controls.Add(Me.LabelControl74)
        Me.GroupControl3.Location = New System.Drawing.Point(9, 36)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(823, 100)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "PROCESS MACHINE"
        '
        'BtnClearProcess
        '
        Me.BtnClearProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearProcess.Appearance.Options.UseFont = True
        Me.BtnClearProcess.Image = CType(resources.GetObject("BtnClearProcess.Image"), System.Drawing.Image)
        Me.BtnClearProcess.Location = New System.Drawing.Point(594, 37)
        Me.BtnClearProcess.Name = "BtnClearProcess"
        Me.BtnClearProcess.Size = New System.Drawing.Size(122, 35)
        Me.BtnClearProcess.TabIndex = 5
        Me.BtnClearProcess.Text = "CLEAR"
        '
        'TbxProcessYear
        '
        Me.TbxProcessYear.EnterMoveNextControl = True
        Me.TbxProcessYear.Location = New System.Drawing.Point(148, 44)
        Me.TbxProcessYear.Name = "TbxProcessYear"
        Me.TbxProcessYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxProcessYear.Properties.Appearance.Options.UseFont = True
        Me.TbxProcessYear.Properties.Mask.EditMask = "\d{4}"
        Me.TbxProcessYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxProcessYear.Properties.Mask.ShowPlaceHolders = False
        Me.TbxProcessYear.Properties.ReadOnly = True
        Me.TbxProcessYear.Size = New System.Drawing.Size(68, 22)
        Me.TbxProcessYear.TabIndex = 0
        '
        'BtnProcess
        '
        Me.BtnProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProcess.Appearance.Options.UseFont = True
        Me.BtnProcess.Image = Global.JALTETRA.My.Resources.Resources.gear
        Me.BtnProcess.Location = New System.Drawing.Point(450, 37)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(138, 35)
        Me.BtnProcess.TabIndex = 4
        Me.BtnProcess.Text = "PROCESS"
        '
        'TbxProcessMonth
        '
        Me.TbxProcessMonth.EnterMoveNextControl = True
        Me.TbxProcessMonth.Location = New System.Drawing.Point(298, 43)
        Me.TbxProcessMonth.Name = "TbxProcessMonth"
        Me.TbxProcessMonth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxProcessMonth.Properties.Appearance.Options.UseFont = True
        Me.TbxProcessMonth.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxProcessMonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxProcessMonth.Properties.Mask.ShowPlaceHolders = False
        Me.TbxProcessMonth.Properties.ReadOnly = True
        Me.TbxProcessMonth.Size = New System.Drawing.Size(63, 22)
        Me.TbxProcessMonth.TabIndex = 1
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.Appearance.Options.UseTextOptions = True
        Me.LabelControl73.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl73.Location = New System.Drawing.Point(237, 46)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl73.TabIndex = 2
        Me.LabelControl73.Text = "Month :"
        '
        'LabelControl74
        '
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl74.Appearance.Options.UseFont = True
        Me.LabelControl74.Appearance.Options.UseTextOptions = True
        Me.LabelControl74.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl74.Location = New System.Drawing.Point(97, 47)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl74.TabIndex = 0
        Me.LabelControl74.Text = "Year :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Controls.Add(Me.ReportView1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(838, 513)
        Me.XtraTabPage2.Text = "REPORT"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.BtnViewReport)
        Me.GroupControl1.Controls.Add(Me.TbxParamYear)
        Me.GroupControl1.Controls.Add(Me.TbxParamMonth)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(823, 57)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "PARAMETER"
        '
        'BtnViewReport
        '
        Me.BtnViewReport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReport.Appearance.Options.UseFont = True
        Me.BtnViewReport.Image = Global.JALTETRA.My.Resources.Resources.print
        Me.BtnViewReport.Location = New System.Drawing.Point(488, 23)
        Me.BtnViewReport.Name = "BtnViewReport"
        Me.BtnViewReport.Size = New System.Drawing.Size(95, 30)
        Me.BtnViewReport.TabIndex = 3
        Me.BtnViewReport.Text = "VIEW"
        '
        'TbxParamYear
        '
        Me.TbxParamYear.EnterMoveNextControl = True
        Me.TbxParamYear.Location = New System.Drawing.Point(148, 24)
        Me.TbxParamYear.Name = "TbxParamYear"
        Me.TbxParamYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxParamYear.Properties.Appearance.Options.UseFont = True
        Me.TbxParamYear.Properties.Mask.EditMask = "\d{4}"
        Me.TbxParamYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxParamYear.Properties.Mask.ShowPlaceHolders = False
        Me.TbxParamYear.Size = New System.Drawing.Size(68, 22)
        Me.TbxParamYear.TabIndex = 0
        '
        'TbxParamMonth
        '
        Me.TbxParamMonth.EnterMoveNextControl = True
        Me.TbxParamMonth.Location = New System.Drawing.Point(298, 23)
        Me.TbxParamMonth.Name = "TbxParamMonth"
        Me.TbxParamMonth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxParamMonth.Properties.Appearance.Options.UseFont = True
        Me.TbxParamMonth.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxParamMonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxParamMonth.Properties.Mask.ShowPlaceHolders = False
        Me.TbxParamMonth.Size = New System.Drawing.Size(63, 22)
        Me.TbxParamMonth.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(237, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Month :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(97, 27)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Year :"
        '
        'ReportView1
        '
        Me.ReportView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportView1.Location = New System.Drawing.Point(0, 56)
        Me.ReportView1.Name = "ReportView1"
        Me.ReportView1.Size = New System.Drawing.Size(838, 457)
        Me.ReportView1.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BackgroundImage = Global.JALTETRA.My.Resources.Resources.Header2
        Me.PanelControl3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LblHeaderName)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(847, 50)
        Me.PanelControl3.TabIndex = 9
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
        Me.LblHeaderName.Size = New System.Drawing.Size(388, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSP54 MACHINE PROCESS COST"
        '
        'CSP54
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 594)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "CSP54"
        Me.Text = "CSP54"
        CType(Me.TabSubFG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSubMC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TbxMachineYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMachineMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TbxProcessYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcessMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.TbxParamYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxParamMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabSubFG As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabSubMC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnClearMachine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxMachineYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnGet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxMachineMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnClearProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxProcessYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxProcessMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl73 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl74 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxParamYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxParamMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ReportView1 As JALTETRA.ReportViewerMini
    Friend WithEvents BtnViewReport As DevExpress.XtraEditors.SimpleButton
End Class
