<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZENRATOR020A
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxConsign = New DevExpress.XtraEditors.TextEdit()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit()
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMAT_ABV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIN_YEAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIN_MONTH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_TYPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_TYPE_NAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMATERIAL_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMC_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMC_CODE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMC_CODE3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST_KGS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROCESS_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTOTAL_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCONTRACT_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMC_SIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.coilRECOIL = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxConsign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl3.Size = New System.Drawing.Size(1016, 50)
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
        Me.LblHeaderName.Size = New System.Drawing.Size(517, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "ZENRATOR020A INVENTORY F/G DETAILS EXCEL"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TbxConsign)
        Me.PanelControl1.Controls.Add(Me.BtnView)
        Me.PanelControl1.Controls.Add(Me.BtnExport)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxMONTH)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Location = New System.Drawing.Point(6, 51)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1002, 53)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(498, 22)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(192, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "(1=OWN' STOCK, 2=CONSIGNMENT)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(342, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "CONSIGNMENT :"
        '
        'TbxConsign
        '
        Me.TbxConsign.EnterMoveNextControl = True
        Me.TbxConsign.Location = New System.Drawing.Point(448, 14)
        Me.TbxConsign.Name = "TbxConsign"
        Me.TbxConsign.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxConsign.Properties.Appearance.Options.UseFont = True
        Me.TbxConsign.Properties.Mask.EditMask = "1|2"
        Me.TbxConsign.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxConsign.Properties.Mask.ShowPlaceHolders = False
        Me.TbxConsign.Size = New System.Drawing.Size(44, 22)
        Me.TbxConsign.TabIndex = 5
        '
        'BtnView
        '
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Image = My.Resources.Resources.list
        Me.BtnView.Location = New System.Drawing.Point(715, 8)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(95, 39)
        Me.BtnView.TabIndex = 7
        Me.BtnView.Text = "VIEW"
        '
        'BtnExport
        '
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.Image = My.Resources.Resources.file_transfer
        Me.BtnExport.Location = New System.Drawing.Point(816, 8)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(145, 39)
        Me.BtnExport.TabIndex = 8
        Me.BtnExport.Text = "Export to Excel"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(76, 20)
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
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Location = New System.Drawing.Point(223, 20)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "ปี :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.EnterMoveNextControl = True
        Me.TbxMONTH.Location = New System.Drawing.Point(145, 16)
        Me.TbxMONTH.Name = "TbxMONTH"
        Me.TbxMONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH.Size = New System.Drawing.Size(72, 22)
        Me.TbxMONTH.TabIndex = 1
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(264, 16)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR.Size = New System.Drawing.Size(72, 22)
        Me.TbxYEAR.TabIndex = 3
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(6, 110)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1002, 471)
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
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "MAT_ABV"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "IN_YEAR"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "IN_MONTH"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PACK_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MAT_SPEC"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "SIZE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAT_TYPE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "MAT_TYPE_NAME"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "IN_DATE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "QTY"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "WT"
        Me.DataColumn11.DataType = GetType(Integer)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "MATERIAL_COST"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "MC_CODE1"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "MC_CODE2"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "MC_CODE3"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "PROCESS_COST1"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "PROCESS_COST2"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "PROCESS_COST3"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PROCESS_COST_KGS"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "PROCESS_COST"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "TOTAL_COST"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "CONTRACT_NO"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "MC_SIZE"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "S_WT"
        Me.DataColumn24.DataType = GetType(Integer)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "S_COST"
        Me.DataColumn25.DataType = GetType(Decimal)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMAT_ABV, Me.colIN_YEAR, Me.colIN_MONTH, Me.colPACK_NO, Me.colMAT_SPEC, Me.colSIZE, Me.colMAT_TYPE, Me.colMAT_TYPE_NAME, Me.colIN_DATE, Me.colQTY, Me.colWT, Me.colMATERIAL_COST, Me.colMC_CODE1, Me.colMC_CODE2, Me.colMC_CODE3, Me.colPROCESS_COST1, Me.colPROCESS_COST2, Me.colPROCESS_COST3, Me.colPROCESS_COST_KGS, Me.colPROCESS_COST, Me.colS_WT, Me.colS_COST, Me.colTOTAL_COST, Me.colCONTRACT_NO, Me.colMC_SIZE, Me.coilRECOIL})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colMAT_ABV
        '
        Me.colMAT_ABV.Caption = "MAT ABV"
        Me.colMAT_ABV.FieldName = "MAT_ABV"
        Me.colMAT_ABV.Name = "colMAT_ABV"
        Me.colMAT_ABV.Visible = True
        Me.colMAT_ABV.VisibleIndex = 0
        Me.colMAT_ABV.Width = 65
        '
        'colIN_YEAR
        '
        Me.colIN_YEAR.Caption = "IN YEAR"
        Me.colIN_YEAR.FieldName = "IN_YEAR"
        Me.colIN_YEAR.Name = "colIN_YEAR"
        Me.colIN_YEAR.Visible = True
        Me.colIN_YEAR.VisibleIndex = 1
        Me.colIN_YEAR.Width = 62
        '
        'colIN_MONTH
        '
        Me.colIN_MONTH.Caption = "IN MONTH"
        Me.colIN_MONTH.FieldName = "IN_MONTH"
        Me.colIN_MONTH.Name = "colIN_MONTH"
        Me.colIN_MONTH.Visible = True
        Me.colIN_MONTH.VisibleIndex = 2
        Me.colIN_MONTH.Width = 76
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "PACK NO"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 3
        Me.colPACK_NO.Width = 91
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 4
        Me.colMAT_SPEC.Width = 96
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 5
        Me.colSIZE.Width = 97
        '
        'colMAT_TYPE
        '
        Me.colMAT_TYPE.Caption = "MAT TYPE"
        Me.colMAT_TYPE.FieldName = "MAT_TYPE"
        Me.colMAT_TYPE.Name = "colMAT_TYPE"
        Me.colMAT_TYPE.Visible = True
        Me.colMAT_TYPE.VisibleIndex = 6
        '
        'colMAT_TYPE_NAME
        '
        Me.colMAT_TYPE_NAME.Caption = "MAT TYPE NAME"
        Me.colMAT_TYPE_NAME.FieldName = "MAT_TYPE_NAME"
        Me.colMAT_TYPE_NAME.Name = "colMAT_TYPE_NAME"
        Me.colMAT_TYPE_NAME.Visible = True
        Me.colMAT_TYPE_NAME.VisibleIndex = 7
        Me.colMAT_TYPE_NAME.Width = 102
        '
        'colIN_DATE
        '
        Me.colIN_DATE.Caption = "IN DATE"
        Me.colIN_DATE.FieldName = "IN_DATE"
        Me.colIN_DATE.Name = "colIN_DATE"
        Me.colIN_DATE.Visible = True
        Me.colIN_DATE.VisibleIndex = 8
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.DisplayFormat.FormatString = "N0"
        Me.colQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.DisplayFormat = "{0:N}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 9
        Me.colQTY.Width = 52
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.DisplayFormat.FormatString = "N0"
        Me.colWT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.DisplayFormat = "{0:N}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 10
        Me.colWT.Width = 62
        '
        'colMATERIAL_COST
        '
        Me.colMATERIAL_COST.Caption = "MATERIAL COST"
        Me.colMATERIAL_COST.DisplayFormat.FormatString = "N"
        Me.colMATERIAL_COST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMATERIAL_COST.FieldName = "MATERIAL_COST"
        Me.colMATERIAL_COST.Name = "colMATERIAL_COST"
        Me.colMATERIAL_COST.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colMATERIAL_COST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMATERIAL_COST.Visible = True
        Me.colMATERIAL_COST.VisibleIndex = 11
        Me.colMATERIAL_COST.Width = 102
        '
        'colMC_CODE1
        '
        Me.colMC_CODE1.Caption = "MC CODE1"
        Me.colMC_CODE1.FieldName = "MC_CODE1"
        Me.colMC_CODE1.Name = "colMC_CODE1"
        Me.colMC_CODE1.Visible = True
        Me.colMC_CODE1.VisibleIndex = 12
        '
        'colMC_CODE2
        '
        Me.colMC_CODE2.Caption = "MC CODE2"
        Me.colMC_CODE2.FieldName = "MC_CODE2"
        Me.colMC_CODE2.Name = "colMC_CODE2"
        Me.colMC_CODE2.Visible = True
        Me.colMC_CODE2.VisibleIndex = 13
        '
        'colMC_CODE3
        '
        Me.colMC_CODE3.Caption = "MC CODE3"
        Me.colMC_CODE3.FieldName = "MC_CODE3"
        Me.colMC_CODE3.Name = "colMC_CODE3"
        Me.colMC_CODE3.Visible = True
        Me.colMC_CODE3.VisibleIndex = 14
        '
        'colPROCESS_COST1
        '
        Me.colPROCESS_COST1.Caption = "PROCESS COST1"
        Me.colPROCESS_COST1.DisplayFormat.FormatString = "N2"
        Me.colPROCESS_COST1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPROCESS_COST1.FieldName = "PROCESS_COST1"
        Me.colPROCESS_COST1.Name = "colPROCESS_COST1"
        Me.colPROCESS_COST1.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colPROCESS_COST1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPROCESS_COST1.Visible = True
        Me.colPROCESS_COST1.VisibleIndex = 15
        Me.colPROCESS_COST1.Width = 104
        '
        'colPROCESS_COST2
        '
        Me.colPROCESS_COST2.Caption = "PROCESS COST2"
        Me.colPROCESS_COST2.DisplayFormat.FormatString = "N2"
        Me.colPROCESS_COST2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPROCESS_COST2.FieldName = "PROCESS_COST2"
        Me.colPROCESS_COST2.Name = "colPROCESS_COST2"
        Me.colPROCESS_COST2.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colPROCESS_COST2.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPROCESS_COST2.Visible = True
        Me.colPROCESS_COST2.VisibleIndex = 16
        Me.colPROCESS_COST2.Width = 103
        '
        'colPROCESS_COST3
        '
        Me.colPROCESS_COST3.Caption = "PROCESS COST3"
        Me.colPROCESS_COST3.DisplayFormat.FormatString = "N2"
        Me.colPROCESS_COST3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPROCESS_COST3.FieldName = "PROCESS_COST3"
        Me.colPROCESS_COST3.Name = "colPROCESS_COST3"
        Me.colPROCESS_COST3.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colPROCESS_COST3.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPROCESS_COST3.Visible = True
        Me.colPROCESS_COST3.VisibleIndex = 17
        Me.colPROCESS_COST3.Width = 108
        '
        'colPROCESS_COST_KGS
        '
        Me.colPROCESS_COST_KGS.Caption = "PROCESS_COST_KGS"
        Me.colPROCESS_COST_KGS.DisplayFormat.FormatString = "N3"
        Me.colPROCESS_COST_KGS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPROCESS_COST_KGS.FieldName = "PROCESS_COST_KGS"
        Me.colPROCESS_COST_KGS.Name = "colPROCESS_COST_KGS"
        Me.colPROCESS_COST_KGS.Visible = True
        Me.colPROCESS_COST_KGS.VisibleIndex = 18
        Me.colPROCESS_COST_KGS.Width = 132
        '
        'colPROCESS_COST
        '
        Me.colPROCESS_COST.Caption = "PROCESS COST"
        Me.colPROCESS_COST.DisplayFormat.FormatString = "N2"
        Me.colPROCESS_COST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPROCESS_COST.FieldName = "PROCESS_COST"
        Me.colPROCESS_COST.Name = "colPROCESS_COST"
        Me.colPROCESS_COST.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colPROCESS_COST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPROCESS_COST.Visible = True
        Me.colPROCESS_COST.VisibleIndex = 19
        Me.colPROCESS_COST.Width = 101
        '
        'colS_WT
        '
        Me.colS_WT.Caption = "S WT"
        Me.colS_WT.FieldName = "S_WT"
        Me.colS_WT.Name = "colS_WT"
        Me.colS_WT.SummaryItem.DisplayFormat = "{0:N0}"
        Me.colS_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colS_WT.Visible = True
        Me.colS_WT.VisibleIndex = 20
        Me.colS_WT.Width = 64
        '
        'colS_COST
        '
        Me.colS_COST.Caption = "S COST"
        Me.colS_COST.FieldName = "S_COST"
        Me.colS_COST.Name = "colS_COST"
        Me.colS_COST.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colS_COST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colS_COST.Visible = True
        Me.colS_COST.VisibleIndex = 21
        '
        'colTOTAL_COST
        '
        Me.colTOTAL_COST.Caption = "TOTAL COST"
        Me.colTOTAL_COST.DisplayFormat.FormatString = "N2"
        Me.colTOTAL_COST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTOTAL_COST.FieldName = "TOTAL_COST"
        Me.colTOTAL_COST.Name = "colTOTAL_COST"
        Me.colTOTAL_COST.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colTOTAL_COST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTOTAL_COST.Visible = True
        Me.colTOTAL_COST.VisibleIndex = 22
        Me.colTOTAL_COST.Width = 97
        '
        'colCONTRACT_NO
        '
        Me.colCONTRACT_NO.Caption = "CONTRACT NO"
        Me.colCONTRACT_NO.FieldName = "CONTRACT_NO"
        Me.colCONTRACT_NO.Name = "colCONTRACT_NO"
        Me.colCONTRACT_NO.Visible = True
        Me.colCONTRACT_NO.VisibleIndex = 23
        Me.colCONTRACT_NO.Width = 96
        '
        'colMC_SIZE
        '
        Me.colMC_SIZE.Caption = "MC SIZE"
        Me.colMC_SIZE.FieldName = "MC_SIZE"
        Me.colMC_SIZE.Name = "colMC_SIZE"
        Me.colMC_SIZE.Visible = True
        Me.colMC_SIZE.VisibleIndex = 24
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "RECOIL"
        '
        'coilRECOIL
        '
        Me.coilRECOIL.Caption = "RECOIL"
        Me.coilRECOIL.FieldName = "RECOIL"
        Me.coilRECOIL.Name = "coilRECOIL"
        Me.coilRECOIL.Visible = True
        Me.coilRECOIL.VisibleIndex = 25
        '
        'ZENRATOR020A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 582)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "ZENRATOR020A"
        Me.Text = "ZENRATOR020A"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxConsign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxYEAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataSet1 As System.Data.DataSet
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
    Friend WithEvents colMAT_ABV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_YEAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_MONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_TYPE_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMATERIAL_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_CODE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_CODE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_CODE3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST_KGS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTRACT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxConsign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents colS_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents coilRECOIL As DevExpress.XtraGrid.Columns.GridColumn
#End Region
End Class
