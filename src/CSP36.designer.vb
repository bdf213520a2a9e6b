<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP36
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP36))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LueBRANCH_CODE = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LueCUST_CODE = New DevExpress.XtraEditors.LookUpEdit
        Me.TbxCUST_NAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxRCV_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxRCV_NO = New JALTETRA.textboxSearchPFRF
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.TbxMISC_EXP = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBank_cheque = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.CboBANK_CODE = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCHEQUE_NO = New DevExpress.XtraEditors.TextEdit
        Me.RdoPAYMENT_TYPE = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCHEQUE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LueBILL_NO = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBANK_CHARGE = New DevExpress.XtraEditors.TextEdit
        Me.TbxBILL_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxADJUST_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxRCV_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.TbxWITHHOLDING_TAX = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDesc1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.LueBRANCH_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRCV_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxMISC_EXP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBank_cheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCHEQUE_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoPAYMENT_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCHEQUE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueBILL_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBANK_CHARGE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBILL_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxADJUST_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRCV_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxWITHHOLDING_TAX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDesc1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.PanelControl3.Size = New System.Drawing.Size(845, 50)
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
        Me.LblHeaderName.Size = New System.Drawing.Size(348, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSP36 โปรแกรมกรอกรับชำระหนี้"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.TbxDesc1)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Controls.Add(Me.LueBRANCH_CODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LueCUST_CODE)
        Me.PanelControl1.Controls.Add(Me.TbxCUST_NAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.TbxRCV_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxRCV_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(821, 95)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LueBRANCH_CODE
        '
        Me.LueBRANCH_CODE.EditValue = ""
        Me.LueBRANCH_CODE.EnterMoveNextControl = True
        Me.LueBRANCH_CODE.Location = New System.Drawing.Point(682, 8)
        Me.LueBRANCH_CODE.Name = "LueBRANCH_CODE"
        Me.LueBRANCH_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueBRANCH_CODE.Properties.Appearance.Options.UseFont = True
        Me.LueBRANCH_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueBRANCH_CODE.Properties.NullText = ""
        Me.LueBRANCH_CODE.Size = New System.Drawing.Size(123, 22)
        Me.LueBRANCH_CODE.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(618, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "สาขา :"
        '
        'LueCUST_CODE
        '
        Me.LueCUST_CODE.EditValue = ""
        Me.LueCUST_CODE.EnterMoveNextControl = True
        Me.LueCUST_CODE.Location = New System.Drawing.Point(148, 36)
        Me.LueCUST_CODE.Name = "LueCUST_CODE"
        Me.LueCUST_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueCUST_CODE.Properties.Appearance.Options.UseFont = True
        Me.LueCUST_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueCUST_CODE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_CODE", "Customer", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_NAME", "Cust Name", 50)})
        Me.LueCUST_CODE.Properties.NullText = ""
        Me.LueCUST_CODE.Size = New System.Drawing.Size(71, 22)
        Me.LueCUST_CODE.TabIndex = 7
        '
        'TbxCUST_NAME
        '
        Me.TbxCUST_NAME.EnterMoveNextControl = True
        Me.TbxCUST_NAME.Location = New System.Drawing.Point(225, 36)
        Me.TbxCUST_NAME.Name = "TbxCUST_NAME"
        Me.TbxCUST_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_NAME.Properties.ReadOnly = True
        Me.TbxCUST_NAME.Size = New System.Drawing.Size(379, 22)
        Me.TbxCUST_NAME.TabIndex = 8
        Me.TbxCUST_NAME.TabStop = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(41, 39)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl10.TabIndex = 6
        Me.LabelControl10.Text = "ลูกค้า :"
        '
        'TbxRCV_DATE
        '
        Me.TbxRCV_DATE.EnterMoveNextControl = True
        Me.TbxRCV_DATE.Location = New System.Drawing.Point(466, 8)
        Me.TbxRCV_DATE.Name = "TbxRCV_DATE"
        Me.TbxRCV_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRCV_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxRCV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxRCV_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRCV_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxRCV_DATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxRCV_DATE.TabIndex = 3
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(359, 11)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "วันที่รับชำระเงิน :"
        '
        'TbxRCV_NO
        '
        Me.TbxRCV_NO.Location = New System.Drawing.Point(148, 8)
        Me.TbxRCV_NO.Name = "TbxRCV_NO"
        Me.TbxRCV_NO.Size = New System.Drawing.Size(181, 22)
        Me.TbxRCV_NO.TabIndex = 1
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(16, 12)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "เลขที่ใบเสร็จ :"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.TbxMISC_EXP)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.TbxBank_cheque)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.CboBANK_CODE)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.TbxCHEQUE_NO)
        Me.GroupControl1.Controls.Add(Me.RdoPAYMENT_TYPE)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.TbxCHEQUE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LueBILL_NO)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.TbxBANK_CHARGE)
        Me.GroupControl1.Controls.Add(Me.TbxBILL_AMT)
        Me.GroupControl1.Controls.Add(Me.TbxADJUST_AMT)
        Me.GroupControl1.Controls.Add(Me.TbxRCV_AMT)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 164)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(821, 236)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Payment Detail"
        '
        'TbxMISC_EXP
        '
        Me.TbxMISC_EXP.EnterMoveNextControl = True
        Me.TbxMISC_EXP.Location = New System.Drawing.Point(539, 201)
        Me.TbxMISC_EXP.Name = "TbxMISC_EXP"
        Me.TbxMISC_EXP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMISC_EXP.Properties.Appearance.Options.UseFont = True
        Me.TbxMISC_EXP.Properties.DisplayFormat.FormatString = "n"
        Me.TbxMISC_EXP.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMISC_EXP.Properties.Mask.EditMask = "n"
        Me.TbxMISC_EXP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMISC_EXP.Size = New System.Drawing.Size(138, 22)
        Me.TbxMISC_EXP.TabIndex = 25
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Location = New System.Drawing.Point(389, 202)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(144, 16)
        Me.LabelControl21.TabIndex = 24
        Me.LabelControl21.Text = "MISCELLANEOUS EXP :"
        '
        'TbxBank_cheque
        '
        Me.TbxBank_cheque.EnterMoveNextControl = True
        Me.TbxBank_cheque.Location = New System.Drawing.Point(148, 201)
        Me.TbxBank_cheque.Name = "TbxBank_cheque"
        Me.TbxBank_cheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBank_cheque.Properties.Appearance.Options.UseFont = True
        Me.TbxBank_cheque.Size = New System.Drawing.Size(199, 22)
        Me.TbxBank_cheque.TabIndex = 23
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Location = New System.Drawing.Point(16, 202)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl20.TabIndex = 22
        Me.LabelControl20.Text = "ธนาคารที่ระบุในเช็ค :"
        '
        'CboBANK_CODE
        '
        Me.CboBANK_CODE.Location = New System.Drawing.Point(148, 173)
        Me.CboBANK_CODE.Name = "CboBANK_CODE"
        Me.CboBANK_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboBANK_CODE.Properties.Appearance.Options.UseFont = True
        Me.CboBANK_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboBANK_CODE.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboBANK_CODE.Size = New System.Drawing.Size(199, 22)
        Me.CboBANK_CODE.TabIndex = 18
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Location = New System.Drawing.Point(16, 176)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl15.TabIndex = 17
        Me.LabelControl15.Text = "ธนาคารที่เข้าเช็ค :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(16, 148)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl13.TabIndex = 13
        Me.LabelControl13.Text = "หมายเลขเช็ค :"
        '
        'TbxCHEQUE_NO
        '
        Me.TbxCHEQUE_NO.EnterMoveNextControl = True
        Me.TbxCHEQUE_NO.Location = New System.Drawing.Point(148, 145)
        Me.TbxCHEQUE_NO.Name = "TbxCHEQUE_NO"
        Me.TbxCHEQUE_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCHEQUE_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxCHEQUE_NO.Size = New System.Drawing.Size(147, 22)
        Me.TbxCHEQUE_NO.TabIndex = 14
        '
        'RdoPAYMENT_TYPE
        '
        Me.RdoPAYMENT_TYPE.EditValue = "1"
        Me.RdoPAYMENT_TYPE.Location = New System.Drawing.Point(148, 91)
        Me.RdoPAYMENT_TYPE.Name = "RdoPAYMENT_TYPE"
        Me.RdoPAYMENT_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoPAYMENT_TYPE.Properties.Appearance.Options.UseFont = True
        Me.RdoPAYMENT_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "CASH"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "TRANSFER"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "CHEQUE"), New DevExpress.XtraEditors.Controls.RadioGroupItem("4", "POST DATE CHEQUE"), New DevExpress.XtraEditors.Controls.RadioGroupItem("5", "OTHER")})
        Me.RdoPAYMENT_TYPE.Size = New System.Drawing.Size(529, 48)
        Me.RdoPAYMENT_TYPE.TabIndex = 12
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(683, 177)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl17.TabIndex = 21
        Me.LabelControl17.Text = "บาท"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(683, 66)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "บาท"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(683, 36)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl7.TabIndex = 5
        Me.LabelControl7.Text = "บาท"
        '
        'TbxCHEQUE_DATE
        '
        Me.TbxCHEQUE_DATE.EnterMoveNextControl = True
        Me.TbxCHEQUE_DATE.Location = New System.Drawing.Point(539, 145)
        Me.TbxCHEQUE_DATE.Name = "TbxCHEQUE_DATE"
        Me.TbxCHEQUE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCHEQUE_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxCHEQUE_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCHEQUE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCHEQUE_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCHEQUE_DATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxCHEQUE_DATE.TabIndex = 16
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(432, 148)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl14.TabIndex = 15
        Me.LabelControl14.Text = "วันที่ออกเช็ค :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(292, 36)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "บาท"
        '
        'LueBILL_NO
        '
        Me.LueBILL_NO.EditValue = ""
        Me.LueBILL_NO.EnterMoveNextControl = True
        Me.LueBILL_NO.Location = New System.Drawing.Point(148, 63)
        Me.LueBILL_NO.Name = "LueBILL_NO"
        Me.LueBILL_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueBILL_NO.Properties.Appearance.Options.UseFont = True
        Me.LueBILL_NO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueBILL_NO.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BILL_NO", "Bill No.", 40), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AMOUNT", "Amount", 30)})
        Me.LueBILL_NO.Properties.NullText = ""
        Me.LueBILL_NO.Size = New System.Drawing.Size(138, 22)
        Me.LueBILL_NO.TabIndex = 7
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Location = New System.Drawing.Point(409, 175)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl16.TabIndex = 19
        Me.LabelControl16.Text = "ค่าธรรมเนียม :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(409, 64)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl9.TabIndex = 8
        Me.LabelControl9.Text = "เป็นจำนวนเงิน :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(409, 36)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "ปรับปรุงยอด :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(18, 36)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "จำนวนเงินที่ชำระ :"
        '
        'TbxBANK_CHARGE
        '
        Me.TbxBANK_CHARGE.EnterMoveNextControl = True
        Me.TbxBANK_CHARGE.Location = New System.Drawing.Point(539, 173)
        Me.TbxBANK_CHARGE.Name = "TbxBANK_CHARGE"
        Me.TbxBANK_CHARGE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBANK_CHARGE.Properties.Appearance.Options.UseFont = True
        Me.TbxBANK_CHARGE.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBANK_CHARGE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBANK_CHARGE.Properties.Mask.EditMask = "n"
        Me.TbxBANK_CHARGE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBANK_CHARGE.Size = New System.Drawing.Size(138, 22)
        Me.TbxBANK_CHARGE.TabIndex = 20
        '
        'TbxBILL_AMT
        '
        Me.TbxBILL_AMT.EnterMoveNextControl = True
        Me.TbxBILL_AMT.Location = New System.Drawing.Point(539, 62)
        Me.TbxBILL_AMT.Name = "TbxBILL_AMT"
        Me.TbxBILL_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBILL_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxBILL_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBILL_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBILL_AMT.Properties.Mask.EditMask = "n"
        Me.TbxBILL_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBILL_AMT.Properties.ReadOnly = True
        Me.TbxBILL_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxBILL_AMT.TabIndex = 9
        '
        'TbxADJUST_AMT
        '
        Me.TbxADJUST_AMT.EnterMoveNextControl = True
        Me.TbxADJUST_AMT.Location = New System.Drawing.Point(539, 34)
        Me.TbxADJUST_AMT.Name = "TbxADJUST_AMT"
        Me.TbxADJUST_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxADJUST_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxADJUST_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxADJUST_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxADJUST_AMT.Properties.Mask.EditMask = "n"
        Me.TbxADJUST_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxADJUST_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxADJUST_AMT.TabIndex = 4
        '
        'TbxRCV_AMT
        '
        Me.TbxRCV_AMT.EnterMoveNextControl = True
        Me.TbxRCV_AMT.Location = New System.Drawing.Point(148, 34)
        Me.TbxRCV_AMT.Name = "TbxRCV_AMT"
        Me.TbxRCV_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRCV_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxRCV_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxRCV_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxRCV_AMT.Properties.Mask.EditMask = "n"
        Me.TbxRCV_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRCV_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxRCV_AMT.TabIndex = 1
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(16, 106)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl12.TabIndex = 11
        Me.LabelControl12.Text = "ชำระโดย :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(16, 66)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "เลขที่ใบวางบิล :"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Image = CType(resources.GetObject("BtnCancel.Image"), System.Drawing.Image)
        Me.BtnCancel.Location = New System.Drawing.Point(637, 486)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(95, 39)
        Me.BtnCancel.TabIndex = 5
        Me.BtnCancel.Text = "CANCEL"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(738, 486)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 6
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.Location = New System.Drawing.Point(536, 486)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(95, 39)
        Me.BtnSave.TabIndex = 4
        Me.BtnSave.Text = "SAVE"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.TbxWITHHOLDING_TAX)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 414)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(821, 66)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Withholding Tax"
        '
        'TbxWITHHOLDING_TAX
        '
        Me.TbxWITHHOLDING_TAX.EnterMoveNextControl = True
        Me.TbxWITHHOLDING_TAX.Location = New System.Drawing.Point(148, 29)
        Me.TbxWITHHOLDING_TAX.Name = "TbxWITHHOLDING_TAX"
        Me.TbxWITHHOLDING_TAX.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxWITHHOLDING_TAX.Properties.Appearance.Options.UseFont = True
        Me.TbxWITHHOLDING_TAX.Properties.DisplayFormat.FormatString = "n"
        Me.TbxWITHHOLDING_TAX.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxWITHHOLDING_TAX.Properties.Mask.EditMask = "n"
        Me.TbxWITHHOLDING_TAX.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxWITHHOLDING_TAX.Size = New System.Drawing.Size(138, 22)
        Me.TbxWITHHOLDING_TAX.TabIndex = 1
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Location = New System.Drawing.Point(18, 31)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl18.TabIndex = 0
        Me.LabelControl18.Text = "ภาษีหัก ณ ที่จ่าย :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(292, 33)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl19.TabIndex = 2
        Me.LabelControl19.Text = "บาท"
        '
        'TbxDesc1
        '
        Me.TbxDesc1.EnterMoveNextControl = True
        Me.TbxDesc1.Location = New System.Drawing.Point(148, 64)
        Me.TbxDesc1.Name = "TbxDesc1"
        Me.TbxDesc1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDesc1.Properties.Appearance.Options.UseFont = True
        Me.TbxDesc1.Size = New System.Drawing.Size(657, 22)
        Me.TbxDesc1.TabIndex = 10
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Location = New System.Drawing.Point(16, 65)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl22.TabIndex = 9
        Me.LabelControl22.Text = "คำอธิบายรายการ :"
        '
        'CSP36
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 537)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "CSP36"
        Me.Text = "CSP36"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.LueBRANCH_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRCV_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TbxMISC_EXP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBank_cheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCHEQUE_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoPAYMENT_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCHEQUE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueBILL_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBANK_CHARGE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBILL_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxADJUST_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRCV_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TbxWITHHOLDING_TAX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDesc1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LueBRANCH_CODE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LueCUST_CODE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TbxCUST_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxRCV_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxRCV_NO As JALTETRA.textboxSearchPFRF
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBILL_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxADJUST_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRCV_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LueBILL_NO As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RdoPAYMENT_TYPE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCHEQUE_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCHEQUE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBANK_CHARGE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxWITHHOLDING_TAX As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboBANK_CODE As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBank_cheque As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMISC_EXP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDesc1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
End Class
