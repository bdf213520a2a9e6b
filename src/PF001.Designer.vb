<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PF001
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PF001))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMAT_NO = New JALTETRA.textboxSearchPFRF
        Me.ChkCANCEL = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.LblMAT_CODE = New DevExpress.XtraEditors.LabelControl
        Me.TbxMAT_CODE = New DevExpress.XtraEditors.TextEdit
        Me.LblMAT_SPEC = New DevExpress.XtraEditors.LabelControl
        Me.TbxMAT_SPEC = New DevExpress.XtraEditors.TextEdit
        Me.LblSIZE = New DevExpress.XtraEditors.LabelControl
        Me.TbxSIZE = New DevExpress.XtraEditors.TextEdit
        Me.LblCONTRACT_NO = New DevExpress.XtraEditors.LabelControl
        Me.TbxCONTRACT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LblLC_NO = New DevExpress.XtraEditors.LabelControl
        Me.TbxLC_NO = New DevExpress.XtraEditors.TextEdit
        Me.LblHEAT_NO = New DevExpress.XtraEditors.LabelControl
        Me.TbxHEAT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LblIN_TYPE = New DevExpress.XtraEditors.LabelControl
        Me.TbxIN_TYPE = New DevExpress.XtraEditors.TextEdit
        Me.LblIN_FLAG = New DevExpress.XtraEditors.LabelControl
        Me.TbxIN_FLAG = New DevExpress.XtraEditors.TextEdit
        Me.LblIN_DATE = New DevExpress.XtraEditors.LabelControl
        Me.TbxIN_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LblWL_DATE = New DevExpress.XtraEditors.LabelControl
        Me.TbxWL_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LblIN_QTY = New DevExpress.XtraEditors.LabelControl
        Me.TbxIN_QTY = New DevExpress.XtraEditors.TextEdit
        Me.LblIN_WT = New DevExpress.XtraEditors.LabelControl
        Me.TbxIN_WT = New DevExpress.XtraEditors.TextEdit
        Me.LblMATERIAL_COST = New DevExpress.XtraEditors.LabelControl
        Me.TbxMATERIAL_COST = New DevExpress.XtraEditors.TextEdit
        Me.ChkCONSIGN_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.BtnFind = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCANCEL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxMAT_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAT_SPEC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLC_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHEAT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIN_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIN_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWL_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIN_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIN_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMATERIAL_COST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl3.Size = New System.Drawing.Size(891, 50)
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
        Me.LblHeaderName.Size = New System.Drawing.Size(720, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "PF001 MOTHER COIL"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.TbxMAT_NO)
        Me.PanelControl2.Controls.Add(Me.ChkCANCEL)
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Location = New System.Drawing.Point(9, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(870, 43)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(40, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Mat No :"
        '
        'TbxMAT_NO
        '
        Me.TbxMAT_NO.Location = New System.Drawing.Point(146, 11)
        Me.TbxMAT_NO.Name = "TbxMAT_NO"
        Me.TbxMAT_NO.Size = New System.Drawing.Size(160, 22)
        Me.TbxMAT_NO.TabIndex = 1
        '
        'ChkCANCEL
        '
        Me.ChkCANCEL.Location = New System.Drawing.Point(767, 12)
        Me.ChkCANCEL.Name = "ChkCANCEL"
        Me.ChkCANCEL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCANCEL.Properties.Appearance.Options.UseFont = True
        Me.ChkCANCEL.Properties.Caption = "Cancelled"
        Me.ChkCANCEL.Properties.ReadOnly = True
        Me.ChkCANCEL.Size = New System.Drawing.Size(90, 21)
        Me.ChkCANCEL.TabIndex = 2
        Me.ChkCANCEL.TabStop = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LblMAT_CODE)
        Me.GroupControl2.Controls.Add(Me.TbxMAT_CODE)
        Me.GroupControl2.Controls.Add(Me.LblMAT_SPEC)
        Me.GroupControl2.Controls.Add(Me.TbxMAT_SPEC)
        Me.GroupControl2.Controls.Add(Me.LblSIZE)
        Me.GroupControl2.Controls.Add(Me.TbxSIZE)
        Me.GroupControl2.Controls.Add(Me.LblCONTRACT_NO)
        Me.GroupControl2.Controls.Add(Me.TbxCONTRACT_NO)
        Me.GroupControl2.Controls.Add(Me.LblLC_NO)
        Me.GroupControl2.Controls.Add(Me.TbxLC_NO)
        Me.GroupControl2.Controls.Add(Me.LblHEAT_NO)
        Me.GroupControl2.Controls.Add(Me.TbxHEAT_NO)
        Me.GroupControl2.Controls.Add(Me.LblIN_TYPE)
        Me.GroupControl2.Controls.Add(Me.TbxIN_TYPE)
        Me.GroupControl2.Controls.Add(Me.LblIN_FLAG)
        Me.GroupControl2.Controls.Add(Me.TbxIN_FLAG)
        Me.GroupControl2.Controls.Add(Me.LblIN_DATE)
        Me.GroupControl2.Controls.Add(Me.TbxIN_DATE)
        Me.GroupControl2.Controls.Add(Me.LblWL_DATE)
        Me.GroupControl2.Controls.Add(Me.TbxWL_DATE)
        Me.GroupControl2.Controls.Add(Me.LblIN_QTY)
        Me.GroupControl2.Controls.Add(Me.TbxIN_QTY)
        Me.GroupControl2.Controls.Add(Me.LblIN_WT)
        Me.GroupControl2.Controls.Add(Me.TbxIN_WT)
        Me.GroupControl2.Controls.Add(Me.LblMATERIAL_COST)
        Me.GroupControl2.Controls.Add(Me.TbxMATERIAL_COST)
        Me.GroupControl2.Controls.Add(Me.ChkCONSIGN_FLAG)
        Me.GroupControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Location = New System.Drawing.Point(9, 105)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(870, 400)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "GroupControl2"
        '
        'LblMAT_CODE
        '
        Me.LblMAT_CODE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMAT_CODE.Appearance.Options.UseFont = True
        Me.LblMAT_CODE.Location = New System.Drawing.Point(20, 23)
        Me.LblMAT_CODE.Name = "LblMAT_CODE"
        Me.LblMAT_CODE.Size = New System.Drawing.Size(140, 16)
        Me.LblMAT_CODE.TabIndex = 0
        Me.LblMAT_CODE.Text = "Mat Code :"
        '
        'TbxMAT_CODE
        '
        Me.TbxMAT_CODE.EnterMoveNextControl = True
        Me.TbxMAT_CODE.Location = New System.Drawing.Point(170, 20)
        Me.TbxMAT_CODE.Name = "TbxMAT_CODE"
        Me.TbxMAT_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMAT_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxMAT_CODE.Properties.ReadOnly = True
        Me.TbxMAT_CODE.Size = New System.Drawing.Size(220, 22)
        Me.TbxMAT_CODE.TabIndex = 1
        '
        'LblMAT_SPEC
        '
        Me.LblMAT_SPEC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMAT_SPEC.Appearance.Options.UseFont = True
        Me.LblMAT_SPEC.Location = New System.Drawing.Point(20, 53)
        Me.LblMAT_SPEC.Name = "LblMAT_SPEC"
        Me.LblMAT_SPEC.Size = New System.Drawing.Size(140, 16)
        Me.LblMAT_SPEC.TabIndex = 2
        Me.LblMAT_SPEC.Text = "Mat Spec :"
        '
        'TbxMAT_SPEC
        '
        Me.TbxMAT_SPEC.EnterMoveNextControl = True
        Me.TbxMAT_SPEC.Location = New System.Drawing.Point(170, 50)
        Me.TbxMAT_SPEC.Name = "TbxMAT_SPEC"
        Me.TbxMAT_SPEC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMAT_SPEC.Properties.Appearance.Options.UseFont = True
        Me.TbxMAT_SPEC.Properties.ReadOnly = True
        Me.TbxMAT_SPEC.Size = New System.Drawing.Size(220, 22)
        Me.TbxMAT_SPEC.TabIndex = 3
        '
        'LblSIZE
        '
        Me.LblSIZE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSIZE.Appearance.Options.UseFont = True
        Me.LblSIZE.Location = New System.Drawing.Point(20, 83)
        Me.LblSIZE.Name = "LblSIZE"
        Me.LblSIZE.Size = New System.Drawing.Size(140, 16)
        Me.LblSIZE.TabIndex = 4
        Me.LblSIZE.Text = "Size :"
        '
        'TbxSIZE
        '
        Me.TbxSIZE.EnterMoveNextControl = True
        Me.TbxSIZE.Location = New System.Drawing.Point(170, 80)
        Me.TbxSIZE.Name = "TbxSIZE"
        Me.TbxSIZE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSIZE.Properties.Appearance.Options.UseFont = True
        Me.TbxSIZE.Properties.ReadOnly = True
        Me.TbxSIZE.Size = New System.Drawing.Size(220, 22)
        Me.TbxSIZE.TabIndex = 5
        '
        'LblCONTRACT_NO
        '
        Me.LblCONTRACT_NO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCONTRACT_NO.Appearance.Options.UseFont = True
        Me.LblCONTRACT_NO.Location = New System.Drawing.Point(20, 113)
        Me.LblCONTRACT_NO.Name = "LblCONTRACT_NO"
        Me.LblCONTRACT_NO.Size = New System.Drawing.Size(140, 16)
        Me.LblCONTRACT_NO.TabIndex = 6
        Me.LblCONTRACT_NO.Text = "Contract No :"
        '
        'TbxCONTRACT_NO
        '
        Me.TbxCONTRACT_NO.EnterMoveNextControl = True
        Me.TbxCONTRACT_NO.Location = New System.Drawing.Point(170, 110)
        Me.TbxCONTRACT_NO.Name = "TbxCONTRACT_NO"
        Me.TbxCONTRACT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCONTRACT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxCONTRACT_NO.Properties.ReadOnly = True
        Me.TbxCONTRACT_NO.Size = New System.Drawing.Size(220, 22)
        Me.TbxCONTRACT_NO.TabIndex = 7
        '
        'LblLC_NO
        '
        Me.LblLC_NO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLC_NO.Appearance.Options.UseFont = True
        Me.LblLC_NO.Location = New System.Drawing.Point(20, 143)
        Me.LblLC_NO.Name = "LblLC_NO"
        Me.LblLC_NO.Size = New System.Drawing.Size(140, 16)
        Me.LblLC_NO.TabIndex = 8
        Me.LblLC_NO.Text = "L/C No :"
        '
        'TbxLC_NO
        '
        Me.TbxLC_NO.EnterMoveNextControl = True
        Me.TbxLC_NO.Location = New System.Drawing.Point(170, 140)
        Me.TbxLC_NO.Name = "TbxLC_NO"
        Me.TbxLC_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLC_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxLC_NO.Properties.ReadOnly = True
        Me.TbxLC_NO.Size = New System.Drawing.Size(220, 22)
        Me.TbxLC_NO.TabIndex = 9
        '
        'LblHEAT_NO
        '
        Me.LblHEAT_NO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHEAT_NO.Appearance.Options.UseFont = True
        Me.LblHEAT_NO.Location = New System.Drawing.Point(20, 173)
        Me.LblHEAT_NO.Name = "LblHEAT_NO"
        Me.LblHEAT_NO.Size = New System.Drawing.Size(140, 16)
        Me.LblHEAT_NO.TabIndex = 10
        Me.LblHEAT_NO.Text = "Heat No :"
        '
        'TbxHEAT_NO
        '
        Me.TbxHEAT_NO.EnterMoveNextControl = True
        Me.TbxHEAT_NO.Location = New System.Drawing.Point(170, 170)
        Me.TbxHEAT_NO.Name = "TbxHEAT_NO"
        Me.TbxHEAT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxHEAT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxHEAT_NO.Properties.ReadOnly = True
        Me.TbxHEAT_NO.Size = New System.Drawing.Size(220, 22)
        Me.TbxHEAT_NO.TabIndex = 11
        '
        'LblIN_TYPE
        '
        Me.LblIN_TYPE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIN_TYPE.Appearance.Options.UseFont = True
        Me.LblIN_TYPE.Location = New System.Drawing.Point(20, 203)
        Me.LblIN_TYPE.Name = "LblIN_TYPE"
        Me.LblIN_TYPE.Size = New System.Drawing.Size(140, 16)
        Me.LblIN_TYPE.TabIndex = 12
        Me.LblIN_TYPE.Text = "In Type :"
        '
        'TbxIN_TYPE
        '
        Me.TbxIN_TYPE.EnterMoveNextControl = True
        Me.TbxIN_TYPE.Location = New System.Drawing.Point(170, 200)
        Me.TbxIN_TYPE.Name = "TbxIN_TYPE"
        Me.TbxIN_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIN_TYPE.Properties.Appearance.Options.UseFont = True
        Me.TbxIN_TYPE.Properties.ReadOnly = True
        Me.TbxIN_TYPE.Size = New System.Drawing.Size(220, 22)
        Me.TbxIN_TYPE.TabIndex = 13
        '
        'LblIN_FLAG
        '
        Me.LblIN_FLAG.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIN_FLAG.Appearance.Options.UseFont = True
        Me.LblIN_FLAG.Location = New System.Drawing.Point(450, 23)
        Me.LblIN_FLAG.Name = "LblIN_FLAG"
        Me.LblIN_FLAG.Size = New System.Drawing.Size(140, 16)
        Me.LblIN_FLAG.TabIndex = 14
        Me.LblIN_FLAG.Text = "In Flag :"
        '
        'TbxIN_FLAG
        '
        Me.TbxIN_FLAG.EnterMoveNextControl = True
        Me.TbxIN_FLAG.Location = New System.Drawing.Point(600, 20)
        Me.TbxIN_FLAG.Name = "TbxIN_FLAG"
        Me.TbxIN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.TbxIN_FLAG.Properties.ReadOnly = True
        Me.TbxIN_FLAG.Size = New System.Drawing.Size(220, 22)
        Me.TbxIN_FLAG.TabIndex = 15
        '
        'LblIN_DATE
        '
        Me.LblIN_DATE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIN_DATE.Appearance.Options.UseFont = True
        Me.LblIN_DATE.Location = New System.Drawing.Point(450, 53)
        Me.LblIN_DATE.Name = "LblIN_DATE"
        Me.LblIN_DATE.Size = New System.Drawing.Size(140, 16)
        Me.LblIN_DATE.TabIndex = 16
        Me.LblIN_DATE.Text = "In Date :"
        '
        'TbxIN_DATE
        '
        Me.TbxIN_DATE.EnterMoveNextControl = True
        Me.TbxIN_DATE.Location = New System.Drawing.Point(600, 50)
        Me.TbxIN_DATE.Name = "TbxIN_DATE"
        Me.TbxIN_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIN_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxIN_DATE.Properties.ReadOnly = True
        Me.TbxIN_DATE.Size = New System.Drawing.Size(220, 22)
        Me.TbxIN_DATE.TabIndex = 17
        '
        'LblWL_DATE
        '
        Me.LblWL_DATE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWL_DATE.Appearance.Options.UseFont = True
        Me.LblWL_DATE.Location = New System.Drawing.Point(450, 83)
        Me.LblWL_DATE.Name = "LblWL_DATE"
        Me.LblWL_DATE.Size = New System.Drawing.Size(140, 16)
        Me.LblWL_DATE.TabIndex = 18
        Me.LblWL_DATE.Text = "W/L Date :"
        '
        'TbxWL_DATE
        '
        Me.TbxWL_DATE.EnterMoveNextControl = True
        Me.TbxWL_DATE.Location = New System.Drawing.Point(600, 80)
        Me.TbxWL_DATE.Name = "TbxWL_DATE"
        Me.TbxWL_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxWL_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxWL_DATE.Properties.ReadOnly = True
        Me.TbxWL_DATE.Size = New System.Drawing.Size(220, 22)
        Me.TbxWL_DATE.TabIndex = 19
        '
        'LblIN_QTY
        '
        Me.LblIN_QTY.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIN_QTY.Appearance.Options.UseFont = True
        Me.LblIN_QTY.Location = New System.Drawing.Point(450, 113)
        Me.LblIN_QTY.Name = "LblIN_QTY"
        Me.LblIN_QTY.Size = New System.Drawing.Size(140, 16)
        Me.LblIN_QTY.TabIndex = 20
        Me.LblIN_QTY.Text = "In Qty :"
        '
        'TbxIN_QTY
        '
        Me.TbxIN_QTY.EnterMoveNextControl = True
        Me.TbxIN_QTY.Location = New System.Drawing.Point(600, 110)
        Me.TbxIN_QTY.Name = "TbxIN_QTY"
        Me.TbxIN_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIN_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxIN_QTY.Properties.ReadOnly = True
        Me.TbxIN_QTY.Size = New System.Drawing.Size(220, 22)
        Me.TbxIN_QTY.TabIndex = 21
        '
        'LblIN_WT
        '
        Me.LblIN_WT.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIN_WT.Appearance.Options.UseFont = True
        Me.LblIN_WT.Location = New System.Drawing.Point(450, 143)
        Me.LblIN_WT.Name = "LblIN_WT"
        Me.LblIN_WT.Size = New System.Drawing.Size(140, 16)
        Me.LblIN_WT.TabIndex = 22
        Me.LblIN_WT.Text = "In Weight :"
        '
        'TbxIN_WT
        '
        Me.TbxIN_WT.EnterMoveNextControl = True
        Me.TbxIN_WT.Location = New System.Drawing.Point(600, 140)
        Me.TbxIN_WT.Name = "TbxIN_WT"
        Me.TbxIN_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIN_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxIN_WT.Properties.ReadOnly = True
        Me.TbxIN_WT.Size = New System.Drawing.Size(220, 22)
        Me.TbxIN_WT.TabIndex = 23
        '
        'LblMATERIAL_COST
        '
        Me.LblMATERIAL_COST.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMATERIAL_COST.Appearance.Options.UseFont = True
        Me.LblMATERIAL_COST.Location = New System.Drawing.Point(450, 173)
        Me.LblMATERIAL_COST.Name = "LblMATERIAL_COST"
        Me.LblMATERIAL_COST.Size = New System.Drawing.Size(140, 16)
        Me.LblMATERIAL_COST.TabIndex = 24
        Me.LblMATERIAL_COST.Text = "Material Cost :"
        '
        'TbxMATERIAL_COST
        '
        Me.TbxMATERIAL_COST.EnterMoveNextControl = True
        Me.TbxMATERIAL_COST.Location = New System.Drawing.Point(600, 170)
        Me.TbxMATERIAL_COST.Name = "TbxMATERIAL_COST"
        Me.TbxMATERIAL_COST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMATERIAL_COST.Properties.Appearance.Options.UseFont = True
        Me.TbxMATERIAL_COST.Properties.ReadOnly = True
        Me.TbxMATERIAL_COST.Size = New System.Drawing.Size(220, 22)
        Me.TbxMATERIAL_COST.TabIndex = 25
        '
        'ChkCONSIGN_FLAG
        '
        Me.ChkCONSIGN_FLAG.Location = New System.Drawing.Point(170, 240)
        Me.ChkCONSIGN_FLAG.Name = "ChkCONSIGN_FLAG"
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCONSIGN_FLAG.Properties.Caption = "Consignment"
        Me.ChkCONSIGN_FLAG.Properties.ReadOnly = True
        Me.ChkCONSIGN_FLAG.Size = New System.Drawing.Size(180, 21)
        Me.ChkCONSIGN_FLAG.TabIndex = 26
        '
        'BtnFind
        '
        Me.BtnFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFind.Location = New System.Drawing.Point(683, 517)
        Me.BtnFind.Name = "BtnFind"
        Me.BtnFind.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFind.Appearance.Options.UseFont = True
        Me.BtnFind.Image = CType(resources.GetObject("BtnFind.Image"), System.Drawing.Image)
        Me.BtnFind.Size = New System.Drawing.Size(95, 39)
        Me.BtnFind.TabIndex = 3
        Me.BtnFind.Text = "FIND"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Location = New System.Drawing.Point(784, 517)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "CLEAR"
        '
        'PF001
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 569)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.BtnFind)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "PF001"
        Me.Text = "PF001 MOTHER COIL"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ChkCANCEL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TbxMAT_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAT_SPEC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLC_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHEAT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIN_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIN_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWL_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIN_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIN_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMATERIAL_COST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMAT_NO As JALTETRA.textboxSearchPFRF
    Friend WithEvents ChkCANCEL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LblMAT_CODE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMAT_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblMAT_SPEC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMAT_SPEC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblSIZE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxSIZE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCONTRACT_NO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCONTRACT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblLC_NO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxLC_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblHEAT_NO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxHEAT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblIN_TYPE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIN_TYPE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblIN_FLAG As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIN_FLAG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblIN_DATE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIN_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblWL_DATE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxWL_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblIN_QTY As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIN_QTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblIN_WT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIN_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblMATERIAL_COST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMATERIAL_COST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkCONSIGN_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BtnFind As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
End Class
