<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZENRATOR014B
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZENRATOR014B))
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxS_OT_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxS_HR_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxS_GI_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.TbxS_EG_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxS_CR_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDEDUCT_BAHTS = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.TbxOT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl
        Me.TbxHR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGI_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxEG_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDEDUCT_PCT2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDEDUCT_PCT1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.TbxO_OT_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.TbxO_HR_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxO_GI_WT = New DevExpress.XtraEditors.TextEdit
        Me.TbxO_EG_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.TbxO_CR_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxS_OT_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxS_HR_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxS_GI_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxS_EG_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxS_CR_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEDUCT_BAHTS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGI_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEG_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEDUCT_PCT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEDUCT_PCT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxO_OT_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxO_HR_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxO_GI_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxO_EG_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxO_CR_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(733, 537)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnProcess
        '
        Me.BtnProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProcess.Appearance.Options.UseFont = True
        Me.BtnProcess.Image = My.Resources.Resources.gear
        Me.BtnProcess.Location = New System.Drawing.Point(561, 537)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(166, 39)
        Me.BtnProcess.TabIndex = 2
        Me.BtnProcess.Text = "COSTING PROCESS"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxS_OT_OPRC)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.TbxS_HR_OPRC)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.TbxS_GI_OPRC)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.TbxS_EG_OPRC)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.TbxS_CR_OPRC)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Controls.Add(Me.LabelControl29)
        Me.PanelControl2.Controls.Add(Me.LabelControl30)
        Me.PanelControl2.Controls.Add(Me.TbxDEDUCT_BAHTS)
        Me.PanelControl2.Controls.Add(Me.LabelControl28)
        Me.PanelControl2.Controls.Add(Me.TbxOT_AMT)
        Me.PanelControl2.Controls.Add(Me.LabelControl83)
        Me.PanelControl2.Controls.Add(Me.TbxHR_AMT)
        Me.PanelControl2.Controls.Add(Me.LabelControl84)
        Me.PanelControl2.Controls.Add(Me.TbxGI_AMT)
        Me.PanelControl2.Controls.Add(Me.TbxEG_AMT)
        Me.PanelControl2.Controls.Add(Me.LabelControl34)
        Me.PanelControl2.Controls.Add(Me.LabelControl88)
        Me.PanelControl2.Controls.Add(Me.TbxCR_AMT)
        Me.PanelControl2.Controls.Add(Me.LabelControl91)
        Me.PanelControl2.Controls.Add(Me.TbxDEDUCT_PCT2)
        Me.PanelControl2.Controls.Add(Me.TbxDEDUCT_PCT1)
        Me.PanelControl2.Controls.Add(Me.LabelControl26)
        Me.PanelControl2.Controls.Add(Me.TbxO_OT_WT)
        Me.PanelControl2.Controls.Add(Me.LabelControl24)
        Me.PanelControl2.Controls.Add(Me.TbxO_HR_WT)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.TbxO_GI_WT)
        Me.PanelControl2.Controls.Add(Me.TbxO_EG_WT)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.TbxO_CR_WT)
        Me.PanelControl2.Controls.Add(Me.LabelControl33)
        Me.PanelControl2.Controls.Add(Me.LabelControl25)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.LabelControl27)
        Me.PanelControl2.Controls.Add(Me.LabelControl23)
        Me.PanelControl2.Controls.Add(Me.LabelControl22)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl21)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.LabelControl32)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.LabelControl31)
        Me.PanelControl2.Controls.Add(Me.LabelControl20)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.LabelControl19)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 103)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(816, 428)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxS_OT_OPRC
        '
        Me.TbxS_OT_OPRC.EnterMoveNextControl = True
        Me.TbxS_OT_OPRC.Location = New System.Drawing.Point(228, 117)
        Me.TbxS_OT_OPRC.Name = "TbxS_OT_OPRC"
        Me.TbxS_OT_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxS_OT_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxS_OT_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxS_OT_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxS_OT_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxS_OT_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxS_OT_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxS_OT_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxS_OT_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxS_OT_OPRC.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(315, 121)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl1.TabIndex = 87
        Me.LabelControl1.Text = "บาท"
        '
        'TbxS_HR_OPRC
        '
        Me.TbxS_HR_OPRC.EnterMoveNextControl = True
        Me.TbxS_HR_OPRC.Location = New System.Drawing.Point(228, 89)
        Me.TbxS_HR_OPRC.Name = "TbxS_HR_OPRC"
        Me.TbxS_HR_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxS_HR_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxS_HR_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxS_HR_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxS_HR_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxS_HR_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxS_HR_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxS_HR_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxS_HR_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxS_HR_OPRC.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(315, 93)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl2.TabIndex = 94
        Me.LabelControl2.Text = "บาท"
        '
        'TbxS_GI_OPRC
        '
        Me.TbxS_GI_OPRC.EnterMoveNextControl = True
        Me.TbxS_GI_OPRC.Location = New System.Drawing.Point(228, 61)
        Me.TbxS_GI_OPRC.Name = "TbxS_GI_OPRC"
        Me.TbxS_GI_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxS_GI_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxS_GI_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxS_GI_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxS_GI_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxS_GI_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxS_GI_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxS_GI_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxS_GI_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxS_GI_OPRC.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(315, 65)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl3.TabIndex = 93
        Me.LabelControl3.Text = "บาท"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(57, 120)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl6.TabIndex = 92
        Me.LabelControl6.Text = "ราคา OT  เดือนปัจจุบัน  ="
        '
        'TbxS_EG_OPRC
        '
        Me.TbxS_EG_OPRC.EnterMoveNextControl = True
        Me.TbxS_EG_OPRC.Location = New System.Drawing.Point(228, 33)
        Me.TbxS_EG_OPRC.Name = "TbxS_EG_OPRC"
        Me.TbxS_EG_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxS_EG_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxS_EG_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxS_EG_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxS_EG_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxS_EG_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxS_EG_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxS_EG_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxS_EG_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxS_EG_OPRC.TabIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(57, 92)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl7.TabIndex = 96
        Me.LabelControl7.Text = "ราคา HR  เดือนปัจจุบัน  ="
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Location = New System.Drawing.Point(315, 37)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl8.TabIndex = 95
        Me.LabelControl8.Text = "บาท"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Location = New System.Drawing.Point(57, 64)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl9.TabIndex = 88
        Me.LabelControl9.Text = "ราคา GI  เดือนปัจจุบัน  ="
        '
        'TbxS_CR_OPRC
        '
        Me.TbxS_CR_OPRC.EnterMoveNextControl = True
        Me.TbxS_CR_OPRC.Location = New System.Drawing.Point(228, 5)
        Me.TbxS_CR_OPRC.Name = "TbxS_CR_OPRC"
        Me.TbxS_CR_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxS_CR_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxS_CR_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxS_CR_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxS_CR_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxS_CR_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxS_CR_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxS_CR_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxS_CR_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxS_CR_OPRC.TabIndex = 0
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(57, 36)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl10.TabIndex = 89
        Me.LabelControl10.Text = "ราคา EG  เดือนปัจจุบัน  ="
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl29.Location = New System.Drawing.Point(315, 9)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl29.TabIndex = 91
        Me.LabelControl29.Text = "บาท"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl30.Location = New System.Drawing.Point(57, 8)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl30.TabIndex = 90
        Me.LabelControl30.Text = "ราคา CR  เดือนปัจจุบัน  ="
        '
        'TbxDEDUCT_BAHTS
        '
        Me.TbxDEDUCT_BAHTS.EnterMoveNextControl = True
        Me.TbxDEDUCT_BAHTS.Location = New System.Drawing.Point(304, 367)
        Me.TbxDEDUCT_BAHTS.Name = "TbxDEDUCT_BAHTS"
        Me.TbxDEDUCT_BAHTS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDEDUCT_BAHTS.Properties.Appearance.Options.UseFont = True
        Me.TbxDEDUCT_BAHTS.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDEDUCT_BAHTS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDEDUCT_BAHTS.Properties.DisplayFormat.FormatString = "d"
        Me.TbxDEDUCT_BAHTS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDEDUCT_BAHTS.Properties.Mask.EditMask = "d"
        Me.TbxDEDUCT_BAHTS.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDEDUCT_BAHTS.Size = New System.Drawing.Size(81, 22)
        Me.TbxDEDUCT_BAHTS.TabIndex = 17
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl28.Location = New System.Drawing.Point(391, 369)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl28.TabIndex = 77
        Me.LabelControl28.Text = "บาท"
        '
        'TbxOT_AMT
        '
        Me.TbxOT_AMT.EnterMoveNextControl = True
        Me.TbxOT_AMT.Location = New System.Drawing.Point(598, 271)
        Me.TbxOT_AMT.Name = "TbxOT_AMT"
        Me.TbxOT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOT_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOT_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOT_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxOT_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOT_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxOT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOT_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxOT_AMT.TabIndex = 14
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl83.Location = New System.Drawing.Point(682, 275)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl83.TabIndex = 77
        Me.LabelControl83.Text = "บาท"
        '
        'TbxHR_AMT
        '
        Me.TbxHR_AMT.EnterMoveNextControl = True
        Me.TbxHR_AMT.Location = New System.Drawing.Point(598, 243)
        Me.TbxHR_AMT.Name = "TbxHR_AMT"
        Me.TbxHR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxHR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxHR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxHR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxHR_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxHR_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxHR_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxHR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxHR_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxHR_AMT.TabIndex = 13
        '
        'LabelControl84
        '
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl84.Appearance.Options.UseFont = True
        Me.LabelControl84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl84.Location = New System.Drawing.Point(682, 247)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl84.TabIndex = 81
        Me.LabelControl84.Text = "บาท"
        '
        'TbxGI_AMT
        '
        Me.TbxGI_AMT.EnterMoveNextControl = True
        Me.TbxGI_AMT.Location = New System.Drawing.Point(598, 214)
        Me.TbxGI_AMT.Name = "TbxGI_AMT"
        Me.TbxGI_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGI_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxGI_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxGI_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxGI_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxGI_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxGI_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxGI_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxGI_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxGI_AMT.TabIndex = 12
        '
        'TbxEG_AMT
        '
        Me.TbxEG_AMT.EnterMoveNextControl = True
        Me.TbxEG_AMT.Location = New System.Drawing.Point(598, 186)
        Me.TbxEG_AMT.Name = "TbxEG_AMT"
        Me.TbxEG_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEG_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxEG_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxEG_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxEG_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxEG_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxEG_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxEG_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEG_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxEG_AMT.TabIndex = 11
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl34.Location = New System.Drawing.Point(682, 218)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl34.TabIndex = 79
        Me.LabelControl34.Text = "บาท"
        '
        'LabelControl88
        '
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl88.Location = New System.Drawing.Point(682, 190)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl88.TabIndex = 79
        Me.LabelControl88.Text = "บาท"
        '
        'TbxCR_AMT
        '
        Me.TbxCR_AMT.EnterMoveNextControl = True
        Me.TbxCR_AMT.Location = New System.Drawing.Point(598, 158)
        Me.TbxCR_AMT.Name = "TbxCR_AMT"
        Me.TbxCR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxCR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCR_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCR_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCR_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxCR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCR_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxCR_AMT.TabIndex = 10
        '
        'LabelControl91
        '
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Appearance.Options.UseFont = True
        Me.LabelControl91.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl91.Location = New System.Drawing.Point(682, 162)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl91.TabIndex = 78
        Me.LabelControl91.Text = "บาท"
        '
        'TbxDEDUCT_PCT2
        '
        Me.TbxDEDUCT_PCT2.EnterMoveNextControl = True
        Me.TbxDEDUCT_PCT2.Location = New System.Drawing.Point(304, 339)
        Me.TbxDEDUCT_PCT2.Name = "TbxDEDUCT_PCT2"
        Me.TbxDEDUCT_PCT2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDEDUCT_PCT2.Properties.Appearance.Options.UseFont = True
        Me.TbxDEDUCT_PCT2.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDEDUCT_PCT2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDEDUCT_PCT2.Properties.DisplayFormat.FormatString = "d"
        Me.TbxDEDUCT_PCT2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDEDUCT_PCT2.Properties.Mask.EditMask = "d"
        Me.TbxDEDUCT_PCT2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDEDUCT_PCT2.Size = New System.Drawing.Size(81, 22)
        Me.TbxDEDUCT_PCT2.TabIndex = 16
        '
        'TbxDEDUCT_PCT1
        '
        Me.TbxDEDUCT_PCT1.EnterMoveNextControl = True
        Me.TbxDEDUCT_PCT1.Location = New System.Drawing.Point(304, 311)
        Me.TbxDEDUCT_PCT1.Name = "TbxDEDUCT_PCT1"
        Me.TbxDEDUCT_PCT1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDEDUCT_PCT1.Properties.Appearance.Options.UseFont = True
        Me.TbxDEDUCT_PCT1.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDEDUCT_PCT1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDEDUCT_PCT1.Properties.DisplayFormat.FormatString = "d"
        Me.TbxDEDUCT_PCT1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDEDUCT_PCT1.Properties.Mask.EditMask = "d"
        Me.TbxDEDUCT_PCT1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDEDUCT_PCT1.Size = New System.Drawing.Size(81, 22)
        Me.TbxDEDUCT_PCT1.TabIndex = 15
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl26.Location = New System.Drawing.Point(391, 343)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(159, 16)
        Me.LabelControl26.TabIndex = 70
        Me.LabelControl26.Text = "% FROM PRESENT VAL."
        '
        'TbxO_OT_WT
        '
        Me.TbxO_OT_WT.EnterMoveNextControl = True
        Me.TbxO_OT_WT.Location = New System.Drawing.Point(228, 270)
        Me.TbxO_OT_WT.Name = "TbxO_OT_WT"
        Me.TbxO_OT_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxO_OT_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxO_OT_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxO_OT_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxO_OT_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxO_OT_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxO_OT_WT.Properties.Mask.EditMask = "n3"
        Me.TbxO_OT_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxO_OT_WT.Size = New System.Drawing.Size(81, 22)
        Me.TbxO_OT_WT.TabIndex = 9
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl24.Location = New System.Drawing.Point(391, 315)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(159, 16)
        Me.LabelControl24.TabIndex = 70
        Me.LabelControl24.Text = "% FROM PRESENT VAL."
        '
        'TbxO_HR_WT
        '
        Me.TbxO_HR_WT.EnterMoveNextControl = True
        Me.TbxO_HR_WT.Location = New System.Drawing.Point(228, 242)
        Me.TbxO_HR_WT.Name = "TbxO_HR_WT"
        Me.TbxO_HR_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxO_HR_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxO_HR_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxO_HR_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxO_HR_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxO_HR_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxO_HR_WT.Properties.Mask.EditMask = "n3"
        Me.TbxO_HR_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxO_HR_WT.Size = New System.Drawing.Size(81, 22)
        Me.TbxO_HR_WT.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Location = New System.Drawing.Point(315, 274)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(146, 16)
        Me.LabelControl5.TabIndex = 70
        Me.LabelControl5.Text = " KGS(ไม่มีไม่ต้องกรอก)"
        '
        'TbxO_GI_WT
        '
        Me.TbxO_GI_WT.EnterMoveNextControl = True
        Me.TbxO_GI_WT.Location = New System.Drawing.Point(228, 214)
        Me.TbxO_GI_WT.Name = "TbxO_GI_WT"
        Me.TbxO_GI_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxO_GI_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxO_GI_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxO_GI_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxO_GI_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxO_GI_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxO_GI_WT.Properties.Mask.EditMask = "n3"
        Me.TbxO_GI_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxO_GI_WT.Size = New System.Drawing.Size(81, 22)
        Me.TbxO_GI_WT.TabIndex = 7
        '
        'TbxO_EG_WT
        '
        Me.TbxO_EG_WT.EnterMoveNextControl = True
        Me.TbxO_EG_WT.Location = New System.Drawing.Point(228, 186)
        Me.TbxO_EG_WT.Name = "TbxO_EG_WT"
        Me.TbxO_EG_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxO_EG_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxO_EG_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxO_EG_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxO_EG_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxO_EG_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxO_EG_WT.Properties.Mask.EditMask = "n3"
        Me.TbxO_EG_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxO_EG_WT.Size = New System.Drawing.Size(81, 22)
        Me.TbxO_EG_WT.TabIndex = 6
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl18.Location = New System.Drawing.Point(315, 246)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(146, 16)
        Me.LabelControl18.TabIndex = 70
        Me.LabelControl18.Text = " KGS(ไม่มีไม่ต้องกรอก)"
        '
        'TbxO_CR_WT
        '
        Me.TbxO_CR_WT.EnterMoveNextControl = True
        Me.TbxO_CR_WT.Location = New System.Drawing.Point(228, 158)
        Me.TbxO_CR_WT.Name = "TbxO_CR_WT"
        Me.TbxO_CR_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxO_CR_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxO_CR_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxO_CR_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxO_CR_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxO_CR_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxO_CR_WT.Properties.Mask.EditMask = "n3"
        Me.TbxO_CR_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxO_CR_WT.Size = New System.Drawing.Size(81, 22)
        Me.TbxO_CR_WT.TabIndex = 5
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl33.Location = New System.Drawing.Point(315, 218)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(146, 16)
        Me.LabelControl33.TabIndex = 70
        Me.LabelControl33.Text = " KGS(ไม่มีไม่ต้องกรอก)"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl25.Location = New System.Drawing.Point(7, 343)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(291, 16)
        Me.LabelControl25.TabIndex = 68
        Me.LabelControl25.Text = "1 YEAR LESS THAN 2 YEARS MINUS ="
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl16.Location = New System.Drawing.Point(315, 190)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(146, 16)
        Me.LabelControl16.TabIndex = 70
        Me.LabelControl16.Text = " KGS(ไม่มีไม่ต้องกรอก)"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl27.Location = New System.Drawing.Point(53, 369)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(245, 16)
        Me.LabelControl27.TabIndex = 68
        Me.LabelControl27.Text = "MORE THAN 2 YEARS MINUS = "
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl23.Location = New System.Drawing.Point(7, 315)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(291, 16)
        Me.LabelControl23.TabIndex = 68
        Me.LabelControl23.Text = "REVALUATE R/M" & ChrW(160) & " PRESENT YEAR MINUS =" & ChrW(160)
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl22.Location = New System.Drawing.Point(467, 273)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(125, 16)
        Me.LabelControl22.TabIndex = 68
        Me.LabelControl22.Text = "OT ="
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(14, 273)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(206, 16)
        Me.LabelControl4.TabIndex = 68
        Me.LabelControl4.Text = "OT ="
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl21.Location = New System.Drawing.Point(467, 245)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(125, 16)
        Me.LabelControl21.TabIndex = 68
        Me.LabelControl21.Text = "HR ="
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl17.Location = New System.Drawing.Point(14, 245)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(206, 16)
        Me.LabelControl17.TabIndex = 68
        Me.LabelControl17.Text = "HR ="
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl32.Location = New System.Drawing.Point(467, 217)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(125, 16)
        Me.LabelControl32.TabIndex = 68
        Me.LabelControl32.Text = "GI ="
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl14.Location = New System.Drawing.Point(315, 162)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(146, 16)
        Me.LabelControl14.TabIndex = 70
        Me.LabelControl14.Text = " KGS(ไม่มีไม่ต้องกรอก)"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl31.Location = New System.Drawing.Point(14, 217)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(206, 16)
        Me.LabelControl31.TabIndex = 68
        Me.LabelControl31.Text = "GI ="
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl20.Location = New System.Drawing.Point(467, 189)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(125, 16)
        Me.LabelControl20.TabIndex = 68
        Me.LabelControl20.Text = "EG ="
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.Location = New System.Drawing.Point(14, 189)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(206, 16)
        Me.LabelControl15.TabIndex = 68
        Me.LabelControl15.Text = "EG ="
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl19.Location = New System.Drawing.Point(467, 162)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(125, 16)
        Me.LabelControl19.TabIndex = 68
        Me.LabelControl19.Text = "แก้ไขราคา CR ="
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.Location = New System.Drawing.Point(14, 161)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(206, 16)
        Me.LabelControl13.TabIndex = 68
        Me.LabelControl13.Text = "ถ้ามี CUT OTHER COMPANY" & ChrW(160) & "CR ="
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.TbxMONTH)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(816, 41)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Location = New System.Drawing.Point(159, 13)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl11.TabIndex = 65
        Me.LabelControl11.Text = "เดือน :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.Location = New System.Drawing.Point(22, 13)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl12.TabIndex = 66
        Me.LabelControl12.Text = "ปี :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.EnterMoveNextControl = True
        Me.TbxMONTH.Location = New System.Drawing.Point(228, 9)
        Me.TbxMONTH.Name = "TbxMONTH"
        Me.TbxMONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH.Properties.Mask.EditMask = "(0?[1-9]|1[0-2])"
        Me.TbxMONTH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH.Size = New System.Drawing.Size(72, 22)
        Me.TbxMONTH.TabIndex = 1
        Me.TbxMONTH.TabStop = False
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(84, 9)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR.Size = New System.Drawing.Size(72, 22)
        Me.TbxYEAR.TabIndex = 0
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
        Me.PanelControl3.Size = New System.Drawing.Size(840, 50)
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
        Me.LblHeaderName.Size = New System.Drawing.Size(761, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "ZENRATOR014B  โปรแกรมเก็บยอดคงเหลือ R/M ไว้คำนวณ COST (UPDATE)"
        '
        'ZENRATOR014B
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 588)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnProcess)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "ZENRATOR014B"
        Me.Text = "ZENRATOR014B"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxS_OT_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxS_HR_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxS_GI_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxS_EG_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxS_CR_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEDUCT_BAHTS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGI_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEG_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEDUCT_PCT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEDUCT_PCT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxO_OT_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxO_HR_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxO_GI_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxO_EG_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxO_CR_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxS_OT_OPRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxS_HR_OPRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxS_GI_OPRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxS_EG_OPRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxS_CR_OPRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDEDUCT_BAHTS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxOT_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl83 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxHR_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl84 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxGI_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxEG_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCR_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl91 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDEDUCT_PCT2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDEDUCT_PCT1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxO_OT_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxO_HR_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxO_GI_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxO_EG_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxO_CR_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxYEAR As DevExpress.XtraEditors.TextEdit
End Class
