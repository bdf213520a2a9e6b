<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSR41C_EXCEL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSR41C_EXCEL))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.colCOLOR_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOLOR_FLAG2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.RdoOPT1 = New DevExpress.XtraEditors.RadioGroup
        Me.TbxBDATE = New DevExpress.XtraEditors.TextEdit
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCUST_NAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit
        Me.LueBRANCH_CODE = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LueCUST_CODE = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colNO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTI_SPOT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAPPLIED_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAPPROVE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVALIDITY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSALE_MANAGER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAPPROVE_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCREDIT_TERM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCREDIT_LINE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOTAL_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOVER_CREDIT_LINE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH0_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH1_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH2_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH3_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH4_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH5_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH6_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH7_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOVER_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPLAN_BILL_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREAL_DUE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK_ACC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalidity_colour = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.RdoOPT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueBRANCH_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCOLOR_FLAG
        '
        Me.colCOLOR_FLAG.Caption = "COLOR_FLAG"
        Me.colCOLOR_FLAG.FieldName = "COLOR_FLAG"
        Me.colCOLOR_FLAG.Name = "colCOLOR_FLAG"
        Me.colCOLOR_FLAG.OptionsColumn.AllowEdit = False
        Me.colCOLOR_FLAG.OptionsColumn.AllowFocus = False
        '
        'colCOLOR_FLAG2
        '
        Me.colCOLOR_FLAG2.Caption = "COLOR_FLAG2"
        Me.colCOLOR_FLAG2.FieldName = "COLOR_FLAG2"
        Me.colCOLOR_FLAG2.Name = "colCOLOR_FLAG2"
        Me.colCOLOR_FLAG2.OptionsColumn.AllowEdit = False
        Me.colCOLOR_FLAG2.OptionsColumn.AllowFocus = False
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
        Me.LblHeaderName.Size = New System.Drawing.Size(262, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSR41C EXCEL FORM"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.BtnView)
        Me.PanelControl1.Controls.Add(Me.RdoOPT1)
        Me.PanelControl1.Controls.Add(Me.TbxBDATE)
        Me.PanelControl1.Controls.Add(Me.BtnExport)
        Me.PanelControl1.Controls.Add(Me.BtnSave)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxCUST_NAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxMONTH)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Controls.Add(Me.LueBRANCH_CODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LueCUST_CODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(868, 111)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Image = My.Resources.Resources.list
        Me.BtnView.Location = New System.Drawing.Point(509, 64)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(95, 39)
        Me.BtnView.TabIndex = 13
        Me.BtnView.Text = "VIEW"
        '
        'RdoOPT1
        '
        Me.RdoOPT1.EditValue = "0"
        Me.RdoOPT1.Location = New System.Drawing.Point(596, 34)
        Me.RdoOPT1.Name = "RdoOPT1"
        Me.RdoOPT1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("0", "All"), New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "OwnStock"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Consignment")})
        Me.RdoOPT1.Size = New System.Drawing.Size(260, 25)
        Me.RdoOPT1.TabIndex = 10
        '
        'TbxBDATE
        '
        Me.TbxBDATE.EnterMoveNextControl = True
        Me.TbxBDATE.Location = New System.Drawing.Point(213, 61)
        Me.TbxBDATE.Name = "TbxBDATE"
        Me.TbxBDATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBDATE.Properties.Appearance.Options.UseFont = True
        Me.TbxBDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDATE.Size = New System.Drawing.Size(113, 22)
        Me.TbxBDATE.TabIndex = 12
        '
        'BtnExport
        '
        Me.BtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.Image = My.Resources.Resources.file_transfer
        Me.BtnExport.Location = New System.Drawing.Point(711, 64)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(145, 39)
        Me.BtnExport.TabIndex = 15
        Me.BtnExport.Text = "Export to Excel"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.Location = New System.Drawing.Point(610, 64)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(95, 39)
        Me.BtnSave.TabIndex = 14
        Me.BtnSave.Text = "SAVE"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(425, 39)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(165, 16)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "Ownstock/Consignment :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(106, 64)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "ข้อมูล ณ วันที่ :"
        '
        'TbxCUST_NAME
        '
        Me.TbxCUST_NAME.EnterMoveNextControl = True
        Me.TbxCUST_NAME.Location = New System.Drawing.Point(596, 8)
        Me.TbxCUST_NAME.Name = "TbxCUST_NAME"
        Me.TbxCUST_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCUST_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxCUST_NAME.Properties.ReadOnly = True
        Me.TbxCUST_NAME.Size = New System.Drawing.Size(260, 22)
        Me.TbxCUST_NAME.TabIndex = 6
        Me.TbxCUST_NAME.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(144, 11)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "เดือน :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(291, 11)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "ปี :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.EnterMoveNextControl = True
        Me.TbxMONTH.Location = New System.Drawing.Point(213, 7)
        Me.TbxMONTH.Name = "TbxMONTH"
        Me.TbxMONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH.Size = New System.Drawing.Size(72, 22)
        Me.TbxMONTH.TabIndex = 1
        Me.TbxMONTH.TabStop = False
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(332, 7)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR.Size = New System.Drawing.Size(72, 22)
        Me.TbxYEAR.TabIndex = 3
        Me.TbxYEAR.TabStop = False
        '
        'LueBRANCH_CODE
        '
        Me.LueBRANCH_CODE.EnterMoveNextControl = True
        Me.LueBRANCH_CODE.Location = New System.Drawing.Point(213, 33)
        Me.LueBRANCH_CODE.Name = "LueBRANCH_CODE"
        Me.LueBRANCH_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueBRANCH_CODE.Properties.Appearance.Options.UseFont = True
        Me.LueBRANCH_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueBRANCH_CODE.Properties.NullText = ""
        Me.LueBRANCH_CODE.Size = New System.Drawing.Size(191, 22)
        Me.LueBRANCH_CODE.TabIndex = 8
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(106, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "สาขา :"
        '
        'LueCUST_CODE
        '
        Me.LueCUST_CODE.EnterMoveNextControl = True
        Me.LueCUST_CODE.Location = New System.Drawing.Point(519, 8)
        Me.LueCUST_CODE.Name = "LueCUST_CODE"
        Me.LueCUST_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueCUST_CODE.Properties.Appearance.Options.UseFont = True
        Me.LueCUST_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueCUST_CODE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_CODE", "Customer", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_NAME", "Cust Name", 50)})
        Me.LueCUST_CODE.Properties.NullText = ""
        Me.LueCUST_CODE.Size = New System.Drawing.Size(71, 22)
        Me.LueCUST_CODE.TabIndex = 5
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(450, 10)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl10.TabIndex = 4
        Me.LabelControl10.Text = "ลูกค้า :"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(12, 173)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN, Me.ResDate})
        Me.GridControl1.Size = New System.Drawing.Size(868, 484)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "CUST_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "CUST_NAME"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "CREDIT_TERM"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "CREDIT_LINE"
        Me.DataColumn4.DataType = GetType(Decimal)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "SALE_MANAGER"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "CONTI_SPOT"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "APPLIED_DATE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "APPROVE_DATE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "VALIDITY_DATE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "APPROVE_NAME"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "REMARK_ACC"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "MONTH0_AMT"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "MONTH1_AMT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "MONTH2_AMT"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "MONTH3_AMT"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "MONTH4_AMT"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "MONTH5_AMT"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "MONTH6_AMT"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "TOTAL_AMT"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "OVER_AMT"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "OVER_CREDIT_LINE"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "COLOR_FLAG"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "REMARK"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "COLOR_FLAG2"
        '
        'DataColumn25
        '
        Me.DataColumn25.AutoIncrement = True
        Me.DataColumn25.AutoIncrementSeed = 1
        Me.DataColumn25.ColumnName = "NO"
        Me.DataColumn25.DataType = GetType(Integer)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "validity_colour"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "PLAN_BILL_DATE"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "REAL_DUE_DATE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "MONTH7_AMT"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNO, Me.colCUST_CODE, Me.colCONTI_SPOT, Me.colCUST_NAME, Me.colAPPLIED_DATE, Me.colAPPROVE_DATE, Me.colVALIDITY_DATE, Me.colSALE_MANAGER, Me.colAPPROVE_NAME, Me.colCREDIT_TERM, Me.colCREDIT_LINE, Me.colTOTAL_AMT, Me.colOVER_CREDIT_LINE, Me.colMONTH0_AMT, Me.colMONTH1_AMT, Me.colMONTH2_AMT, Me.colMONTH3_AMT, Me.colMONTH4_AMT, Me.colMONTH5_AMT, Me.colMONTH6_AMT, Me.colMONTH7_AMT, Me.colOVER_AMT, Me.colPLAN_BILL_DATE, Me.colREAL_DUE_DATE, Me.colREMARK, Me.colCOLOR_FLAG, Me.colCOLOR_FLAG2, Me.colREMARK_ACC, Me.colvalidity_colour})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(851, 290, 208, 191)
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCOLOR_FLAG
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "*"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.Pink
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colCOLOR_FLAG2
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "*"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TOTAL_AMT", Me.colTOTAL_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OVER_CREDIT_LINE", Me.colOVER_CREDIT_LINE, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MONTH0_AMT", Me.colMONTH0_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MONTH1_AMT", Me.colMONTH1_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MONTH2_AMT", Me.colMONTH2_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MONTH3_AMT", Me.colMONTH3_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MONTH4_AMT", Me.colMONTH4_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MONTH5_AMT", Me.colMONTH5_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MONTH6_AMT", Me.colMONTH6_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OVER_AMT", Me.colOVER_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MONTH7_AMT", Me.colMONTH7_AMT, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Average, "CREDIT_TERM", Me.colCUST_NAME, "TOTAL DUE {0} DAYS", CType("1", Object))})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Standard
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCREDIT_TERM, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colNO
        '
        Me.colNO.Caption = "NO"
        Me.colNO.FieldName = "NO"
        Me.colNO.Name = "colNO"
        Me.colNO.OptionsColumn.AllowEdit = False
        Me.colNO.OptionsColumn.AllowFocus = False
        Me.colNO.Visible = True
        Me.colNO.VisibleIndex = 0
        Me.colNO.Width = 52
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST_CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.OptionsColumn.AllowEdit = False
        Me.colCUST_CODE.OptionsColumn.AllowFocus = False
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 1
        Me.colCUST_CODE.Width = 95
        '
        'colCONTI_SPOT
        '
        Me.colCONTI_SPOT.Caption = "CONTI_SPOT"
        Me.colCONTI_SPOT.FieldName = "CONTI_SPOT"
        Me.colCONTI_SPOT.Name = "colCONTI_SPOT"
        Me.colCONTI_SPOT.OptionsColumn.AllowEdit = False
        Me.colCONTI_SPOT.OptionsColumn.AllowFocus = False
        Me.colCONTI_SPOT.Visible = True
        Me.colCONTI_SPOT.VisibleIndex = 2
        Me.colCONTI_SPOT.Width = 99
        '
        'colCUST_NAME
        '
        Me.colCUST_NAME.Caption = "CUST_NAME"
        Me.colCUST_NAME.FieldName = "CUST_NAME"
        Me.colCUST_NAME.Name = "colCUST_NAME"
        Me.colCUST_NAME.OptionsColumn.AllowEdit = False
        Me.colCUST_NAME.OptionsColumn.AllowFocus = False
        Me.colCUST_NAME.SummaryItem.DisplayFormat = "GRAND TOTAL"
        Me.colCUST_NAME.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colCUST_NAME.Visible = True
        Me.colCUST_NAME.VisibleIndex = 3
        Me.colCUST_NAME.Width = 97
        '
        'colAPPLIED_DATE
        '
        Me.colAPPLIED_DATE.Caption = "APPLIED_DATE"
        Me.colAPPLIED_DATE.FieldName = "APPLIED_DATE"
        Me.colAPPLIED_DATE.Name = "colAPPLIED_DATE"
        Me.colAPPLIED_DATE.OptionsColumn.AllowEdit = False
        Me.colAPPLIED_DATE.OptionsColumn.AllowFocus = False
        Me.colAPPLIED_DATE.Visible = True
        Me.colAPPLIED_DATE.VisibleIndex = 4
        Me.colAPPLIED_DATE.Width = 117
        '
        'colAPPROVE_DATE
        '
        Me.colAPPROVE_DATE.Caption = "APPROVE_DATE"
        Me.colAPPROVE_DATE.FieldName = "APPROVE_DATE"
        Me.colAPPROVE_DATE.Name = "colAPPROVE_DATE"
        Me.colAPPROVE_DATE.OptionsColumn.AllowEdit = False
        Me.colAPPROVE_DATE.OptionsColumn.AllowFocus = False
        Me.colAPPROVE_DATE.Visible = True
        Me.colAPPROVE_DATE.VisibleIndex = 5
        Me.colAPPROVE_DATE.Width = 123
        '
        'colVALIDITY_DATE
        '
        Me.colVALIDITY_DATE.Caption = "VALIDITY_DATE"
        Me.colVALIDITY_DATE.FieldName = "VALIDITY_DATE"
        Me.colVALIDITY_DATE.Name = "colVALIDITY_DATE"
        Me.colVALIDITY_DATE.OptionsColumn.AllowEdit = False
        Me.colVALIDITY_DATE.OptionsColumn.AllowFocus = False
        Me.colVALIDITY_DATE.Visible = True
        Me.colVALIDITY_DATE.VisibleIndex = 6
        Me.colVALIDITY_DATE.Width = 124
        '
        'colSALE_MANAGER
        '
        Me.colSALE_MANAGER.Caption = "SALE_MANAGER"
        Me.colSALE_MANAGER.FieldName = "SALE_MANAGER"
        Me.colSALE_MANAGER.Name = "colSALE_MANAGER"
        Me.colSALE_MANAGER.OptionsColumn.AllowEdit = False
        Me.colSALE_MANAGER.OptionsColumn.AllowFocus = False
        Me.colSALE_MANAGER.Visible = True
        Me.colSALE_MANAGER.VisibleIndex = 7
        Me.colSALE_MANAGER.Width = 125
        '
        'colAPPROVE_NAME
        '
        Me.colAPPROVE_NAME.Caption = "APPROVE_NAME"
        Me.colAPPROVE_NAME.FieldName = "APPROVE_NAME"
        Me.colAPPROVE_NAME.Name = "colAPPROVE_NAME"
        Me.colAPPROVE_NAME.OptionsColumn.AllowEdit = False
        Me.colAPPROVE_NAME.OptionsColumn.AllowFocus = False
        Me.colAPPROVE_NAME.Visible = True
        Me.colAPPROVE_NAME.VisibleIndex = 8
        '
        'colCREDIT_TERM
        '
        Me.colCREDIT_TERM.Caption = "CREDIT_TERM"
        Me.colCREDIT_TERM.FieldName = "CREDIT_TERM"
        Me.colCREDIT_TERM.Name = "colCREDIT_TERM"
        Me.colCREDIT_TERM.OptionsColumn.AllowEdit = False
        Me.colCREDIT_TERM.OptionsColumn.AllowFocus = False
        Me.colCREDIT_TERM.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colCREDIT_TERM.Visible = True
        Me.colCREDIT_TERM.VisibleIndex = 9
        Me.colCREDIT_TERM.Width = 122
        '
        'colCREDIT_LINE
        '
        Me.colCREDIT_LINE.Caption = "CREDIT_LINE"
        Me.colCREDIT_LINE.DisplayFormat.FormatString = "n"
        Me.colCREDIT_LINE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCREDIT_LINE.FieldName = "CREDIT_LINE"
        Me.colCREDIT_LINE.Name = "colCREDIT_LINE"
        Me.colCREDIT_LINE.OptionsColumn.AllowEdit = False
        Me.colCREDIT_LINE.OptionsColumn.AllowFocus = False
        Me.colCREDIT_LINE.Visible = True
        Me.colCREDIT_LINE.VisibleIndex = 10
        Me.colCREDIT_LINE.Width = 102
        '
        'colTOTAL_AMT
        '
        Me.colTOTAL_AMT.Caption = "TOTAL_AMT"
        Me.colTOTAL_AMT.DisplayFormat.FormatString = "n"
        Me.colTOTAL_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTOTAL_AMT.FieldName = "TOTAL_AMT"
        Me.colTOTAL_AMT.Name = "colTOTAL_AMT"
        Me.colTOTAL_AMT.OptionsColumn.AllowEdit = False
        Me.colTOTAL_AMT.OptionsColumn.AllowFocus = False
        Me.colTOTAL_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colTOTAL_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTOTAL_AMT.Visible = True
        Me.colTOTAL_AMT.VisibleIndex = 11
        Me.colTOTAL_AMT.Width = 98
        '
        'colOVER_CREDIT_LINE
        '
        Me.colOVER_CREDIT_LINE.Caption = "OVER_CREDIT_LINE"
        Me.colOVER_CREDIT_LINE.DisplayFormat.FormatString = "n"
        Me.colOVER_CREDIT_LINE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOVER_CREDIT_LINE.FieldName = "OVER_CREDIT_LINE"
        Me.colOVER_CREDIT_LINE.Name = "colOVER_CREDIT_LINE"
        Me.colOVER_CREDIT_LINE.OptionsColumn.AllowEdit = False
        Me.colOVER_CREDIT_LINE.OptionsColumn.AllowFocus = False
        Me.colOVER_CREDIT_LINE.SummaryItem.DisplayFormat = "{0:n}"
        Me.colOVER_CREDIT_LINE.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colOVER_CREDIT_LINE.Visible = True
        Me.colOVER_CREDIT_LINE.VisibleIndex = 12
        Me.colOVER_CREDIT_LINE.Width = 144
        '
        'colMONTH0_AMT
        '
        Me.colMONTH0_AMT.Caption = "MONTH0_AMT"
        Me.colMONTH0_AMT.DisplayFormat.FormatString = "n"
        Me.colMONTH0_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMONTH0_AMT.FieldName = "MONTH0_AMT"
        Me.colMONTH0_AMT.Name = "colMONTH0_AMT"
        Me.colMONTH0_AMT.OptionsColumn.AllowEdit = False
        Me.colMONTH0_AMT.OptionsColumn.AllowFocus = False
        Me.colMONTH0_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colMONTH0_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMONTH0_AMT.Visible = True
        Me.colMONTH0_AMT.VisibleIndex = 13
        Me.colMONTH0_AMT.Width = 110
        '
        'colMONTH1_AMT
        '
        Me.colMONTH1_AMT.Caption = "MONTH1_AMT"
        Me.colMONTH1_AMT.DisplayFormat.FormatString = "n"
        Me.colMONTH1_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMONTH1_AMT.FieldName = "MONTH1_AMT"
        Me.colMONTH1_AMT.Name = "colMONTH1_AMT"
        Me.colMONTH1_AMT.OptionsColumn.AllowEdit = False
        Me.colMONTH1_AMT.OptionsColumn.AllowFocus = False
        Me.colMONTH1_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colMONTH1_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMONTH1_AMT.Visible = True
        Me.colMONTH1_AMT.VisibleIndex = 14
        Me.colMONTH1_AMT.Width = 110
        '
        'colMONTH2_AMT
        '
        Me.colMONTH2_AMT.Caption = "MONTH2_AMT"
        Me.colMONTH2_AMT.DisplayFormat.FormatString = "n"
        Me.colMONTH2_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMONTH2_AMT.FieldName = "MONTH2_AMT"
        Me.colMONTH2_AMT.Name = "colMONTH2_AMT"
        Me.colMONTH2_AMT.OptionsColumn.AllowEdit = False
        Me.colMONTH2_AMT.OptionsColumn.AllowFocus = False
        Me.colMONTH2_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colMONTH2_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMONTH2_AMT.Visible = True
        Me.colMONTH2_AMT.VisibleIndex = 15
        Me.colMONTH2_AMT.Width = 110
        '
        'colMONTH3_AMT
        '
        Me.colMONTH3_AMT.Caption = "MONTH3_AMT"
        Me.colMONTH3_AMT.DisplayFormat.FormatString = "n"
        Me.colMONTH3_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMONTH3_AMT.FieldName = "MONTH3_AMT"
        Me.colMONTH3_AMT.Name = "colMONTH3_AMT"
        Me.colMONTH3_AMT.OptionsColumn.AllowEdit = False
        Me.colMONTH3_AMT.OptionsColumn.AllowFocus = False
        Me.colMONTH3_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colMONTH3_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMONTH3_AMT.Visible = True
        Me.colMONTH3_AMT.VisibleIndex = 16
        Me.colMONTH3_AMT.Width = 110
        '
        'colMONTH4_AMT
        '
        Me.colMONTH4_AMT.Caption = "MONTH4_AMT"
        Me.colMONTH4_AMT.DisplayFormat.FormatString = "n"
        Me.colMONTH4_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMONTH4_AMT.FieldName = "MONTH4_AMT"
        Me.colMONTH4_AMT.Name = "colMONTH4_AMT"
        Me.colMONTH4_AMT.OptionsColumn.AllowEdit = False
        Me.colMONTH4_AMT.OptionsColumn.AllowFocus = False
        Me.colMONTH4_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colMONTH4_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMONTH4_AMT.Visible = True
        Me.colMONTH4_AMT.VisibleIndex = 17
        Me.colMONTH4_AMT.Width = 110
        '
        'colMONTH5_AMT
        '
        Me.colMONTH5_AMT.Caption = "MONTH5_AMT"
        Me.colMONTH5_AMT.DisplayFormat.FormatString = "n"
        Me.colMONTH5_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMONTH5_AMT.FieldName = "MONTH5_AMT"
        Me.colMONTH5_AMT.Name = "colMONTH5_AMT"
        Me.colMONTH5_AMT.OptionsColumn.AllowEdit = False
        Me.colMONTH5_AMT.OptionsColumn.AllowFocus = False
        Me.colMONTH5_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colMONTH5_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMONTH5_AMT.Visible = True
        Me.colMONTH5_AMT.VisibleIndex = 18
        Me.colMONTH5_AMT.Width = 110
        '
        'colMONTH6_AMT
        '
        Me.colMONTH6_AMT.Caption = "MONTH6_AMT"
        Me.colMONTH6_AMT.DisplayFormat.FormatString = "n"
        Me.colMONTH6_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMONTH6_AMT.FieldName = "MONTH6_AMT"
        Me.colMONTH6_AMT.Name = "colMONTH6_AMT"
        Me.colMONTH6_AMT.OptionsColumn.AllowEdit = False
        Me.colMONTH6_AMT.OptionsColumn.AllowFocus = False
        Me.colMONTH6_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colMONTH6_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMONTH6_AMT.Visible = True
        Me.colMONTH6_AMT.VisibleIndex = 19
        Me.colMONTH6_AMT.Width = 110
        '
        'colMONTH7_AMT
        '
        Me.colMONTH7_AMT.Caption = "MONTH7_AMT"
        Me.colMONTH7_AMT.FieldName = "MONTH7_AMT"
        Me.colMONTH7_AMT.Name = "colMONTH7_AMT"
        Me.colMONTH7_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colMONTH7_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMONTH7_AMT.Visible = True
        Me.colMONTH7_AMT.VisibleIndex = 20
        Me.colMONTH7_AMT.Width = 110
        '
        'colOVER_AMT
        '
        Me.colOVER_AMT.Caption = "OVER_AMT"
        Me.colOVER_AMT.DisplayFormat.FormatString = "n"
        Me.colOVER_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOVER_AMT.FieldName = "OVER_AMT"
        Me.colOVER_AMT.Name = "colOVER_AMT"
        Me.colOVER_AMT.OptionsColumn.AllowEdit = False
        Me.colOVER_AMT.OptionsColumn.AllowFocus = False
        Me.colOVER_AMT.SummaryItem.DisplayFormat = "{0:n}"
        Me.colOVER_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colOVER_AMT.Visible = True
        Me.colOVER_AMT.VisibleIndex = 21
        Me.colOVER_AMT.Width = 92
        '
        'colPLAN_BILL_DATE
        '
        Me.colPLAN_BILL_DATE.Caption = "REAL DUE DATE"
        Me.colPLAN_BILL_DATE.FieldName = "PLAN_BILL_DATE"
        Me.colPLAN_BILL_DATE.Name = "colPLAN_BILL_DATE"
        Me.colPLAN_BILL_DATE.OptionsColumn.AllowEdit = False
        Me.colPLAN_BILL_DATE.OptionsColumn.AllowFocus = False
        Me.colPLAN_BILL_DATE.Visible = True
        Me.colPLAN_BILL_DATE.VisibleIndex = 22
        Me.colPLAN_BILL_DATE.Width = 131
        '
        'colREAL_DUE_DATE
        '
        Me.colREAL_DUE_DATE.Caption = "PAY MENT SCHEDULE"
        Me.colREAL_DUE_DATE.FieldName = "REAL_DUE_DATE"
        Me.colREAL_DUE_DATE.Name = "colREAL_DUE_DATE"
        Me.colREAL_DUE_DATE.OptionsColumn.AllowEdit = False
        Me.colREAL_DUE_DATE.OptionsColumn.AllowFocus = False
        Me.colREAL_DUE_DATE.Visible = True
        Me.colREAL_DUE_DATE.VisibleIndex = 23
        Me.colREAL_DUE_DATE.Width = 128
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colREMARK.AppearanceCell.Options.UseBackColor = True
        Me.colREMARK.Caption = "REMARK"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 24
        '
        'colREMARK_ACC
        '
        Me.colREMARK_ACC.Caption = "REMARK_ACC"
        Me.colREMARK_ACC.FieldName = "REMARK_ACC"
        Me.colREMARK_ACC.Name = "colREMARK_ACC"
        Me.colREMARK_ACC.OptionsColumn.AllowEdit = False
        Me.colREMARK_ACC.OptionsColumn.AllowFocus = False
        '
        'colvalidity_colour
        '
        Me.colvalidity_colour.Caption = "validity_colour"
        Me.colvalidity_colour.FieldName = "validity_colour"
        Me.colvalidity_colour.Name = "colvalidity_colour"
        '
        'ResN
        '
        Me.ResN.AutoHeight = False
        Me.ResN.DisplayFormat.FormatString = "n"
        Me.ResN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN.Mask.EditMask = "n"
        Me.ResN.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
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
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "Excel|*.xls"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        '
        'CSR41C_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 666)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "CSR41C_EXCEL"
        Me.Text = "CSR41C_EXCEL"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.RdoOPT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueBRANCH_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueCUST_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ResN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LueCUST_CODE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LueBRANCH_CODE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxYEAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCUST_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RdoOPT1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCREDIT_TERM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCREDIT_LINE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSALE_MANAGER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTI_SPOT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPPLIED_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPPROVE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVALIDITY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPPROVE_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK_ACC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH0_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH1_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH2_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH3_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH4_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH5_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH6_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOVER_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOVER_CREDIT_LINE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOLOR_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOLOR_FLAG2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLAN_BILL_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREAL_DUE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents colMONTH7_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalidity_colour As DevExpress.XtraGrid.Columns.GridColumn

End Class
