<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RF002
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RF002))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ChkCANCEL = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit()
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.RdoPAY_TYPE = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.ChkCPO_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkSPC_TWOLINE2 = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkSPC_TWOLINE = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkSTICKER_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCREDIT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSALEMAN = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPOSITION = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCONTACT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPRODUCT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBANK_CODE = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPAY_DAY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBOI = New DevExpress.XtraEditors.TextEdit()
        Me.TbxFACTORY_ZIP = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOFFICE_ZIP = New DevExpress.XtraEditors.TextEdit()
        Me.TbxFACTORY_TEL = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOFFICE_TEL = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxFACTORY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxADDRESS2 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxADDRESS1 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOFFICE = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCUST_ABV = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCUST_NAME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCUST_CODE = New JALTETRA.textboxSearchPFRF()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCANCEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.RdoPAY_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.ChkCPO_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSPC_TWOLINE2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSPC_TWOLINE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSTICKER_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSALEMAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPOSITION.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCONTACT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPRODUCT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_DAY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBOI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFACTORY_ZIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOFFICE_ZIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFACTORY_TEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOFFICE_TEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFACTORY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxADDRESS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxADDRESS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOFFICE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_ABV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BackgroundImage = My.Resources.Resources.Header2
        Me.PanelControl3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(872, 50)
        Me.PanelControl3.TabIndex = 24
        Me.PanelControl3.Text = "PanelControl3"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(27, -1)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(321, 45)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "RF002 ปรับปรุงแฟ้มรหัสลูกค้า"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Image = CType(resources.GetObject("BtnCancel.Image"), System.Drawing.Image)
        Me.BtnCancel.Location = New System.Drawing.Point(664, 582)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(95, 39)
        Me.BtnCancel.TabIndex = 22
        Me.BtnCancel.Text = "CANCEL"
        Me.BtnCancel.Visible = False
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(765, 582)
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
        Me.BtnSave.Location = New System.Drawing.Point(563, 582)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(95, 39)
        Me.BtnSave.TabIndex = 21
        Me.BtnSave.Text = "SAVE"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ChkCANCEL)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.TbxCUST_CODE)
        Me.PanelControl2.Location = New System.Drawing.Point(10, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(850, 43)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'ChkCANCEL
        '
        Me.ChkCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCANCEL.Location = New System.Drawing.Point(753, 12)
        Me.ChkCANCEL.Name = "ChkCANCEL"
        Me.ChkCANCEL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCANCEL.Properties.Appearance.Options.UseFont = True
        Me.ChkCANCEL.Properties.Caption = "Cancelled"
        Me.ChkCANCEL.Properties.ReadOnly = True
        Me.ChkCANCEL.Size = New System.Drawing.Size(90, 21)
        Me.ChkCANCEL.TabIndex = 3
        Me.ChkCANCEL.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(39, 13)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Customer Code. :"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.TbxUpdateTime)
        Me.GroupControl3.Controls.Add(Me.TbxUserID)
        Me.GroupControl3.Controls.Add(Me.LabelControl76)
        Me.GroupControl3.Controls.Add(Me.LabelControl77)
        Me.GroupControl3.Location = New System.Drawing.Point(10, 581)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(532, 40)
        Me.GroupControl3.TabIndex = 19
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
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.RdoPAY_TYPE)
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Controls.Add(Me.ChkSTICKER_FLAG)
        Me.GroupControl1.Controls.Add(Me.LabelControl30)
        Me.GroupControl1.Controls.Add(Me.LabelControl31)
        Me.GroupControl1.Controls.Add(Me.LabelControl32)
        Me.GroupControl1.Controls.Add(Me.LabelControl33)
        Me.GroupControl1.Controls.Add(Me.LabelControl34)
        Me.GroupControl1.Controls.Add(Me.LabelControl35)
        Me.GroupControl1.Controls.Add(Me.LabelControl36)
        Me.GroupControl1.Controls.Add(Me.LabelControl37)
        Me.GroupControl1.Controls.Add(Me.LabelControl38)
        Me.GroupControl1.Controls.Add(Me.LabelControl39)
        Me.GroupControl1.Controls.Add(Me.LabelControl40)
        Me.GroupControl1.Controls.Add(Me.LabelControl41)
        Me.GroupControl1.Controls.Add(Me.LabelControl42)
        Me.GroupControl1.Controls.Add(Me.LabelControl43)
        Me.GroupControl1.Controls.Add(Me.TbxCREDIT)
        Me.GroupControl1.Controls.Add(Me.TbxSALEMAN)
        Me.GroupControl1.Controls.Add(Me.TbxPOSITION)
        Me.GroupControl1.Controls.Add(Me.TbxCONTACT)
        Me.GroupControl1.Controls.Add(Me.TbxPRODUCT)
        Me.GroupControl1.Controls.Add(Me.TbxBANK_CODE)
        Me.GroupControl1.Controls.Add(Me.TbxPAY_DAY)
        Me.GroupControl1.Controls.Add(Me.TbxBOI)
        Me.GroupControl1.Controls.Add(Me.TbxFACTORY_ZIP)
        Me.GroupControl1.Controls.Add(Me.TbxOFFICE_ZIP)
        Me.GroupControl1.Controls.Add(Me.TbxFACTORY_TEL)
        Me.GroupControl1.Controls.Add(Me.TbxOFFICE_TEL)
        Me.GroupControl1.Controls.Add(Me.LabelControl44)
        Me.GroupControl1.Controls.Add(Me.LabelControl45)
        Me.GroupControl1.Controls.Add(Me.LabelControl46)
        Me.GroupControl1.Controls.Add(Me.LabelControl47)
        Me.GroupControl1.Controls.Add(Me.TbxFACTORY)
        Me.GroupControl1.Controls.Add(Me.TbxADDRESS2)
        Me.GroupControl1.Controls.Add(Me.TbxADDRESS1)
        Me.GroupControl1.Controls.Add(Me.TbxOFFICE)
        Me.GroupControl1.Controls.Add(Me.TbxCUST_ABV)
        Me.GroupControl1.Controls.Add(Me.LabelControl48)
        Me.GroupControl1.Controls.Add(Me.TbxCUST_NAME)
        Me.GroupControl1.Controls.Add(Me.LabelControl49)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 105)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(850, 470)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "GroupControl1"
        '
        'RdoPAY_TYPE
        '
        Me.RdoPAY_TYPE.EditValue = "Transfer"
        Me.RdoPAY_TYPE.Location = New System.Drawing.Point(156, 385)
        Me.RdoPAY_TYPE.Name = "RdoPAY_TYPE"
        Me.RdoPAY_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoPAY_TYPE.Properties.Appearance.Options.UseFont = True
        Me.RdoPAY_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Transfer", "Transfer"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Cheque", "Cheque"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Plan", "Plan")})
        Me.RdoPAY_TYPE.Size = New System.Drawing.Size(336, 28)
        Me.RdoPAY_TYPE.TabIndex = 16
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.ChkCPO_FLAG)
        Me.GroupControl4.Controls.Add(Me.ChkSPC_TWOLINE2)
        Me.GroupControl4.Controls.Add(Me.ChkSPC_TWOLINE)
        Me.GroupControl4.Location = New System.Drawing.Point(498, 171)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(174, 110)
        Me.GroupControl4.TabIndex = 20
        Me.GroupControl4.Text = "SPEC 2 LINE"
        '
        'ChkCPO_FLAG
        '
        Me.ChkCPO_FLAG.Location = New System.Drawing.Point(15, 77)
        Me.ChkCPO_FLAG.Name = "ChkCPO_FLAG"
        Me.ChkCPO_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCPO_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCPO_FLAG.Properties.Caption = "Customer P/O"
        Me.ChkCPO_FLAG.Size = New System.Drawing.Size(144, 21)
        Me.ChkCPO_FLAG.TabIndex = 2
        '
        'ChkSPC_TWOLINE2
        '
        Me.ChkSPC_TWOLINE2.Location = New System.Drawing.Point(15, 51)
        Me.ChkSPC_TWOLINE2.Name = "ChkSPC_TWOLINE2"
        Me.ChkSPC_TWOLINE2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSPC_TWOLINE2.Properties.Appearance.Options.UseFont = True
        Me.ChkSPC_TWOLINE2.Properties.Caption = "Internal D/O"
        Me.ChkSPC_TWOLINE2.Size = New System.Drawing.Size(144, 21)
        Me.ChkSPC_TWOLINE2.TabIndex = 1
        '
        'ChkSPC_TWOLINE
        '
        Me.ChkSPC_TWOLINE.Location = New System.Drawing.Point(15, 25)
        Me.ChkSPC_TWOLINE.Name = "ChkSPC_TWOLINE"
        Me.ChkSPC_TWOLINE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSPC_TWOLINE.Properties.Appearance.Options.UseFont = True
        Me.ChkSPC_TWOLINE.Properties.Caption = "D/O"
        Me.ChkSPC_TWOLINE.Size = New System.Drawing.Size(144, 21)
        Me.ChkSPC_TWOLINE.TabIndex = 0
        '
        'ChkSTICKER_FLAG
        '
        Me.ChkSTICKER_FLAG.Location = New System.Drawing.Point(348, 196)
        Me.ChkSTICKER_FLAG.Name = "ChkSTICKER_FLAG"
        Me.ChkSTICKER_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSTICKER_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSTICKER_FLAG.Properties.Caption = "STICKER"
        Me.ChkSTICKER_FLAG.Size = New System.Drawing.Size(144, 21)
        Me.ChkSTICKER_FLAG.TabIndex = 19
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.Location = New System.Drawing.Point(237, 225)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl30.TabIndex = 8
        Me.LabelControl30.Text = "Days"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl31.Location = New System.Drawing.Point(95, 225)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl31.TabIndex = 8
        Me.LabelControl31.Text = "Credits :"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.Location = New System.Drawing.Point(82, 391)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl32.TabIndex = 8
        Me.LabelControl32.Text = "วิธีจ่ายเงิน :"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseTextOptions = True
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl33.Location = New System.Drawing.Point(87, 303)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl33.TabIndex = 8
        Me.LabelControl33.Text = "Saleman :"
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(90, 277)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl34.TabIndex = 8
        Me.LabelControl34.Text = "Position :"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.Location = New System.Drawing.Point(23, 251)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(127, 16)
        Me.LabelControl35.TabIndex = 8
        Me.LabelControl35.Text = "Person to Contact :"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseTextOptions = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.Location = New System.Drawing.Point(56, 199)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl36.TabIndex = 8
        Me.LabelControl36.Text = "Main Product :"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseTextOptions = True
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl37.Location = New System.Drawing.Point(312, 421)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl37.TabIndex = 8
        Me.LabelControl37.Text = "Bank :"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.Location = New System.Drawing.Point(92, 421)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl38.TabIndex = 8
        Me.LabelControl38.Text = "วันที่จ่าย :"
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseTextOptions = True
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl39.Location = New System.Drawing.Point(119, 173)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl39.TabIndex = 8
        Me.LabelControl39.Text = "BOI :"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseTextOptions = True
        Me.LabelControl40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl40.Location = New System.Drawing.Point(65, 147)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl40.TabIndex = 8
        Me.LabelControl40.Text = "Postal Code :"
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseTextOptions = True
        Me.LabelControl41.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl41.Location = New System.Drawing.Point(65, 95)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl41.TabIndex = 8
        Me.LabelControl41.Text = "Postal Code :"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseTextOptions = True
        Me.LabelControl42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl42.Location = New System.Drawing.Point(477, 147)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl42.TabIndex = 8
        Me.LabelControl42.Text = "Tel. No. :"
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseTextOptions = True
        Me.LabelControl43.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl43.Location = New System.Drawing.Point(477, 95)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl43.TabIndex = 8
        Me.LabelControl43.Text = "Tel. No. :"
        '
        'TbxCREDIT
        '
        Me.TbxCREDIT.EnterMoveNextControl = True
        Me.TbxCREDIT.Location = New System.Drawing.Point(156, 223)
        Me.TbxCREDIT.Name = "TbxCREDIT"
        Me.TbxCREDIT.Properties.Mask.EditMask = "d"
        Me.TbxCREDIT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCREDIT.Size = New System.Drawing.Size(75, 20)
        Me.TbxCREDIT.TabIndex = 10
        '
        'TbxSALEMAN
        '
        Me.TbxSALEMAN.EnterMoveNextControl = True
        Me.TbxSALEMAN.Location = New System.Drawing.Point(156, 301)
        Me.TbxSALEMAN.Name = "TbxSALEMAN"
        Me.TbxSALEMAN.Size = New System.Drawing.Size(336, 20)
        Me.TbxSALEMAN.TabIndex = 13
        '
        'TbxPOSITION
        '
        Me.TbxPOSITION.EnterMoveNextControl = True
        Me.TbxPOSITION.Location = New System.Drawing.Point(156, 275)
        Me.TbxPOSITION.Name = "TbxPOSITION"
        Me.TbxPOSITION.Size = New System.Drawing.Size(336, 20)
        Me.TbxPOSITION.TabIndex = 12
        '
        'TbxCONTACT
        '
        Me.TbxCONTACT.EnterMoveNextControl = True
        Me.TbxCONTACT.Location = New System.Drawing.Point(156, 249)
        Me.TbxCONTACT.Name = "TbxCONTACT"
        Me.TbxCONTACT.Size = New System.Drawing.Size(336, 20)
        Me.TbxCONTACT.TabIndex = 11
        '
        'TbxPRODUCT
        '
        Me.TbxPRODUCT.EnterMoveNextControl = True
        Me.TbxPRODUCT.Location = New System.Drawing.Point(156, 197)
        Me.TbxPRODUCT.Name = "TbxPRODUCT"
        Me.TbxPRODUCT.Size = New System.Drawing.Size(134, 20)
        Me.TbxPRODUCT.TabIndex = 9
        '
        'TbxBANK_CODE
        '
        Me.TbxBANK_CODE.EnterMoveNextControl = True
        Me.TbxBANK_CODE.Location = New System.Drawing.Point(358, 419)
        Me.TbxBANK_CODE.Name = "TbxBANK_CODE"
        Me.TbxBANK_CODE.Size = New System.Drawing.Size(134, 20)
        Me.TbxBANK_CODE.TabIndex = 18
        '
        'TbxPAY_DAY
        '
        Me.TbxPAY_DAY.EnterMoveNextControl = True
        Me.TbxPAY_DAY.Location = New System.Drawing.Point(156, 419)
        Me.TbxPAY_DAY.Name = "TbxPAY_DAY"
        Me.TbxPAY_DAY.Properties.Mask.EditMask = "([12]?[1-9]|[123]0|31)"
        Me.TbxPAY_DAY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPAY_DAY.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPAY_DAY.Size = New System.Drawing.Size(75, 20)
        Me.TbxPAY_DAY.TabIndex = 17
        '
        'TbxBOI
        '
        Me.TbxBOI.EnterMoveNextControl = True
        Me.TbxBOI.Location = New System.Drawing.Point(156, 171)
        Me.TbxBOI.Name = "TbxBOI"
        Me.TbxBOI.Size = New System.Drawing.Size(134, 20)
        Me.TbxBOI.TabIndex = 8
        '
        'TbxFACTORY_ZIP
        '
        Me.TbxFACTORY_ZIP.EnterMoveNextControl = True
        Me.TbxFACTORY_ZIP.Location = New System.Drawing.Point(156, 145)
        Me.TbxFACTORY_ZIP.Name = "TbxFACTORY_ZIP"
        Me.TbxFACTORY_ZIP.Size = New System.Drawing.Size(134, 20)
        Me.TbxFACTORY_ZIP.TabIndex = 6
        '
        'TbxOFFICE_ZIP
        '
        Me.TbxOFFICE_ZIP.EnterMoveNextControl = True
        Me.TbxOFFICE_ZIP.Location = New System.Drawing.Point(156, 93)
        Me.TbxOFFICE_ZIP.Name = "TbxOFFICE_ZIP"
        Me.TbxOFFICE_ZIP.Size = New System.Drawing.Size(134, 20)
        Me.TbxOFFICE_ZIP.TabIndex = 3
        '
        'TbxFACTORY_TEL
        '
        Me.TbxFACTORY_TEL.EnterMoveNextControl = True
        Me.TbxFACTORY_TEL.Location = New System.Drawing.Point(538, 145)
        Me.TbxFACTORY_TEL.Name = "TbxFACTORY_TEL"
        Me.TbxFACTORY_TEL.Size = New System.Drawing.Size(134, 20)
        Me.TbxFACTORY_TEL.TabIndex = 7
        '
        'TbxOFFICE_TEL
        '
        Me.TbxOFFICE_TEL.EnterMoveNextControl = True
        Me.TbxOFFICE_TEL.Location = New System.Drawing.Point(538, 93)
        Me.TbxOFFICE_TEL.Name = "TbxOFFICE_TEL"
        Me.TbxOFFICE_TEL.Size = New System.Drawing.Size(134, 20)
        Me.TbxOFFICE_TEL.TabIndex = 4
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Appearance.Options.UseTextOptions = True
        Me.LabelControl44.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl44.Location = New System.Drawing.Point(34, 121)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(116, 16)
        Me.LabelControl44.TabIndex = 4
        Me.LabelControl44.Text = "Factory Address :"
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Appearance.Options.UseTextOptions = True
        Me.LabelControl45.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl45.Location = New System.Drawing.Point(133, 355)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(17, 16)
        Me.LabelControl45.TabIndex = 4
        Me.LabelControl45.Text = "2 :"
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Appearance.Options.UseTextOptions = True
        Me.LabelControl46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl46.Location = New System.Drawing.Point(31, 329)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl46.TabIndex = 4
        Me.LabelControl46.Text = "Delivery Places 1 :"
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Appearance.Options.UseTextOptions = True
        Me.LabelControl47.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl47.Location = New System.Drawing.Point(46, 69)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl47.TabIndex = 4
        Me.LabelControl47.Text = "Office Address :"
        '
        'TbxFACTORY
        '
        Me.TbxFACTORY.EnterMoveNextControl = True
        Me.TbxFACTORY.Location = New System.Drawing.Point(156, 119)
        Me.TbxFACTORY.Name = "TbxFACTORY"
        Me.TbxFACTORY.Size = New System.Drawing.Size(516, 20)
        Me.TbxFACTORY.TabIndex = 5
        '
        'TbxADDRESS2
        '
        Me.TbxADDRESS2.EnterMoveNextControl = True
        Me.TbxADDRESS2.Location = New System.Drawing.Point(156, 353)
        Me.TbxADDRESS2.Name = "TbxADDRESS2"
        Me.TbxADDRESS2.Size = New System.Drawing.Size(516, 20)
        Me.TbxADDRESS2.TabIndex = 15
        '
        'TbxADDRESS1
        '
        Me.TbxADDRESS1.EnterMoveNextControl = True
        Me.TbxADDRESS1.Location = New System.Drawing.Point(156, 327)
        Me.TbxADDRESS1.Name = "TbxADDRESS1"
        Me.TbxADDRESS1.Size = New System.Drawing.Size(516, 20)
        Me.TbxADDRESS1.TabIndex = 14
        '
        'TbxOFFICE
        '
        Me.TbxOFFICE.EnterMoveNextControl = True
        Me.TbxOFFICE.Location = New System.Drawing.Point(156, 67)
        Me.TbxOFFICE.Name = "TbxOFFICE"
        Me.TbxOFFICE.Size = New System.Drawing.Size(516, 20)
        Me.TbxOFFICE.TabIndex = 2
        '
        'TbxCUST_ABV
        '
        Me.TbxCUST_ABV.EnterMoveNextControl = True
        Me.TbxCUST_ABV.Location = New System.Drawing.Point(156, 15)
        Me.TbxCUST_ABV.Name = "TbxCUST_ABV"
        Me.TbxCUST_ABV.Size = New System.Drawing.Size(134, 20)
        Me.TbxCUST_ABV.TabIndex = 0
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Appearance.Options.UseTextOptions = True
        Me.LabelControl48.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl48.Location = New System.Drawing.Point(70, 17)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl48.TabIndex = 0
        Me.LabelControl48.Text = "Abbr Name :"
        '
        'TbxCUST_NAME
        '
        Me.TbxCUST_NAME.EnterMoveNextControl = True
        Me.TbxCUST_NAME.Location = New System.Drawing.Point(156, 41)
        Me.TbxCUST_NAME.Name = "TbxCUST_NAME"
        Me.TbxCUST_NAME.Size = New System.Drawing.Size(336, 20)
        Me.TbxCUST_NAME.TabIndex = 1
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseTextOptions = True
        Me.LabelControl49.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl49.Location = New System.Drawing.Point(82, 43)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl49.TabIndex = 0
        Me.LabelControl49.Text = "Full Name :"
        '
        'TbxCUST_CODE
        '
        Me.TbxCUST_CODE.Location = New System.Drawing.Point(156, 11)
        Me.TbxCUST_CODE.Name = "TbxCUST_CODE"
        Me.TbxCUST_CODE.Size = New System.Drawing.Size(134, 22)
        Me.TbxCUST_CODE.TabIndex = 0
        '
        'RF002
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(872, 633)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl3)
        Me.Name = "RF002"
        Me.Text = "RF002"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ChkCANCEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.RdoPAY_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.ChkCPO_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSPC_TWOLINE2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSPC_TWOLINE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSTICKER_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCREDIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSALEMAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPOSITION.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCONTACT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPRODUCT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_DAY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBOI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFACTORY_ZIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOFFICE_ZIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFACTORY_TEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOFFICE_TEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFACTORY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxADDRESS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxADDRESS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOFFICE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_ABV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkCANCEL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCUST_CODE As JALTETRA.textboxSearchPFRF
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RdoPAY_TYPE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChkCPO_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkSPC_TWOLINE2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkSPC_TWOLINE As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkSTICKER_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCREDIT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSALEMAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPOSITION As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCONTACT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPRODUCT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBANK_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPAY_DAY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBOI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxFACTORY_ZIP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOFFICE_ZIP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxFACTORY_TEL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOFFICE_TEL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxFACTORY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxADDRESS2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxADDRESS1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOFFICE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCUST_ABV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCUST_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
End Class
