<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RF016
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RF016))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.RdoPAY_TYPE = New DevExpress.XtraEditors.RadioGroup
        Me.CboBRANCH_OF = New DevExpress.XtraEditors.ComboBoxEdit
        Me.CboCONTI_SPOT = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxVALIDITY_DATE = New DevExpress.XtraEditors.TextEdit
        Me.TbxAPPROVE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.TbxPAY_DAY = New DevExpress.XtraEditors.TextEdit
        Me.TbxAPPLIED_DATE = New DevExpress.XtraEditors.TextEdit
        Me.ChkINV_AFTER_25 = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCREDIT_LINE = New DevExpress.XtraEditors.TextEdit
        Me.TbxBANK_CODE = New DevExpress.XtraEditors.TextEdit
        Me.TbxAPPROVE_NAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxSALE_MANAGER = New DevExpress.XtraEditors.TextEdit
        Me.TbxREMARK_ACC = New DevExpress.XtraEditors.TextEdit
        Me.TbxBANK_NAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxBILL_DAY = New DevExpress.XtraEditors.TextEdit
        Me.TbxCREDIT_TERM = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TbxCUST_NAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LueCUST_CODE = New DevExpress.XtraEditors.LookUpEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.TbxUpdateTimeFAC = New DevExpress.XtraEditors.TextEdit
        Me.TbxUserIDFAC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.RdoPAY_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboBRANCH_OF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCONTI_SPOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVALIDITY_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPPROVE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_DAY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPPLIED_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkINV_AFTER_25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCREDIT_LINE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPPROVE_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSALE_MANAGER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREMARK_ACC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBANK_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBILL_DAY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCREDIT_TERM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxUpdateTimeFAC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserIDFAC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl3.Size = New System.Drawing.Size(876, 50)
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
        Me.LblHeaderName.Size = New System.Drawing.Size(574, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "RF016  แฟ้มกำหนด CREDIT TERM / CREDIT LINE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(769, 510)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 17
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.Location = New System.Drawing.Point(668, 510)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(95, 39)
        Me.BtnSave.TabIndex = 15
        Me.BtnSave.Text = "SAVE"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.TbxUpdateTime)
        Me.GroupControl3.Controls.Add(Me.TbxUserID)
        Me.GroupControl3.Controls.Add(Me.LabelControl76)
        Me.GroupControl3.Controls.Add(Me.LabelControl77)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 462)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(650, 40)
        Me.GroupControl3.TabIndex = 18
        Me.GroupControl3.Text = "GroupControl3"
        '
        'TbxUpdateTime
        '
        Me.TbxUpdateTime.Enabled = False
        Me.TbxUpdateTime.EnterMoveNextControl = True
        Me.TbxUpdateTime.Location = New System.Drawing.Point(405, 10)
        Me.TbxUpdateTime.Name = "TbxUpdateTime"
        Me.TbxUpdateTime.Properties.ReadOnly = True
        Me.TbxUpdateTime.Size = New System.Drawing.Size(181, 20)
        Me.TbxUpdateTime.TabIndex = 3
        '
        'TbxUserID
        '
        Me.TbxUserID.Enabled = False
        Me.TbxUserID.EnterMoveNextControl = True
        Me.TbxUserID.Location = New System.Drawing.Point(130, 10)
        Me.TbxUserID.Name = "TbxUserID"
        Me.TbxUserID.Properties.ReadOnly = True
        Me.TbxUserID.Size = New System.Drawing.Size(116, 20)
        Me.TbxUserID.TabIndex = 1
        '
        'LabelControl76
        '
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl76.Appearance.Options.UseFont = True
        Me.LabelControl76.Location = New System.Drawing.Point(305, 12)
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
        Me.LabelControl77.Location = New System.Drawing.Point(64, 12)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl77.TabIndex = 0
        Me.LabelControl77.Text = "User ID : "
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.RdoPAY_TYPE)
        Me.PanelControl2.Controls.Add(Me.CboBRANCH_OF)
        Me.PanelControl2.Controls.Add(Me.CboCONTI_SPOT)
        Me.PanelControl2.Controls.Add(Me.TbxVALIDITY_DATE)
        Me.PanelControl2.Controls.Add(Me.TbxAPPROVE_DATE)
        Me.PanelControl2.Controls.Add(Me.TbxPAY_DAY)
        Me.PanelControl2.Controls.Add(Me.TbxAPPLIED_DATE)
        Me.PanelControl2.Controls.Add(Me.ChkINV_AFTER_25)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl30)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.LabelControl31)
        Me.PanelControl2.Controls.Add(Me.TbxCREDIT_LINE)
        Me.PanelControl2.Controls.Add(Me.TbxBANK_CODE)
        Me.PanelControl2.Controls.Add(Me.TbxAPPROVE_NAME)
        Me.PanelControl2.Controls.Add(Me.TbxSALE_MANAGER)
        Me.PanelControl2.Controls.Add(Me.TbxREMARK_ACC)
        Me.PanelControl2.Controls.Add(Me.TbxBANK_NAME)
        Me.PanelControl2.Controls.Add(Me.TbxBILL_DAY)
        Me.PanelControl2.Controls.Add(Me.TbxCREDIT_TERM)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 103)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(852, 353)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'RdoPAY_TYPE
        '
        Me.RdoPAY_TYPE.Location = New System.Drawing.Point(146, 291)
        Me.RdoPAY_TYPE.Name = "RdoPAY_TYPE"
        Me.RdoPAY_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoPAY_TYPE.Properties.Appearance.Options.UseFont = True
        Me.RdoPAY_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Transfer", "Transfer"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Cheque", "Cheque"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Plan", "Plan"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Cash", "Cash")})
        Me.RdoPAY_TYPE.Size = New System.Drawing.Size(442, 28)
        Me.RdoPAY_TYPE.TabIndex = 29
        '
        'CboBRANCH_OF
        '
        Me.CboBRANCH_OF.EnterMoveNextControl = True
        Me.CboBRANCH_OF.Location = New System.Drawing.Point(432, 209)
        Me.CboBRANCH_OF.Name = "CboBRANCH_OF"
        Me.CboBRANCH_OF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboBRANCH_OF.Properties.Appearance.Options.UseFont = True
        Me.CboBRANCH_OF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboBRANCH_OF.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboBRANCH_OF.Size = New System.Drawing.Size(100, 22)
        Me.CboBRANCH_OF.TabIndex = 19
        '
        'CboCONTI_SPOT
        '
        Me.CboCONTI_SPOT.EnterMoveNextControl = True
        Me.CboCONTI_SPOT.Location = New System.Drawing.Point(146, 209)
        Me.CboCONTI_SPOT.Name = "CboCONTI_SPOT"
        Me.CboCONTI_SPOT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCONTI_SPOT.Properties.Appearance.Options.UseFont = True
        Me.CboCONTI_SPOT.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCONTI_SPOT.Properties.Items.AddRange(New Object() {"C", "S"})
        Me.CboCONTI_SPOT.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCONTI_SPOT.Size = New System.Drawing.Size(100, 22)
        Me.CboCONTI_SPOT.TabIndex = 17
        '
        'TbxVALIDITY_DATE
        '
        Me.TbxVALIDITY_DATE.EnterMoveNextControl = True
        Me.TbxVALIDITY_DATE.Location = New System.Drawing.Point(724, 236)
        Me.TbxVALIDITY_DATE.Name = "TbxVALIDITY_DATE"
        Me.TbxVALIDITY_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxVALIDITY_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxVALIDITY_DATE.Size = New System.Drawing.Size(100, 20)
        Me.TbxVALIDITY_DATE.TabIndex = 25
        '
        'TbxAPPROVE_DATE
        '
        Me.TbxAPPROVE_DATE.EnterMoveNextControl = True
        Me.TbxAPPROVE_DATE.Location = New System.Drawing.Point(432, 237)
        Me.TbxAPPROVE_DATE.Name = "TbxAPPROVE_DATE"
        Me.TbxAPPROVE_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxAPPROVE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxAPPROVE_DATE.Size = New System.Drawing.Size(100, 20)
        Me.TbxAPPROVE_DATE.TabIndex = 23
        '
        'TbxPAY_DAY
        '
        Me.TbxPAY_DAY.EnterMoveNextControl = True
        Me.TbxPAY_DAY.Location = New System.Drawing.Point(146, 325)
        Me.TbxPAY_DAY.Name = "TbxPAY_DAY"
        Me.TbxPAY_DAY.Size = New System.Drawing.Size(100, 20)
        Me.TbxPAY_DAY.TabIndex = 31
        '
        'TbxAPPLIED_DATE
        '
        Me.TbxAPPLIED_DATE.EnterMoveNextControl = True
        Me.TbxAPPLIED_DATE.Location = New System.Drawing.Point(146, 237)
        Me.TbxAPPLIED_DATE.Name = "TbxAPPLIED_DATE"
        Me.TbxAPPLIED_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxAPPLIED_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxAPPLIED_DATE.Size = New System.Drawing.Size(100, 20)
        Me.TbxAPPLIED_DATE.TabIndex = 21
        '
        'ChkINV_AFTER_25
        '
        Me.ChkINV_AFTER_25.Location = New System.Drawing.Point(144, 182)
        Me.ChkINV_AFTER_25.Name = "ChkINV_AFTER_25"
        Me.ChkINV_AFTER_25.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkINV_AFTER_25.Properties.Appearance.Options.UseFont = True
        Me.ChkINV_AFTER_25.Properties.Caption = "INVOICE AFTER 25"
        Me.ChkINV_AFTER_25.Size = New System.Drawing.Size(147, 21)
        Me.ChkINV_AFTER_25.TabIndex = 15
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(299, 44)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Baht"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Days"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.Location = New System.Drawing.Point(252, 16)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl30.TabIndex = 2
        Me.LabelControl30.Text = "Days"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(592, 238)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl12.TabIndex = 24
        Me.LabelControl12.Text = "Validity Date :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(16, 44)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Credits Line :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(300, 213)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl14.TabIndex = 18
        Me.LabelControl14.Text = "Branch of :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(300, 239)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl11.TabIndex = 22
        Me.LabelControl11.Text = "Approve Date :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Location = New System.Drawing.Point(14, 327)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl16.TabIndex = 30
        Me.LabelControl16.Text = "วันที่จ่าย :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(14, 213)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl10.TabIndex = 16
        Me.LabelControl10.Text = "CONSINUE/SPOT :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(14, 239)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "Applied Date :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Location = New System.Drawing.Point(14, 297)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl15.TabIndex = 28
        Me.LabelControl15.Text = "วิธีจ่ายเงิน :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Location = New System.Drawing.Point(300, 329)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl17.TabIndex = 32
        Me.LabelControl17.Text = "Bank Code :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(14, 267)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl13.TabIndex = 26
        Me.LabelControl13.Text = "Approve Name :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(14, 158)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl8.TabIndex = 13
        Me.LabelControl8.Text = "Sale Manager :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(14, 130)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl7.TabIndex = 11
        Me.LabelControl7.Text = "Remark for A/C :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(14, 102)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl6.TabIndex = 9
        Me.LabelControl6.Text = "Bank Name :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(14, 72)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "Billing Day :"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl31.Location = New System.Drawing.Point(14, 16)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl31.TabIndex = 0
        Me.LabelControl31.Text = "Credits :"
        '
        'TbxCREDIT_LINE
        '
        Me.TbxCREDIT_LINE.EnterMoveNextControl = True
        Me.TbxCREDIT_LINE.Location = New System.Drawing.Point(146, 42)
        Me.TbxCREDIT_LINE.Name = "TbxCREDIT_LINE"
        Me.TbxCREDIT_LINE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCREDIT_LINE.Properties.Appearance.Options.UseFont = True
        Me.TbxCREDIT_LINE.Properties.DisplayFormat.FormatString = "n"
        Me.TbxCREDIT_LINE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCREDIT_LINE.Properties.Mask.EditMask = "n"
        Me.TbxCREDIT_LINE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCREDIT_LINE.Size = New System.Drawing.Size(138, 22)
        Me.TbxCREDIT_LINE.TabIndex = 4
        '
        'TbxBANK_CODE
        '
        Me.TbxBANK_CODE.EnterMoveNextControl = True
        Me.TbxBANK_CODE.Location = New System.Drawing.Point(432, 325)
        Me.TbxBANK_CODE.Name = "TbxBANK_CODE"
        Me.TbxBANK_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBANK_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxBANK_CODE.Size = New System.Drawing.Size(156, 22)
        Me.TbxBANK_CODE.TabIndex = 33
        '
        'TbxAPPROVE_NAME
        '
        Me.TbxAPPROVE_NAME.EnterMoveNextControl = True
        Me.TbxAPPROVE_NAME.Location = New System.Drawing.Point(146, 263)
        Me.TbxAPPROVE_NAME.Name = "TbxAPPROVE_NAME"
        Me.TbxAPPROVE_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxAPPROVE_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxAPPROVE_NAME.Size = New System.Drawing.Size(442, 22)
        Me.TbxAPPROVE_NAME.TabIndex = 27
        '
        'TbxSALE_MANAGER
        '
        Me.TbxSALE_MANAGER.EnterMoveNextControl = True
        Me.TbxSALE_MANAGER.Location = New System.Drawing.Point(146, 154)
        Me.TbxSALE_MANAGER.Name = "TbxSALE_MANAGER"
        Me.TbxSALE_MANAGER.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSALE_MANAGER.Properties.Appearance.Options.UseFont = True
        Me.TbxSALE_MANAGER.Size = New System.Drawing.Size(442, 22)
        Me.TbxSALE_MANAGER.TabIndex = 14
        '
        'TbxREMARK_ACC
        '
        Me.TbxREMARK_ACC.EnterMoveNextControl = True
        Me.TbxREMARK_ACC.Location = New System.Drawing.Point(146, 126)
        Me.TbxREMARK_ACC.Name = "TbxREMARK_ACC"
        Me.TbxREMARK_ACC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxREMARK_ACC.Properties.Appearance.Options.UseFont = True
        Me.TbxREMARK_ACC.Size = New System.Drawing.Size(442, 22)
        Me.TbxREMARK_ACC.TabIndex = 12
        '
        'TbxBANK_NAME
        '
        Me.TbxBANK_NAME.EnterMoveNextControl = True
        Me.TbxBANK_NAME.Location = New System.Drawing.Point(146, 98)
        Me.TbxBANK_NAME.Name = "TbxBANK_NAME"
        Me.TbxBANK_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBANK_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxBANK_NAME.Size = New System.Drawing.Size(442, 22)
        Me.TbxBANK_NAME.TabIndex = 10
        '
        'TbxBILL_DAY
        '
        Me.TbxBILL_DAY.EnterMoveNextControl = True
        Me.TbxBILL_DAY.Location = New System.Drawing.Point(146, 70)
        Me.TbxBILL_DAY.Name = "TbxBILL_DAY"
        Me.TbxBILL_DAY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBILL_DAY.Properties.Appearance.Options.UseFont = True
        Me.TbxBILL_DAY.Size = New System.Drawing.Size(100, 22)
        Me.TbxBILL_DAY.TabIndex = 7
        '
        'TbxCREDIT_TERM
        '
        Me.TbxCREDIT_TERM.EnterMoveNextControl = True
        Me.TbxCREDIT_TERM.Location = New System.Drawing.Point(146, 14)
        Me.TbxCREDIT_TERM.Name = "TbxCREDIT_TERM"
        Me.TbxCREDIT_TERM.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCREDIT_TERM.Properties.Appearance.Options.UseFont = True
        Me.TbxCREDIT_TERM.Properties.Mask.EditMask = "d"
        Me.TbxCREDIT_TERM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCREDIT_TERM.Properties.ReadOnly = True
        Me.TbxCREDIT_TERM.Size = New System.Drawing.Size(100, 22)
        Me.TbxCREDIT_TERM.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.TbxCUST_NAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LueCUST_CODE)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(852, 41)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxCUST_NAME
        '
        Me.TbxCUST_NAME.EnterMoveNextControl = True
        Me.TbxCUST_NAME.Location = New System.Drawing.Point(252, 9)
        Me.TbxCUST_NAME.Name = "TbxCUST_NAME"
        Me.TbxCUST_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_NAME.Properties.ReadOnly = True
        Me.TbxCUST_NAME.Size = New System.Drawing.Size(336, 22)
        Me.TbxCUST_NAME.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(69, 13)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Customer :"
        '
        'LueCUST_CODE
        '
        Me.LueCUST_CODE.EnterMoveNextControl = True
        Me.LueCUST_CODE.Location = New System.Drawing.Point(146, 9)
        Me.LueCUST_CODE.Name = "LueCUST_CODE"
        Me.LueCUST_CODE.Properties.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.LueCUST_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueCUST_CODE.Properties.Appearance.Options.UseBackColor = True
        Me.LueCUST_CODE.Properties.Appearance.Options.UseFont = True
        Me.LueCUST_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueCUST_CODE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_CODE", "Customer", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_NAME", "Cust Name", 50)})
        Me.LueCUST_CODE.Properties.NullText = ""
        Me.LueCUST_CODE.Size = New System.Drawing.Size(100, 22)
        Me.LueCUST_CODE.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.TbxUpdateTimeFAC)
        Me.GroupControl1.Controls.Add(Me.TbxUserIDFAC)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 510)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(650, 40)
        Me.GroupControl1.TabIndex = 19
        Me.GroupControl1.Text = "GroupControl1"
        '
        'TbxUpdateTimeFAC
        '
        Me.TbxUpdateTimeFAC.Enabled = False
        Me.TbxUpdateTimeFAC.EnterMoveNextControl = True
        Me.TbxUpdateTimeFAC.Location = New System.Drawing.Point(405, 10)
        Me.TbxUpdateTimeFAC.Name = "TbxUpdateTimeFAC"
        Me.TbxUpdateTimeFAC.Properties.ReadOnly = True
        Me.TbxUpdateTimeFAC.Size = New System.Drawing.Size(181, 20)
        Me.TbxUpdateTimeFAC.TabIndex = 3
        '
        'TbxUserIDFAC
        '
        Me.TbxUserIDFAC.Enabled = False
        Me.TbxUserIDFAC.EnterMoveNextControl = True
        Me.TbxUserIDFAC.Location = New System.Drawing.Point(130, 10)
        Me.TbxUserIDFAC.Name = "TbxUserIDFAC"
        Me.TbxUserIDFAC.Properties.ReadOnly = True
        Me.TbxUserIDFAC.Size = New System.Drawing.Size(116, 20)
        Me.TbxUserIDFAC.TabIndex = 1
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(252, 12)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(147, 16)
        Me.LabelControl18.TabIndex = 2
        Me.LabelControl18.Text = "Factory Update Date : "
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(14, 12)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(113, 16)
        Me.LabelControl19.TabIndex = 0
        Me.LabelControl19.Text = "Factory User ID : "
        '
        'RF016
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(876, 561)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "RF016"
        Me.Text = "RF016"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.RdoPAY_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboBRANCH_OF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboCONTI_SPOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVALIDITY_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPPROVE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_DAY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPPLIED_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkINV_AFTER_25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCREDIT_LINE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPPROVE_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSALE_MANAGER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREMARK_ACC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBANK_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBILL_DAY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCREDIT_TERM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TbxUpdateTimeFAC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserIDFAC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxCUST_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LueCUST_CODE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCREDIT_LINE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCREDIT_TERM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkINV_AFTER_25 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxSALE_MANAGER As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxREMARK_ACC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBANK_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBILL_DAY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CboBRANCH_OF As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CboCONTI_SPOT As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxVALIDITY_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAPPROVE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAPPLIED_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxAPPROVE_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RdoPAY_TYPE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents TbxPAY_DAY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBANK_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxUpdateTimeFAC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUserIDFAC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
End Class
