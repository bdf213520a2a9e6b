<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PF005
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PF005))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPACK_NO = New JALTETRA.textboxSearchPFRF
        Me.ChkCANCEL = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.LblMAT_NO = New DevExpress.XtraEditors.LabelControl
        Me.TbxMAT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LblMAT_CODE = New DevExpress.XtraEditors.LabelControl
        Me.TbxMAT_CODE = New DevExpress.XtraEditors.TextEdit
        Me.LblMAT_SPEC = New DevExpress.XtraEditors.LabelControl
        Me.TbxMAT_SPEC = New DevExpress.XtraEditors.TextEdit
        Me.LblSIZE = New DevExpress.XtraEditors.LabelControl
        Me.TbxSIZE = New DevExpress.XtraEditors.TextEdit
        Me.LblPART_CODE = New DevExpress.XtraEditors.LabelControl
        Me.TbxPART_CODE = New DevExpress.XtraEditors.TextEdit
        Me.LblCONTRACT_NO = New DevExpress.XtraEditors.LabelControl
        Me.TbxCONTRACT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LblCUST_CODE = New DevExpress.XtraEditors.LabelControl
        Me.TbxCUST_CODE = New DevExpress.XtraEditors.TextEdit
        Me.LblNEW_SPEC = New DevExpress.XtraEditors.LabelControl
        Me.TbxNEW_SPEC = New DevExpress.XtraEditors.TextEdit
        Me.LblNEW_SIZE = New DevExpress.XtraEditors.LabelControl
        Me.TbxNEW_SIZE = New DevExpress.XtraEditors.TextEdit
        Me.LblIN_DATE = New DevExpress.XtraEditors.LabelControl
        Me.TbxIN_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LblIN_QTY = New DevExpress.XtraEditors.LabelControl
        Me.TbxIN_QTY = New DevExpress.XtraEditors.TextEdit
        Me.LblIN_WT = New DevExpress.XtraEditors.LabelControl
        Me.TbxIN_WT = New DevExpress.XtraEditors.TextEdit
        Me.LblREMAIN_QTY = New DevExpress.XtraEditors.LabelControl
        Me.TbxREMAIN_QTY = New DevExpress.XtraEditors.TextEdit
        Me.LblREMAIN_WT = New DevExpress.XtraEditors.LabelControl
        Me.TbxREMAIN_WT = New DevExpress.XtraEditors.TextEdit
        Me.LblWH_CODE = New DevExpress.XtraEditors.LabelControl
        Me.TbxWH_CODE = New DevExpress.XtraEditors.TextEdit
        Me.LblOUT_NO = New DevExpress.XtraEditors.LabelControl
        Me.TbxOUT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LblOUT_FLAG = New DevExpress.XtraEditors.LabelControl
        Me.TbxOUT_FLAG = New DevExpress.XtraEditors.TextEdit
        Me.LblOUT_MC = New DevExpress.XtraEditors.LabelControl
        Me.TbxOUT_MC = New DevExpress.XtraEditors.TextEdit
        Me.LblMATERIAL_COST = New DevExpress.XtraEditors.LabelControl
        Me.TbxMATERIAL_COST = New DevExpress.XtraEditors.TextEdit
        Me.ChkCHGSPEC_FLAG = New DevExpress.XtraEditors.CheckEdit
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
        CType(Me.TbxMAT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAT_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAT_SPEC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPART_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNEW_SPEC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNEW_SIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIN_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIN_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIN_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREMAIN_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREMAIN_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWH_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOUT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOUT_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOUT_MC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMATERIAL_COST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCHGSPEC_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblHeaderName.Text = "PF005 FINISH GOODS"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.TbxPACK_NO)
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
        Me.LabelControl2.Text = "Pack No :"
        '
        'TbxPACK_NO
        '
        Me.TbxPACK_NO.Location = New System.Drawing.Point(146, 11)
        Me.TbxPACK_NO.Name = "TbxPACK_NO"
        Me.TbxPACK_NO.Size = New System.Drawing.Size(160, 22)
        Me.TbxPACK_NO.TabIndex = 1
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
        Me.GroupControl2.Controls.Add(Me.LblMAT_NO)
        Me.GroupControl2.Controls.Add(Me.TbxMAT_NO)
        Me.GroupControl2.Controls.Add(Me.LblMAT_CODE)
        Me.GroupControl2.Controls.Add(Me.TbxMAT_CODE)
        Me.GroupControl2.Controls.Add(Me.LblMAT_SPEC)
        Me.GroupControl2.Controls.Add(Me.TbxMAT_SPEC)
        Me.GroupControl2.Controls.Add(Me.LblSIZE)
        Me.GroupControl2.Controls.Add(Me.TbxSIZE)
        Me.GroupControl2.Controls.Add(Me.LblPART_CODE)
        Me.GroupControl2.Controls.Add(Me.TbxPART_CODE)
        Me.GroupControl2.Controls.Add(Me.LblCONTRACT_NO)
        Me.GroupControl2.Controls.Add(Me.TbxCONTRACT_NO)
        Me.GroupControl2.Controls.Add(Me.LblCUST_CODE)
        Me.GroupControl2.Controls.Add(Me.TbxCUST_CODE)
        Me.GroupControl2.Controls.Add(Me.LblNEW_SPEC)
        Me.GroupControl2.Controls.Add(Me.TbxNEW_SPEC)
        Me.GroupControl2.Controls.Add(Me.LblNEW_SIZE)
        Me.GroupControl2.Controls.Add(Me.TbxNEW_SIZE)
        Me.GroupControl2.Controls.Add(Me.LblIN_DATE)
        Me.GroupControl2.Controls.Add(Me.TbxIN_DATE)
        Me.GroupControl2.Controls.Add(Me.LblIN_QTY)
        Me.GroupControl2.Controls.Add(Me.TbxIN_QTY)
        Me.GroupControl2.Controls.Add(Me.LblIN_WT)
        Me.GroupControl2.Controls.Add(Me.TbxIN_WT)
        Me.GroupControl2.Controls.Add(Me.LblREMAIN_QTY)
        Me.GroupControl2.Controls.Add(Me.TbxREMAIN_QTY)
        Me.GroupControl2.Controls.Add(Me.LblREMAIN_WT)
        Me.GroupControl2.Controls.Add(Me.TbxREMAIN_WT)
        Me.GroupControl2.Controls.Add(Me.LblWH_CODE)
        Me.GroupControl2.Controls.Add(Me.TbxWH_CODE)
        Me.GroupControl2.Controls.Add(Me.LblOUT_NO)
        Me.GroupControl2.Controls.Add(Me.TbxOUT_NO)
        Me.GroupControl2.Controls.Add(Me.LblOUT_FLAG)
        Me.GroupControl2.Controls.Add(Me.TbxOUT_FLAG)
        Me.GroupControl2.Controls.Add(Me.LblOUT_MC)
        Me.GroupControl2.Controls.Add(Me.TbxOUT_MC)
        Me.GroupControl2.Controls.Add(Me.LblMATERIAL_COST)
        Me.GroupControl2.Controls.Add(Me.TbxMATERIAL_COST)
        Me.GroupControl2.Controls.Add(Me.ChkCHGSPEC_FLAG)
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
        'LblMAT_NO
        '
        Me.LblMAT_NO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMAT_NO.Appearance.Options.UseFont = True
        Me.LblMAT_NO.Location = New System.Drawing.Point(20, 23)
        Me.LblMAT_NO.Name = "LblMAT_NO"
        Me.LblMAT_NO.Size = New System.Drawing.Size(140, 16)
        Me.LblMAT_NO.TabIndex = 0
        Me.LblMAT_NO.Text = "Mat No :"
        '
        'TbxMAT_NO
        '
        Me.TbxMAT_NO.EnterMoveNextControl = True
        Me.TbxMAT_NO.Location = New System.Drawing.Point(170, 20)
        Me.TbxMAT_NO.Name = "TbxMAT_NO"
        Me.TbxMAT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMAT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxMAT_NO.Properties.ReadOnly = True
        Me.TbxMAT_NO.Size = New System.Drawing.Size(220, 22)
        Me.TbxMAT_NO.TabIndex = 1
        '
        'LblMAT_CODE
        '
        Me.LblMAT_CODE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMAT_CODE.Appearance.Options.UseFont = True
        Me.LblMAT_CODE.Location = New System.Drawing.Point(20, 53)
        Me.LblMAT_CODE.Name = "LblMAT_CODE"
        Me.LblMAT_CODE.Size = New System.Drawing.Size(140, 16)
        Me.LblMAT_CODE.TabIndex = 2
        Me.LblMAT_CODE.Text = "Mat Code :"
        '
        'TbxMAT_CODE
        '
        Me.TbxMAT_CODE.EnterMoveNextControl = True
        Me.TbxMAT_CODE.Location = New System.Drawing.Point(170, 50)
        Me.TbxMAT_CODE.Name = "TbxMAT_CODE"
        Me.TbxMAT_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMAT_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxMAT_CODE.Properties.ReadOnly = True
        Me.TbxMAT_CODE.Size = New System.Drawing.Size(220, 22)
        Me.TbxMAT_CODE.TabIndex = 3
        '
        'LblMAT_SPEC
        '
        Me.LblMAT_SPEC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMAT_SPEC.Appearance.Options.UseFont = True
        Me.LblMAT_SPEC.Location = New System.Drawing.Point(20, 83)
        Me.LblMAT_SPEC.Name = "LblMAT_SPEC"
        Me.LblMAT_SPEC.Size = New System.Drawing.Size(140, 16)
        Me.LblMAT_SPEC.TabIndex = 4
        Me.LblMAT_SPEC.Text = "Mat Spec :"
        '
        'TbxMAT_SPEC
        '
        Me.TbxMAT_SPEC.EnterMoveNextControl = True
        Me.TbxMAT_SPEC.Location = New System.Drawing.Point(170, 80)
        Me.TbxMAT_SPEC.Name = "TbxMAT_SPEC"
        Me.TbxMAT_SPEC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMAT_SPEC.Properties.Appearance.Options.UseFont = True
        Me.TbxMAT_SPEC.Properties.ReadOnly = True
        Me.TbxMAT_SPEC.Size = New System.Drawing.Size(220, 22)
        Me.TbxMAT_SPEC.TabIndex = 5
        '
        'LblSIZE
        '
        Me.LblSIZE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSIZE.Appearance.Options.UseFont = True
        Me.LblSIZE.Location = New System.Drawing.Point(20, 113)
        Me.LblSIZE.Name = "LblSIZE"
        Me.LblSIZE.Size = New System.Drawing.Size(140, 16)
        Me.LblSIZE.TabIndex = 6
        Me.LblSIZE.Text = "Size :"
        '
        'TbxSIZE
        '
        Me.TbxSIZE.EnterMoveNextControl = True
        Me.TbxSIZE.Location = New System.Drawing.Point(170, 110)
        Me.TbxSIZE.Name = "TbxSIZE"
        Me.TbxSIZE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSIZE.Properties.Appearance.Options.UseFont = True
        Me.TbxSIZE.Properties.ReadOnly = True
        Me.TbxSIZE.Size = New System.Drawing.Size(220, 22)
        Me.TbxSIZE.TabIndex = 7
        '
        'LblPART_CODE
        '
        Me.LblPART_CODE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPART_CODE.Appearance.Options.UseFont = True
        Me.LblPART_CODE.Location = New System.Drawing.Point(20, 143)
        Me.LblPART_CODE.Name = "LblPART_CODE"
        Me.LblPART_CODE.Size = New System.Drawing.Size(140, 16)
        Me.LblPART_CODE.TabIndex = 8
        Me.LblPART_CODE.Text = "Part Code :"
        '
        'TbxPART_CODE
        '
        Me.TbxPART_CODE.EnterMoveNextControl = True
        Me.TbxPART_CODE.Location = New System.Drawing.Point(170, 140)
        Me.TbxPART_CODE.Name = "TbxPART_CODE"
        Me.TbxPART_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPART_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxPART_CODE.Properties.ReadOnly = True
        Me.TbxPART_CODE.Size = New System.Drawing.Size(220, 22)
        Me.TbxPART_CODE.TabIndex = 9
        '
        'LblCONTRACT_NO
        '
        Me.LblCONTRACT_NO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCONTRACT_NO.Appearance.Options.UseFont = True
        Me.LblCONTRACT_NO.Location = New System.Drawing.Point(20, 173)
        Me.LblCONTRACT_NO.Name = "LblCONTRACT_NO"
        Me.LblCONTRACT_NO.Size = New System.Drawing.Size(140, 16)
        Me.LblCONTRACT_NO.TabIndex = 10
        Me.LblCONTRACT_NO.Text = "Contract No :"
        '
        'TbxCONTRACT_NO
        '
        Me.TbxCONTRACT_NO.EnterMoveNextControl = True
        Me.TbxCONTRACT_NO.Location = New System.Drawing.Point(170, 170)
        Me.TbxCONTRACT_NO.Name = "TbxCONTRACT_NO"
        Me.TbxCONTRACT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCONTRACT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxCONTRACT_NO.Properties.ReadOnly = True
        Me.TbxCONTRACT_NO.Size = New System.Drawing.Size(220, 22)
        Me.TbxCONTRACT_NO.TabIndex = 11
        '
        'LblCUST_CODE
        '
        Me.LblCUST_CODE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCUST_CODE.Appearance.Options.UseFont = True
        Me.LblCUST_CODE.Location = New System.Drawing.Point(20, 203)
        Me.LblCUST_CODE.Name = "LblCUST_CODE"
        Me.LblCUST_CODE.Size = New System.Drawing.Size(140, 16)
        Me.LblCUST_CODE.TabIndex = 12
        Me.LblCUST_CODE.Text = "Cust Code :"
        '
        'TbxCUST_CODE
        '
        Me.TbxCUST_CODE.EnterMoveNextControl = True
        Me.TbxCUST_CODE.Location = New System.Drawing.Point(170, 200)
        Me.TbxCUST_CODE.Name = "TbxCUST_CODE"
        Me.TbxCUST_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_CODE.Properties.ReadOnly = True
        Me.TbxCUST_CODE.Size = New System.Drawing.Size(220, 22)
        Me.TbxCUST_CODE.TabIndex = 13
        '
        'LblNEW_SPEC
        '
        Me.LblNEW_SPEC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNEW_SPEC.Appearance.Options.UseFont = True
        Me.LblNEW_SPEC.Location = New System.Drawing.Point(20, 233)
        Me.LblNEW_SPEC.Name = "LblNEW_SPEC"
        Me.LblNEW_SPEC.Size = New System.Drawing.Size(140, 16)
        Me.LblNEW_SPEC.TabIndex = 14
        Me.LblNEW_SPEC.Text = "New Spec :"
        '
        'TbxNEW_SPEC
        '
        Me.TbxNEW_SPEC.EnterMoveNextControl = True
        Me.TbxNEW_SPEC.Location = New System.Drawing.Point(170, 230)
        Me.TbxNEW_SPEC.Name = "TbxNEW_SPEC"
        Me.TbxNEW_SPEC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxNEW_SPEC.Properties.Appearance.Options.UseFont = True
        Me.TbxNEW_SPEC.Properties.ReadOnly = True
        Me.TbxNEW_SPEC.Size = New System.Drawing.Size(220, 22)
        Me.TbxNEW_SPEC.TabIndex = 15
        '
        'LblNEW_SIZE
        '
        Me.LblNEW_SIZE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNEW_SIZE.Appearance.Options.UseFont = True
        Me.LblNEW_SIZE.Location = New System.Drawing.Point(20, 263)
        Me.LblNEW_SIZE.Name = "LblNEW_SIZE"
        Me.LblNEW_SIZE.Size = New System.Drawing.Size(140, 16)
        Me.LblNEW_SIZE.TabIndex = 16
        Me.LblNEW_SIZE.Text = "New Size :"
        '
        'TbxNEW_SIZE
        '
        Me.TbxNEW_SIZE.EnterMoveNextControl = True
        Me.TbxNEW_SIZE.Location = New System.Drawing.Point(170, 260)
        Me.TbxNEW_SIZE.Name = "TbxNEW_SIZE"
        Me.TbxNEW_SIZE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxNEW_SIZE.Properties.Appearance.Options.UseFont = True
        Me.TbxNEW_SIZE.Properties.ReadOnly = True
        Me.TbxNEW_SIZE.Size = New System.Drawing.Size(220, 22)
        Me.TbxNEW_SIZE.TabIndex = 17
        '
        'LblIN_DATE
        '
        Me.LblIN_DATE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIN_DATE.Appearance.Options.UseFont = True
        Me.LblIN_DATE.Location = New System.Drawing.Point(20, 293)
        Me.LblIN_DATE.Name = "LblIN_DATE"
        Me.LblIN_DATE.Size = New System.Drawing.Size(140, 16)
        Me.LblIN_DATE.TabIndex = 18
        Me.LblIN_DATE.Text = "In Date :"
        '
        'TbxIN_DATE
        '
        Me.TbxIN_DATE.EnterMoveNextControl = True
        Me.TbxIN_DATE.Location = New System.Drawing.Point(170, 290)
        Me.TbxIN_DATE.Name = "TbxIN_DATE"
        Me.TbxIN_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIN_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxIN_DATE.Properties.ReadOnly = True
        Me.TbxIN_DATE.Size = New System.Drawing.Size(220, 22)
        Me.TbxIN_DATE.TabIndex = 19
        '
        'LblIN_QTY
        '
        Me.LblIN_QTY.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIN_QTY.Appearance.Options.UseFont = True
        Me.LblIN_QTY.Location = New System.Drawing.Point(450, 23)
        Me.LblIN_QTY.Name = "LblIN_QTY"
        Me.LblIN_QTY.Size = New System.Drawing.Size(140, 16)
        Me.LblIN_QTY.TabIndex = 20
        Me.LblIN_QTY.Text = "In Qty :"
        '
        'TbxIN_QTY
        '
        Me.TbxIN_QTY.EnterMoveNextControl = True
        Me.TbxIN_QTY.Location = New System.Drawing.Point(600, 20)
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
        Me.LblIN_WT.Location = New System.Drawing.Point(450, 53)
        Me.LblIN_WT.Name = "LblIN_WT"
        Me.LblIN_WT.Size = New System.Drawing.Size(140, 16)
        Me.LblIN_WT.TabIndex = 22
        Me.LblIN_WT.Text = "In Weight :"
        '
        'TbxIN_WT
        '
        Me.TbxIN_WT.EnterMoveNextControl = True
        Me.TbxIN_WT.Location = New System.Drawing.Point(600, 50)
        Me.TbxIN_WT.Name = "TbxIN_WT"
        Me.TbxIN_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxIN_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxIN_WT.Properties.ReadOnly = True
        Me.TbxIN_WT.Size = New System.Drawing.Size(220, 22)
        Me.TbxIN_WT.TabIndex = 23
        '
        'LblREMAIN_QTY
        '
        Me.LblREMAIN_QTY.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblREMAIN_QTY.Appearance.Options.UseFont = True
        Me.LblREMAIN_QTY.Location = New System.Drawing.Point(450, 83)
        Me.LblREMAIN_QTY.Name = "LblREMAIN_QTY"
        Me.LblREMAIN_QTY.Size = New System.Drawing.Size(140, 16)
        Me.LblREMAIN_QTY.TabIndex = 24
        Me.LblREMAIN_QTY.Text = "Remain Qty :"
        '
        'TbxREMAIN_QTY
        '
        Me.TbxREMAIN_QTY.EnterMoveNextControl = True
        Me.TbxREMAIN_QTY.Location = New System.Drawing.Point(600, 80)
        Me.TbxREMAIN_QTY.Name = "TbxREMAIN_QTY"
        Me.TbxREMAIN_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxREMAIN_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxREMAIN_QTY.Properties.ReadOnly = True
        Me.TbxREMAIN_QTY.Size = New System.Drawing.Size(220, 22)
        Me.TbxREMAIN_QTY.TabIndex = 25
        '
        'LblREMAIN_WT
        '
        Me.LblREMAIN_WT.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblREMAIN_WT.Appearance.Options.UseFont = True
        Me.LblREMAIN_WT.Location = New System.Drawing.Point(450, 113)
        Me.LblREMAIN_WT.Name = "LblREMAIN_WT"
        Me.LblREMAIN_WT.Size = New System.Drawing.Size(140, 16)
        Me.LblREMAIN_WT.TabIndex = 26
        Me.LblREMAIN_WT.Text = "Remain Weight :"
        '
        'TbxREMAIN_WT
        '
        Me.TbxREMAIN_WT.EnterMoveNextControl = True
        Me.TbxREMAIN_WT.Location = New System.Drawing.Point(600, 110)
        Me.TbxREMAIN_WT.Name = "TbxREMAIN_WT"
        Me.TbxREMAIN_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxREMAIN_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxREMAIN_WT.Properties.ReadOnly = True
        Me.TbxREMAIN_WT.Size = New System.Drawing.Size(220, 22)
        Me.TbxREMAIN_WT.TabIndex = 27
        '
        'LblWH_CODE
        '
        Me.LblWH_CODE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWH_CODE.Appearance.Options.UseFont = True
        Me.LblWH_CODE.Location = New System.Drawing.Point(450, 143)
        Me.LblWH_CODE.Name = "LblWH_CODE"
        Me.LblWH_CODE.Size = New System.Drawing.Size(140, 16)
        Me.LblWH_CODE.TabIndex = 28
        Me.LblWH_CODE.Text = "W/H Code :"
        '
        'TbxWH_CODE
        '
        Me.TbxWH_CODE.EnterMoveNextControl = True
        Me.TbxWH_CODE.Location = New System.Drawing.Point(600, 140)
        Me.TbxWH_CODE.Name = "TbxWH_CODE"
        Me.TbxWH_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxWH_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxWH_CODE.Properties.ReadOnly = True
        Me.TbxWH_CODE.Size = New System.Drawing.Size(220, 22)
        Me.TbxWH_CODE.TabIndex = 29
        '
        'LblOUT_NO
        '
        Me.LblOUT_NO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOUT_NO.Appearance.Options.UseFont = True
        Me.LblOUT_NO.Location = New System.Drawing.Point(450, 173)
        Me.LblOUT_NO.Name = "LblOUT_NO"
        Me.LblOUT_NO.Size = New System.Drawing.Size(140, 16)
        Me.LblOUT_NO.TabIndex = 30
        Me.LblOUT_NO.Text = "Out No :"
        '
        'TbxOUT_NO
        '
        Me.TbxOUT_NO.EnterMoveNextControl = True
        Me.TbxOUT_NO.Location = New System.Drawing.Point(600, 170)
        Me.TbxOUT_NO.Name = "TbxOUT_NO"
        Me.TbxOUT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOUT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxOUT_NO.Properties.ReadOnly = True
        Me.TbxOUT_NO.Size = New System.Drawing.Size(220, 22)
        Me.TbxOUT_NO.TabIndex = 31
        '
        'LblOUT_FLAG
        '
        Me.LblOUT_FLAG.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOUT_FLAG.Appearance.Options.UseFont = True
        Me.LblOUT_FLAG.Location = New System.Drawing.Point(450, 203)
        Me.LblOUT_FLAG.Name = "LblOUT_FLAG"
        Me.LblOUT_FLAG.Size = New System.Drawing.Size(140, 16)
        Me.LblOUT_FLAG.TabIndex = 32
        Me.LblOUT_FLAG.Text = "Out Flag :"
        '
        'TbxOUT_FLAG
        '
        Me.TbxOUT_FLAG.EnterMoveNextControl = True
        Me.TbxOUT_FLAG.Location = New System.Drawing.Point(600, 200)
        Me.TbxOUT_FLAG.Name = "TbxOUT_FLAG"
        Me.TbxOUT_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOUT_FLAG.Properties.Appearance.Options.UseFont = True
        Me.TbxOUT_FLAG.Properties.ReadOnly = True
        Me.TbxOUT_FLAG.Size = New System.Drawing.Size(220, 22)
        Me.TbxOUT_FLAG.TabIndex = 33
        '
        'LblOUT_MC
        '
        Me.LblOUT_MC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOUT_MC.Appearance.Options.UseFont = True
        Me.LblOUT_MC.Location = New System.Drawing.Point(450, 233)
        Me.LblOUT_MC.Name = "LblOUT_MC"
        Me.LblOUT_MC.Size = New System.Drawing.Size(140, 16)
        Me.LblOUT_MC.TabIndex = 34
        Me.LblOUT_MC.Text = "Out M/C :"
        '
        'TbxOUT_MC
        '
        Me.TbxOUT_MC.EnterMoveNextControl = True
        Me.TbxOUT_MC.Location = New System.Drawing.Point(600, 230)
        Me.TbxOUT_MC.Name = "TbxOUT_MC"
        Me.TbxOUT_MC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOUT_MC.Properties.Appearance.Options.UseFont = True
        Me.TbxOUT_MC.Properties.ReadOnly = True
        Me.TbxOUT_MC.Size = New System.Drawing.Size(220, 22)
        Me.TbxOUT_MC.TabIndex = 35
        '
        'LblMATERIAL_COST
        '
        Me.LblMATERIAL_COST.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMATERIAL_COST.Appearance.Options.UseFont = True
        Me.LblMATERIAL_COST.Location = New System.Drawing.Point(450, 263)
        Me.LblMATERIAL_COST.Name = "LblMATERIAL_COST"
        Me.LblMATERIAL_COST.Size = New System.Drawing.Size(140, 16)
        Me.LblMATERIAL_COST.TabIndex = 36
        Me.LblMATERIAL_COST.Text = "Material Cost :"
        '
        'TbxMATERIAL_COST
        '
        Me.TbxMATERIAL_COST.EnterMoveNextControl = True
        Me.TbxMATERIAL_COST.Location = New System.Drawing.Point(600, 260)
        Me.TbxMATERIAL_COST.Name = "TbxMATERIAL_COST"
        Me.TbxMATERIAL_COST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMATERIAL_COST.Properties.Appearance.Options.UseFont = True
        Me.TbxMATERIAL_COST.Properties.ReadOnly = True
        Me.TbxMATERIAL_COST.Size = New System.Drawing.Size(220, 22)
        Me.TbxMATERIAL_COST.TabIndex = 37
        '
        'ChkCHGSPEC_FLAG
        '
        Me.ChkCHGSPEC_FLAG.Location = New System.Drawing.Point(170, 330)
        Me.ChkCHGSPEC_FLAG.Name = "ChkCHGSPEC_FLAG"
        Me.ChkCHGSPEC_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCHGSPEC_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCHGSPEC_FLAG.Properties.Caption = "Change Spec"
        Me.ChkCHGSPEC_FLAG.Properties.ReadOnly = True
        Me.ChkCHGSPEC_FLAG.Size = New System.Drawing.Size(180, 21)
        Me.ChkCHGSPEC_FLAG.TabIndex = 38
        '
        'ChkCONSIGN_FLAG
        '
        Me.ChkCONSIGN_FLAG.Location = New System.Drawing.Point(370, 330)
        Me.ChkCONSIGN_FLAG.Name = "ChkCONSIGN_FLAG"
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCONSIGN_FLAG.Properties.Caption = "Consignment"
        Me.ChkCONSIGN_FLAG.Properties.ReadOnly = True
        Me.ChkCONSIGN_FLAG.Size = New System.Drawing.Size(180, 21)
        Me.ChkCONSIGN_FLAG.TabIndex = 39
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
        'PF005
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
        Me.Name = "PF005"
        Me.Text = "PF005 FINISH GOODS"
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
        CType(Me.TbxMAT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAT_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAT_SPEC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPART_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCONTRACT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNEW_SPEC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNEW_SIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIN_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIN_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIN_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREMAIN_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREMAIN_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWH_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOUT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOUT_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOUT_MC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMATERIAL_COST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCHGSPEC_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPACK_NO As JALTETRA.textboxSearchPFRF
    Friend WithEvents ChkCANCEL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LblMAT_NO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMAT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblMAT_CODE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMAT_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblMAT_SPEC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMAT_SPEC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblSIZE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxSIZE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblPART_CODE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPART_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCONTRACT_NO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCONTRACT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCUST_CODE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCUST_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblNEW_SPEC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxNEW_SPEC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblNEW_SIZE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxNEW_SIZE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblIN_DATE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIN_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblIN_QTY As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIN_QTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblIN_WT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIN_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblREMAIN_QTY As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxREMAIN_QTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblREMAIN_WT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxREMAIN_WT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblWH_CODE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxWH_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOUT_NO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxOUT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOUT_FLAG As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxOUT_FLAG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOUT_MC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxOUT_MC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblMATERIAL_COST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMATERIAL_COST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkCHGSPEC_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkCONSIGN_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BtnFind As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
End Class
