<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PFP010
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PFP010))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.LueCUST_CODE = New DevExpress.XtraEditors.LookUpEdit
        Me.RdoPRC_TYPE = New DevExpress.XtraEditors.RadioGroup
        Me.RdoDO_TYPE = New DevExpress.XtraEditors.RadioGroup
        Me.TbxSALEMAN = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCUST_NAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxADDRESS2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxADDRESS1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDUE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT = New DevExpress.XtraEditors.TextEdit
        Me.TbxM_CODE = New DevExpress.XtraEditors.TextEdit
        Me.TbxVENDOR_CODE = New DevExpress.XtraEditors.TextEdit
        Me.TbxINV_MONTH = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.TbxT_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.TbxT_QTY = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBOI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_YEAR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDO_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCREDIT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxORDER_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCONTRACT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_TYPE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.ChkCANCEL_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkSERVICE_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkCONSIGN_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_NO = New JALTETRA.textboxSearchPFRF
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoPRC_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoDO_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSALEMAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxADDRESS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxADDRESS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxM_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVENDOR_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_MONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxT_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxT_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBOI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_YEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDO_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxORDER_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCANCEL_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LabelControl32)
        Me.PanelControl2.Controls.Add(Me.LabelControl24)
        Me.PanelControl2.Controls.Add(Me.LueCUST_CODE)
        Me.PanelControl2.Controls.Add(Me.RdoPRC_TYPE)
        Me.PanelControl2.Controls.Add(Me.RdoDO_TYPE)
        Me.PanelControl2.Controls.Add(Me.TbxSALEMAN)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.TbxCUST_NAME)
        Me.PanelControl2.Controls.Add(Me.TbxADDRESS2)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.TbxADDRESS1)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Controls.Add(Me.TbxDUE_DATE)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.TbxINV_AMT)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.TbxVAT)
        Me.PanelControl2.Controls.Add(Me.TbxM_CODE)
        Me.PanelControl2.Controls.Add(Me.TbxVENDOR_CODE)
        Me.PanelControl2.Controls.Add(Me.TbxINV_MONTH)
        Me.PanelControl2.Controls.Add(Me.LabelControl23)
        Me.PanelControl2.Controls.Add(Me.LabelControl21)
        Me.PanelControl2.Controls.Add(Me.LabelControl19)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.TbxT_WT)
        Me.PanelControl2.Controls.Add(Me.LabelControl22)
        Me.PanelControl2.Controls.Add(Me.TbxT_QTY)
        Me.PanelControl2.Controls.Add(Me.LabelControl20)
        Me.PanelControl2.Controls.Add(Me.TbxBOI)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.TbxINV_YEAR)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.TbxDO_AMT)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.TbxCREDIT)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.TbxORDER_NO)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.TbxCONTRACT_NO)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.TbxINV_DATE)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.TbxINV_TYPE)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.ChkCANCEL_FLAG)
        Me.PanelControl2.Controls.Add(Me.ChkSERVICE_FLAG)
        Me.PanelControl2.Controls.Add(Me.ChkCONSIGN_FLAG)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 103)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(868, 442)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'LueCUST_CODE
        '
        Me.LueCUST_CODE.EnterMoveNextControl = True
        Me.LueCUST_CODE.Location = New System.Drawing.Point(127, 122)
        Me.LueCUST_CODE.Name = "LueCUST_CODE"
        Me.LueCUST_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueCUST_CODE.Properties.Appearance.Options.UseFont = True
        Me.LueCUST_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueCUST_CODE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_CODE", "Customer", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_NAME", "Cust Name", 50)})
        Me.LueCUST_CODE.Properties.NullText = ""
        Me.LueCUST_CODE.Size = New System.Drawing.Size(71, 22)
        Me.LueCUST_CODE.TabIndex = 18
        '
        'RdoPRC_TYPE
        '
        Me.RdoPRC_TYPE.Location = New System.Drawing.Point(127, 234)
        Me.RdoPRC_TYPE.Name = "RdoPRC_TYPE"
        Me.RdoPRC_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "PCS"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "KGS")})
        Me.RdoPRC_TYPE.Size = New System.Drawing.Size(138, 27)
        Me.RdoPRC_TYPE.TabIndex = 27
        '
        'RdoDO_TYPE
        '
        Me.RdoDO_TYPE.Location = New System.Drawing.Point(410, 91)
        Me.RdoDO_TYPE.Name = "RdoDO_TYPE"
        Me.RdoDO_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "ตัดขาย"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "ขาย Coil")})
        Me.RdoDO_TYPE.Size = New System.Drawing.Size(138, 27)
        Me.RdoDO_TYPE.TabIndex = 16
        '
        'TbxSALEMAN
        '
        Me.TbxSALEMAN.EnterMoveNextControl = True
        Me.TbxSALEMAN.Location = New System.Drawing.Point(127, 206)
        Me.TbxSALEMAN.Name = "TbxSALEMAN"
        Me.TbxSALEMAN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSALEMAN.Properties.Appearance.Options.UseFont = True
        Me.TbxSALEMAN.Size = New System.Drawing.Size(421, 22)
        Me.TbxSALEMAN.TabIndex = 25
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Location = New System.Drawing.Point(10, 240)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl5.TabIndex = 26
        Me.LabelControl5.Text = "PRC Type :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.Location = New System.Drawing.Point(10, 209)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl13.TabIndex = 24
        Me.LabelControl13.Text = "Saleman :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(293, 97)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "D/O Type :"
        '
        'TbxCUST_NAME
        '
        Me.TbxCUST_NAME.EnterMoveNextControl = True
        Me.TbxCUST_NAME.Location = New System.Drawing.Point(204, 122)
        Me.TbxCUST_NAME.Name = "TbxCUST_NAME"
        Me.TbxCUST_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_NAME.Properties.ReadOnly = True
        Me.TbxCUST_NAME.Size = New System.Drawing.Size(344, 22)
        Me.TbxCUST_NAME.TabIndex = 19
        Me.TbxCUST_NAME.TabStop = False
        '
        'TbxADDRESS2
        '
        Me.TbxADDRESS2.EnterMoveNextControl = True
        Me.TbxADDRESS2.Location = New System.Drawing.Point(127, 178)
        Me.TbxADDRESS2.Name = "TbxADDRESS2"
        Me.TbxADDRESS2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxADDRESS2.Properties.Appearance.Options.UseFont = True
        Me.TbxADDRESS2.Size = New System.Drawing.Size(421, 22)
        Me.TbxADDRESS2.TabIndex = 23
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.Location = New System.Drawing.Point(10, 181)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl12.TabIndex = 22
        Me.LabelControl12.Text = "Address2 :"
        '
        'TbxADDRESS1
        '
        Me.TbxADDRESS1.EnterMoveNextControl = True
        Me.TbxADDRESS1.Location = New System.Drawing.Point(127, 150)
        Me.TbxADDRESS1.Name = "TbxADDRESS1"
        Me.TbxADDRESS1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxADDRESS1.Properties.Appearance.Options.UseFont = True
        Me.TbxADDRESS1.Size = New System.Drawing.Size(421, 22)
        Me.TbxADDRESS1.TabIndex = 21
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Location = New System.Drawing.Point(10, 153)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl11.TabIndex = 20
        Me.LabelControl11.Text = "Address1 :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(10, 125)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl10.TabIndex = 17
        Me.LabelControl10.Text = "Customer :"
        '
        'TbxDUE_DATE
        '
        Me.TbxDUE_DATE.EnterMoveNextControl = True
        Me.TbxDUE_DATE.Location = New System.Drawing.Point(127, 94)
        Me.TbxDUE_DATE.Name = "TbxDUE_DATE"
        Me.TbxDUE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDUE_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDUE_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDUE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDUE_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDUE_DATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxDUE_DATE.TabIndex = 14
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Location = New System.Drawing.Point(20, 97)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl9.TabIndex = 13
        Me.LabelControl9.Text = "Due Date :"
        '
        'TbxINV_AMT
        '
        Me.TbxINV_AMT.EnterMoveNextControl = True
        Me.TbxINV_AMT.Location = New System.Drawing.Point(410, 267)
        Me.TbxINV_AMT.Name = "TbxINV_AMT"
        Me.TbxINV_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINV_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxINV_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxINV_AMT.Properties.Mask.EditMask = "n"
        Me.TbxINV_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxINV_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxINV_AMT.TabIndex = 31
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.Location = New System.Drawing.Point(293, 270)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl15.TabIndex = 30
        Me.LabelControl15.Text = "Invoice Amount :"
        '
        'TbxVAT
        '
        Me.TbxVAT.EnterMoveNextControl = True
        Me.TbxVAT.Location = New System.Drawing.Point(410, 379)
        Me.TbxVAT.Name = "TbxVAT"
        Me.TbxVAT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVAT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxVAT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT.Properties.Mask.EditMask = "n"
        Me.TbxVAT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT.Size = New System.Drawing.Size(138, 22)
        Me.TbxVAT.TabIndex = 47
        '
        'TbxM_CODE
        '
        Me.TbxM_CODE.EnterMoveNextControl = True
        Me.TbxM_CODE.Location = New System.Drawing.Point(410, 351)
        Me.TbxM_CODE.Name = "TbxM_CODE"
        Me.TbxM_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxM_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxM_CODE.Size = New System.Drawing.Size(138, 22)
        Me.TbxM_CODE.TabIndex = 43
        '
        'TbxVENDOR_CODE
        '
        Me.TbxVENDOR_CODE.EnterMoveNextControl = True
        Me.TbxVENDOR_CODE.Location = New System.Drawing.Point(410, 323)
        Me.TbxVENDOR_CODE.Name = "TbxVENDOR_CODE"
        Me.TbxVENDOR_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVENDOR_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxVENDOR_CODE.Size = New System.Drawing.Size(138, 22)
        Me.TbxVENDOR_CODE.TabIndex = 39
        '
        'TbxINV_MONTH
        '
        Me.TbxINV_MONTH.EnterMoveNextControl = True
        Me.TbxINV_MONTH.Location = New System.Drawing.Point(410, 295)
        Me.TbxINV_MONTH.Name = "TbxINV_MONTH"
        Me.TbxINV_MONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINV_MONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_MONTH.Properties.Mask.EditMask = "([1-9]|1[012])"
        Me.TbxINV_MONTH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINV_MONTH.Size = New System.Drawing.Size(138, 22)
        Me.TbxINV_MONTH.TabIndex = 35
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl23.Location = New System.Drawing.Point(303, 382)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl23.TabIndex = 46
        Me.LabelControl23.Text = "VAT :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl21.Location = New System.Drawing.Point(303, 354)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl21.TabIndex = 42
        Me.LabelControl21.Text = "M-CODE :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl19.Location = New System.Drawing.Point(303, 326)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl19.TabIndex = 38
        Me.LabelControl19.Text = "Vendor Code :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl17.Location = New System.Drawing.Point(303, 298)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl17.TabIndex = 34
        Me.LabelControl17.Text = "Invoice Month :"
        '
        'TbxT_WT
        '
        Me.TbxT_WT.EnterMoveNextControl = True
        Me.TbxT_WT.Location = New System.Drawing.Point(127, 379)
        Me.TbxT_WT.Name = "TbxT_WT"
        Me.TbxT_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxT_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxT_WT.Properties.Mask.EditMask = "d"
        Me.TbxT_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxT_WT.Size = New System.Drawing.Size(138, 22)
        Me.TbxT_WT.TabIndex = 45
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl22.Location = New System.Drawing.Point(20, 382)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl22.TabIndex = 44
        Me.LabelControl22.Text = "TWT :"
        '
        'TbxT_QTY
        '
        Me.TbxT_QTY.EnterMoveNextControl = True
        Me.TbxT_QTY.Location = New System.Drawing.Point(127, 351)
        Me.TbxT_QTY.Name = "TbxT_QTY"
        Me.TbxT_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxT_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxT_QTY.Properties.Mask.EditMask = "d"
        Me.TbxT_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxT_QTY.Size = New System.Drawing.Size(138, 22)
        Me.TbxT_QTY.TabIndex = 41
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl20.Location = New System.Drawing.Point(20, 354)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl20.TabIndex = 40
        Me.LabelControl20.Text = "TQTY :"
        '
        'TbxBOI
        '
        Me.TbxBOI.EnterMoveNextControl = True
        Me.TbxBOI.Location = New System.Drawing.Point(127, 323)
        Me.TbxBOI.Name = "TbxBOI"
        Me.TbxBOI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBOI.Properties.Appearance.Options.UseFont = True
        Me.TbxBOI.Size = New System.Drawing.Size(138, 22)
        Me.TbxBOI.TabIndex = 37
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl18.Location = New System.Drawing.Point(20, 326)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl18.TabIndex = 36
        Me.LabelControl18.Text = "BOI :"
        '
        'TbxINV_YEAR
        '
        Me.TbxINV_YEAR.EnterMoveNextControl = True
        Me.TbxINV_YEAR.Location = New System.Drawing.Point(127, 295)
        Me.TbxINV_YEAR.Name = "TbxINV_YEAR"
        Me.TbxINV_YEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINV_YEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_YEAR.Properties.Mask.EditMask = "\d{4}"
        Me.TbxINV_YEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINV_YEAR.Properties.Mask.ShowPlaceHolders = False
        Me.TbxINV_YEAR.Size = New System.Drawing.Size(138, 22)
        Me.TbxINV_YEAR.TabIndex = 33
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl16.Location = New System.Drawing.Point(20, 298)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl16.TabIndex = 32
        Me.LabelControl16.Text = "Invoice Year :"
        '
        'TbxDO_AMT
        '
        Me.TbxDO_AMT.EnterMoveNextControl = True
        Me.TbxDO_AMT.Location = New System.Drawing.Point(127, 267)
        Me.TbxDO_AMT.Name = "TbxDO_AMT"
        Me.TbxDO_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDO_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxDO_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDO_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDO_AMT.Properties.Mask.EditMask = "n"
        Me.TbxDO_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDO_AMT.Size = New System.Drawing.Size(138, 22)
        Me.TbxDO_AMT.TabIndex = 29
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl14.Location = New System.Drawing.Point(20, 270)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl14.TabIndex = 28
        Me.LabelControl14.Text = "D/O Amount :"
        '
        'TbxCREDIT
        '
        Me.TbxCREDIT.EnterMoveNextControl = True
        Me.TbxCREDIT.Location = New System.Drawing.Point(659, 66)
        Me.TbxCREDIT.Name = "TbxCREDIT"
        Me.TbxCREDIT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCREDIT.Properties.Appearance.Options.UseFont = True
        Me.TbxCREDIT.Properties.Mask.EditMask = "d"
        Me.TbxCREDIT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCREDIT.Size = New System.Drawing.Size(138, 22)
        Me.TbxCREDIT.TabIndex = 12
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Location = New System.Drawing.Point(552, 69)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "Credit :"
        '
        'TbxORDER_NO
        '
        Me.TbxORDER_NO.EnterMoveNextControl = True
        Me.TbxORDER_NO.Location = New System.Drawing.Point(410, 66)
        Me.TbxORDER_NO.Name = "TbxORDER_NO"
        Me.TbxORDER_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxORDER_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxORDER_NO.Size = New System.Drawing.Size(138, 22)
        Me.TbxORDER_NO.TabIndex = 10
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(303, 69)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Order No. :"
        '
        'TbxCONTRACT_NO
        '
        Me.TbxCONTRACT_NO.EnterMoveNextControl = True
        Me.TbxCONTRACT_NO.Location = New System.Drawing.Point(127, 66)
        Me.TbxCONTRACT_NO.Name = "TbxCONTRACT_NO"
        Me.TbxCONTRACT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCONTRACT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxCONTRACT_NO.Size = New System.Drawing.Size(138, 22)
        Me.TbxCONTRACT_NO.TabIndex = 8
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(10, 69)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "Contract No. :"
        '
        'TbxINV_DATE
        '
        Me.TbxINV_DATE.EnterMoveNextControl = True
        Me.TbxINV_DATE.Location = New System.Drawing.Point(410, 38)
        Me.TbxINV_DATE.Name = "TbxINV_DATE"
        Me.TbxINV_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINV_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxINV_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINV_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxINV_DATE.Size = New System.Drawing.Size(138, 22)
        Me.TbxINV_DATE.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(303, 41)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Invoice Date :"
        '
        'TbxINV_TYPE
        '
        Me.TbxINV_TYPE.EnterMoveNextControl = True
        Me.TbxINV_TYPE.Location = New System.Drawing.Point(127, 38)
        Me.TbxINV_TYPE.Name = "TbxINV_TYPE"
        Me.TbxINV_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINV_TYPE.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_TYPE.Size = New System.Drawing.Size(83, 22)
        Me.TbxINV_TYPE.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(10, 41)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Invoice Type :"
        '
        'ChkCANCEL_FLAG
        '
        Me.ChkCANCEL_FLAG.Location = New System.Drawing.Point(684, 11)
        Me.ChkCANCEL_FLAG.Name = "ChkCANCEL_FLAG"
        Me.ChkCANCEL_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCANCEL_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCANCEL_FLAG.Properties.Caption = "Cancel Flag"
        Me.ChkCANCEL_FLAG.Size = New System.Drawing.Size(124, 21)
        Me.ChkCANCEL_FLAG.TabIndex = 2
        '
        'ChkSERVICE_FLAG
        '
        Me.ChkSERVICE_FLAG.Location = New System.Drawing.Point(313, 11)
        Me.ChkSERVICE_FLAG.Name = "ChkSERVICE_FLAG"
        Me.ChkSERVICE_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSERVICE_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSERVICE_FLAG.Properties.Caption = "Service Flag"
        Me.ChkSERVICE_FLAG.Size = New System.Drawing.Size(124, 21)
        Me.ChkSERVICE_FLAG.TabIndex = 1
        '
        'ChkCONSIGN_FLAG
        '
        Me.ChkCONSIGN_FLAG.Location = New System.Drawing.Point(125, 11)
        Me.ChkCONSIGN_FLAG.Name = "ChkCONSIGN_FLAG"
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCONSIGN_FLAG.Properties.Caption = "Consign Flag"
        Me.ChkCONSIGN_FLAG.Size = New System.Drawing.Size(124, 21)
        Me.ChkCONSIGN_FLAG.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.TbxINV_NO)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(868, 41)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(31, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Invoice No. :"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(785, 552)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 5
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.Location = New System.Drawing.Point(684, 552)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(95, 39)
        Me.BtnSave.TabIndex = 4
        Me.BtnSave.Text = "SAVE"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.TbxUpdateTime)
        Me.GroupControl3.Controls.Add(Me.TbxUserID)
        Me.GroupControl3.Controls.Add(Me.LabelControl76)
        Me.GroupControl3.Controls.Add(Me.LabelControl77)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 551)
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
        Me.PanelControl3.Size = New System.Drawing.Size(892, 50)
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
        Me.LblHeaderName.Size = New System.Drawing.Size(483, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "PFP010  INVOICE HEADER HEADER FILE"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(803, 70)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl24.TabIndex = 48
        Me.LabelControl24.Text = "Days"
        '
        'TbxINV_NO
        '
        Me.TbxINV_NO.Location = New System.Drawing.Point(127, 9)
        Me.TbxINV_NO.Name = "TbxINV_NO"
        Me.TbxINV_NO.Size = New System.Drawing.Size(164, 22)
        Me.TbxINV_NO.TabIndex = 1
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.Location = New System.Drawing.Point(216, 41)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl32.TabIndex = 49
        Me.LabelControl32.Text = "{1=Invoice}"
        '
        'PFP010
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 603)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "PFP010"
        Me.Text = "PFP010"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoPRC_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoDO_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSALEMAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxADDRESS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxADDRESS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxM_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVENDOR_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_MONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxT_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxT_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBOI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_YEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDO_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxORDER_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCANCEL_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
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
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_NO As JALTETRA.textboxSearchPFRF
    Friend WithEvents ChkSERVICE_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkCONSIGN_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxINV_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_TYPE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCREDIT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxORDER_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCONTRACT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDUE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCUST_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxADDRESS2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxADDRESS1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RdoDO_TYPE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents TbxSALEMAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RdoPRC_TYPE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCANCEL_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxINV_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDO_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxM_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVENDOR_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxINV_MONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxT_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxT_QTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBOI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_YEAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LueCUST_CODE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl

End Class
