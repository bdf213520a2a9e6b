<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PFP006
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PFP006))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ChkTRAN_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkSERVICE_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkINV_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkCONSIGN_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkDO_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.TbxOUT_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxDUE_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxDO_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCREDIT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxORDER_NO = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCUST_NAME = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSEND_REM = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxREMARK = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxSALEMAN = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxADDRESS2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxADDRESS1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCUST_CODE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCONTRACT_NO = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxDO_TYPE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit()
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl()
        Me.TbxVAT_NO = New JALTETRA.textboxSearchPFRF()
        Me.TbxDO_NO = New JALTETRA.textboxSearchPFRF()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkTRAN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkINV_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDO_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOUT_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDO_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxORDER_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSEND_REM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREMARK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSALEMAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxADDRESS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxADDRESS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDO_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.ChkTRAN_FLAG)
        Me.PanelControl2.Controls.Add(Me.ChkSERVICE_FLAG)
        Me.PanelControl2.Controls.Add(Me.ChkINV_FLAG)
        Me.PanelControl2.Controls.Add(Me.ChkCONSIGN_FLAG)
        Me.PanelControl2.Controls.Add(Me.ChkDO_FLAG)
        Me.PanelControl2.Controls.Add(Me.TbxOUT_DATE)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.TbxDUE_DATE)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.TbxDO_DATE)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.TbxCREDIT)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.TbxORDER_NO)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.TbxCUST_NAME)
        Me.PanelControl2.Controls.Add(Me.TbxSEND_REM)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.TbxREMARK)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.TbxSALEMAN)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Controls.Add(Me.TbxADDRESS2)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.TbxADDRESS1)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.TbxCUST_CODE)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Controls.Add(Me.TbxCONTRACT_NO)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.TbxDO_TYPE)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 103)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(851, 372)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'ChkTRAN_FLAG
        '
        Me.ChkTRAN_FLAG.Location = New System.Drawing.Point(322, 118)
        Me.ChkTRAN_FLAG.Name = "ChkTRAN_FLAG"
        Me.ChkTRAN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTRAN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkTRAN_FLAG.Properties.Caption = "Tran Flag"
        Me.ChkTRAN_FLAG.Properties.ReadOnly = True
        Me.ChkTRAN_FLAG.Size = New System.Drawing.Size(124, 21)
        Me.ChkTRAN_FLAG.TabIndex = 18
        '
        'ChkSERVICE_FLAG
        '
        Me.ChkSERVICE_FLAG.Location = New System.Drawing.Point(322, 35)
        Me.ChkSERVICE_FLAG.Name = "ChkSERVICE_FLAG"
        Me.ChkSERVICE_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSERVICE_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSERVICE_FLAG.Properties.Caption = "Service Flag"
        Me.ChkSERVICE_FLAG.Properties.ReadOnly = True
        Me.ChkSERVICE_FLAG.Size = New System.Drawing.Size(124, 21)
        Me.ChkSERVICE_FLAG.TabIndex = 3
        '
        'ChkINV_FLAG
        '
        Me.ChkINV_FLAG.Location = New System.Drawing.Point(322, 8)
        Me.ChkINV_FLAG.Name = "ChkINV_FLAG"
        Me.ChkINV_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkINV_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkINV_FLAG.Properties.Caption = "Invoice Flag"
        Me.ChkINV_FLAG.Properties.ReadOnly = True
        Me.ChkINV_FLAG.Size = New System.Drawing.Size(124, 21)
        Me.ChkINV_FLAG.TabIndex = 1
        '
        'ChkCONSIGN_FLAG
        '
        Me.ChkCONSIGN_FLAG.Location = New System.Drawing.Point(120, 35)
        Me.ChkCONSIGN_FLAG.Name = "ChkCONSIGN_FLAG"
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCONSIGN_FLAG.Properties.Caption = "Consign Flag"
        Me.ChkCONSIGN_FLAG.Properties.ReadOnly = True
        Me.ChkCONSIGN_FLAG.Size = New System.Drawing.Size(124, 21)
        Me.ChkCONSIGN_FLAG.TabIndex = 2
        '
        'ChkDO_FLAG
        '
        Me.ChkDO_FLAG.Location = New System.Drawing.Point(120, 8)
        Me.ChkDO_FLAG.Name = "ChkDO_FLAG"
        Me.ChkDO_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDO_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkDO_FLAG.Properties.Caption = "D/O Flag"
        Me.ChkDO_FLAG.Properties.ReadOnly = True
        Me.ChkDO_FLAG.Size = New System.Drawing.Size(124, 21)
        Me.ChkDO_FLAG.TabIndex = 0
        '
        'TbxOUT_DATE
        '
        Me.TbxOUT_DATE.EnterMoveNextControl = True
        Me.TbxOUT_DATE.Location = New System.Drawing.Point(662, 62)
        Me.TbxOUT_DATE.Name = "TbxOUT_DATE"
        Me.TbxOUT_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOUT_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxOUT_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOUT_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOUT_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOUT_DATE.Properties.ReadOnly = True
        Me.TbxOUT_DATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxOUT_DATE.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(555, 65)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Out Date :"
        '
        'TbxDUE_DATE
        '
        Me.TbxDUE_DATE.EnterMoveNextControl = True
        Me.TbxDUE_DATE.Location = New System.Drawing.Point(122, 118)
        Me.TbxDUE_DATE.Name = "TbxDUE_DATE"
        Me.TbxDUE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDUE_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDUE_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDUE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDUE_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDUE_DATE.Properties.ReadOnly = True
        Me.TbxDUE_DATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxDUE_DATE.TabIndex = 17
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(15, 121)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Due Date :"
        '
        'TbxDO_DATE
        '
        Me.TbxDO_DATE.EnterMoveNextControl = True
        Me.TbxDO_DATE.Location = New System.Drawing.Point(405, 62)
        Me.TbxDO_DATE.Name = "TbxDO_DATE"
        Me.TbxDO_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDO_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDO_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDO_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDO_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDO_DATE.Properties.ReadOnly = True
        Me.TbxDO_DATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxDO_DATE.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(298, 65)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "D/O Date :"
        '
        'TbxCREDIT
        '
        Me.TbxCREDIT.EnterMoveNextControl = True
        Me.TbxCREDIT.Location = New System.Drawing.Point(662, 90)
        Me.TbxCREDIT.Name = "TbxCREDIT"
        Me.TbxCREDIT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCREDIT.Properties.Appearance.Options.UseFont = True
        Me.TbxCREDIT.Properties.ReadOnly = True
        Me.TbxCREDIT.Size = New System.Drawing.Size(138, 22)
        Me.TbxCREDIT.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(555, 93)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Credit :"
        '
        'TbxORDER_NO
        '
        Me.TbxORDER_NO.EnterMoveNextControl = True
        Me.TbxORDER_NO.Location = New System.Drawing.Point(405, 90)
        Me.TbxORDER_NO.Name = "TbxORDER_NO"
        Me.TbxORDER_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxORDER_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxORDER_NO.Properties.ReadOnly = True
        Me.TbxORDER_NO.Size = New System.Drawing.Size(138, 22)
        Me.TbxORDER_NO.TabIndex = 13
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(298, 93)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Order No. :"
        '
        'TbxCUST_NAME
        '
        Me.TbxCUST_NAME.EnterMoveNextControl = True
        Me.TbxCUST_NAME.Location = New System.Drawing.Point(194, 146)
        Me.TbxCUST_NAME.Name = "TbxCUST_NAME"
        Me.TbxCUST_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_NAME.Properties.ReadOnly = True
        Me.TbxCUST_NAME.Size = New System.Drawing.Size(349, 22)
        Me.TbxCUST_NAME.TabIndex = 21
        '
        'TbxSEND_REM
        '
        Me.TbxSEND_REM.EnterMoveNextControl = True
        Me.TbxSEND_REM.Location = New System.Drawing.Point(122, 286)
        Me.TbxSEND_REM.Name = "TbxSEND_REM"
        Me.TbxSEND_REM.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSEND_REM.Properties.Appearance.Options.UseFont = True
        Me.TbxSEND_REM.Properties.ReadOnly = True
        Me.TbxSEND_REM.Size = New System.Drawing.Size(421, 22)
        Me.TbxSEND_REM.TabIndex = 31
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Location = New System.Drawing.Point(5, 289)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl15.TabIndex = 30
        Me.LabelControl15.Text = "Send Remark :"
        '
        'TbxREMARK
        '
        Me.TbxREMARK.EnterMoveNextControl = True
        Me.TbxREMARK.Location = New System.Drawing.Point(122, 258)
        Me.TbxREMARK.Name = "TbxREMARK"
        Me.TbxREMARK.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxREMARK.Properties.Appearance.Options.UseFont = True
        Me.TbxREMARK.Properties.ReadOnly = True
        Me.TbxREMARK.Size = New System.Drawing.Size(421, 22)
        Me.TbxREMARK.TabIndex = 29
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(5, 261)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl14.TabIndex = 28
        Me.LabelControl14.Text = "Remark :"
        '
        'TbxSALEMAN
        '
        Me.TbxSALEMAN.EnterMoveNextControl = True
        Me.TbxSALEMAN.Location = New System.Drawing.Point(122, 230)
        Me.TbxSALEMAN.Name = "TbxSALEMAN"
        Me.TbxSALEMAN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSALEMAN.Properties.Appearance.Options.UseFont = True
        Me.TbxSALEMAN.Properties.ReadOnly = True
        Me.TbxSALEMAN.Size = New System.Drawing.Size(421, 22)
        Me.TbxSALEMAN.TabIndex = 27
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(5, 233)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl13.TabIndex = 26
        Me.LabelControl13.Text = "Saleman :"
        '
        'TbxADDRESS2
        '
        Me.TbxADDRESS2.EnterMoveNextControl = True
        Me.TbxADDRESS2.Location = New System.Drawing.Point(122, 202)
        Me.TbxADDRESS2.Name = "TbxADDRESS2"
        Me.TbxADDRESS2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxADDRESS2.Properties.Appearance.Options.UseFont = True
        Me.TbxADDRESS2.Properties.ReadOnly = True
        Me.TbxADDRESS2.Size = New System.Drawing.Size(421, 22)
        Me.TbxADDRESS2.TabIndex = 25
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(5, 205)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl12.TabIndex = 24
        Me.LabelControl12.Text = "Address2 :"
        '
        'TbxADDRESS1
        '
        Me.TbxADDRESS1.EnterMoveNextControl = True
        Me.TbxADDRESS1.Location = New System.Drawing.Point(122, 174)
        Me.TbxADDRESS1.Name = "TbxADDRESS1"
        Me.TbxADDRESS1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxADDRESS1.Properties.Appearance.Options.UseFont = True
        Me.TbxADDRESS1.Properties.ReadOnly = True
        Me.TbxADDRESS1.Size = New System.Drawing.Size(421, 22)
        Me.TbxADDRESS1.TabIndex = 23
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(5, 177)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl11.TabIndex = 22
        Me.LabelControl11.Text = "Address1 :"
        '
        'TbxCUST_CODE
        '
        Me.TbxCUST_CODE.EnterMoveNextControl = True
        Me.TbxCUST_CODE.Location = New System.Drawing.Point(122, 146)
        Me.TbxCUST_CODE.Name = "TbxCUST_CODE"
        Me.TbxCUST_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_CODE.Properties.ReadOnly = True
        Me.TbxCUST_CODE.Size = New System.Drawing.Size(66, 22)
        Me.TbxCUST_CODE.TabIndex = 20
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(5, 149)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "Customer :"
        '
        'TbxCONTRACT_NO
        '
        Me.TbxCONTRACT_NO.EnterMoveNextControl = True
        Me.TbxCONTRACT_NO.Location = New System.Drawing.Point(122, 90)
        Me.TbxCONTRACT_NO.Name = "TbxCONTRACT_NO"
        Me.TbxCONTRACT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCONTRACT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxCONTRACT_NO.Properties.ReadOnly = True
        Me.TbxCONTRACT_NO.Size = New System.Drawing.Size(138, 22)
        Me.TbxCONTRACT_NO.TabIndex = 11
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(5, 93)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "Contract No. :"
        '
        'TbxDO_TYPE
        '
        Me.TbxDO_TYPE.EnterMoveNextControl = True
        Me.TbxDO_TYPE.Location = New System.Drawing.Point(122, 62)
        Me.TbxDO_TYPE.Name = "TbxDO_TYPE"
        Me.TbxDO_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDO_TYPE.Properties.Appearance.Options.UseFont = True
        Me.TbxDO_TYPE.Properties.ReadOnly = True
        Me.TbxDO_TYPE.Size = New System.Drawing.Size(138, 22)
        Me.TbxDO_TYPE.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(5, 65)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "D/O Type :"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.TbxVAT_NO)
        Me.PanelControl1.Controls.Add(Me.TbxDO_NO)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(851, 41)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(340, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "VAT No. :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(57, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "D/O No. :"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(768, 482)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "CLEAR"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.TbxUpdateTime)
        Me.GroupControl3.Controls.Add(Me.TbxUserID)
        Me.GroupControl3.Controls.Add(Me.LabelControl76)
        Me.GroupControl3.Controls.Add(Me.LabelControl77)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 481)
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
        Me.LabelControl77.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Location = New System.Drawing.Point(16, 12)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl77.TabIndex = 0
        Me.LabelControl77.Text = "User ID : "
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
        Me.PanelControl3.Size = New System.Drawing.Size(875, 50)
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
        Me.LblHeaderName.Size = New System.Drawing.Size(430, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "PFP006  D/O HEADER MASTER FILE"
        '
        'TbxVAT_NO
        '
        Me.TbxVAT_NO.Location = New System.Drawing.Point(405, 10)
        Me.TbxVAT_NO.Name = "TbxVAT_NO"
        Me.TbxVAT_NO.Size = New System.Drawing.Size(162, 22)
        Me.TbxVAT_NO.TabIndex = 3
        '
        'TbxDO_NO
        '
        Me.TbxDO_NO.Location = New System.Drawing.Point(122, 10)
        Me.TbxDO_NO.Name = "TbxDO_NO"
        Me.TbxDO_NO.Size = New System.Drawing.Size(164, 22)
        Me.TbxDO_NO.TabIndex = 1
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(807, 93)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl16.TabIndex = 32
        Me.LabelControl16.Text = "Days"
        '
        'PFP006
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(875, 533)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "PFP006"
        Me.Text = "PFP006"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ChkTRAN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkINV_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDO_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOUT_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDO_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxORDER_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSEND_REM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREMARK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSALEMAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxADDRESS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxADDRESS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDO_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDO_NO As textboxSearchPFRF
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_NO As textboxSearchPFRF
    Friend WithEvents TbxOUT_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDO_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDO_TYPE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDUE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCREDIT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxORDER_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCUST_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxREMARK As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxSALEMAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxADDRESS2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxADDRESS1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCUST_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCONTRACT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkTRAN_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkSERVICE_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkINV_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkCONSIGN_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkDO_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxSEND_REM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
End Class
