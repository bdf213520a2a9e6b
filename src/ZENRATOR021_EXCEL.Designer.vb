<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZENRATOR021_EXCEL
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxConsign = New DevExpress.XtraEditors.TextEdit
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit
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
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colOUT_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSALE_PRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colMATERIAL_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPROCESS_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_ABV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_MC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_YEAR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_MONTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_COST_PER_KGS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_COST_KGS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_CODE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_CODE3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS_COST1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS_COST2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS_COST3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS_COST_KGS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRAW_PROFIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colS_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colS_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEND_USER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.DataColumn35 = New System.Data.DataColumn
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxConsign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblHeaderName.Size = New System.Drawing.Size(683, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "ZENRATOR021_EXCEL SALE REPORT WITH RAW PROFIT EXCEL"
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
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(483, 23)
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(327, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "CONSIGNMENT :"
        '
        'TbxConsign
        '
        Me.TbxConsign.EnterMoveNextControl = True
        Me.TbxConsign.Location = New System.Drawing.Point(433, 15)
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
        Me.BtnView.Location = New System.Drawing.Point(702, 8)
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
        Me.BtnExport.Location = New System.Drawing.Point(803, 9)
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
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(42, 20)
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
        Me.LabelControl11.Location = New System.Drawing.Point(189, 20)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "ปี :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.EnterMoveNextControl = True
        Me.TbxMONTH.Location = New System.Drawing.Point(111, 16)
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
        Me.TbxYEAR.Location = New System.Drawing.Point(230, 16)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR.Size = New System.Drawing.Size(72, 22)
        Me.TbxYEAR.TabIndex = 3
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35})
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
        Me.DataColumn3.ColumnName = "INV_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "INV_DATE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PACK_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "MAT_CODE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAT_SPEC"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "SIZE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "INV_QTY"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "INV_WT"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "UNIT_PRICE_TYPE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "SALE_PRICE"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "INV_AMT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "MATERIAL_COST"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PROCESS_COST"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "MAT_ABV"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "IN_MC"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "FG_YEAR"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "FG_MONTH"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "MAT_COST_PER_KGS"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "FG_COST"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "FG_COST_KGS"
        Me.DataColumn22.DataType = GetType(Decimal)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "MC_CODE1"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "MC_CODE2"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "MC_CODE3"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "PROCESS_COST1"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "PROCESS_COST2"
        Me.DataColumn27.DataType = GetType(Decimal)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "PROCESS_COST3"
        Me.DataColumn28.DataType = GetType(Decimal)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "PROCESS_COST_KGS"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "RAW_PROFIT"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "SCRAP_AMT"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "S_WT"
        Me.DataColumn32.DataType = GetType(Integer)
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "S_COST"
        Me.DataColumn33.DataType = GetType(Decimal)
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "OUT_TYPE"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(6, 110)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN2, Me.ResN3})
        Me.GridControl1.Size = New System.Drawing.Size(1002, 471)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOUT_TYPE, Me.colCUST_CODE, Me.colCUST_NAME, Me.colINV_NO, Me.colINV_DATE, Me.colPACK_NO, Me.colMAT_CODE, Me.colMAT_SPEC, Me.colSIZE, Me.colINV_QTY, Me.colINV_WT, Me.colUNIT_PRICE_TYPE, Me.colSALE_PRICE, Me.colINV_AMT, Me.colMATERIAL_COST, Me.colPROCESS_COST, Me.colMAT_ABV, Me.colIN_MC, Me.colFG_YEAR, Me.colFG_MONTH, Me.colMAT_COST_PER_KGS, Me.colFG_COST, Me.colFG_COST_KGS, Me.colMC_CODE1, Me.colMC_CODE2, Me.colMC_CODE3, Me.colPROCESS_COST1, Me.colPROCESS_COST2, Me.colPROCESS_COST3, Me.colPROCESS_COST_KGS, Me.colRAW_PROFIT, Me.colSCRAP_AMT, Me.colS_WT, Me.colS_COST, Me.colEND_USER})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colOUT_TYPE
        '
        Me.colOUT_TYPE.Caption = "OUT_TYPE"
        Me.colOUT_TYPE.FieldName = "OUT_TYPE"
        Me.colOUT_TYPE.Name = "colOUT_TYPE"
        Me.colOUT_TYPE.Visible = True
        Me.colOUT_TYPE.VisibleIndex = 0
        Me.colOUT_TYPE.Width = 99
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "Cust Code"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 1
        '
        'colCUST_NAME
        '
        Me.colCUST_NAME.Caption = "Cust Name"
        Me.colCUST_NAME.FieldName = "CUST_NAME"
        Me.colCUST_NAME.Name = "colCUST_NAME"
        Me.colCUST_NAME.Visible = True
        Me.colCUST_NAME.VisibleIndex = 2
        Me.colCUST_NAME.Width = 87
        '
        'colINV_NO
        '
        Me.colINV_NO.Caption = "INV No"
        Me.colINV_NO.FieldName = "INV_NO"
        Me.colINV_NO.Name = "colINV_NO"
        Me.colINV_NO.Visible = True
        Me.colINV_NO.VisibleIndex = 3
        Me.colINV_NO.Width = 86
        '
        'colINV_DATE
        '
        Me.colINV_DATE.Caption = "INV Date"
        Me.colINV_DATE.FieldName = "INV_DATE"
        Me.colINV_DATE.Name = "colINV_DATE"
        Me.colINV_DATE.Visible = True
        Me.colINV_DATE.VisibleIndex = 4
        Me.colINV_DATE.Width = 64
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "Pack No"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 5
        Me.colPACK_NO.Width = 84
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "Mat Code"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 6
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "Mat Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 7
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 8
        '
        'colINV_QTY
        '
        Me.colINV_QTY.Caption = "INV QTY"
        Me.colINV_QTY.FieldName = "INV_QTY"
        Me.colINV_QTY.Name = "colINV_QTY"
        Me.colINV_QTY.Visible = True
        Me.colINV_QTY.VisibleIndex = 9
        '
        'colINV_WT
        '
        Me.colINV_WT.Caption = "INV WT (kg)"
        Me.colINV_WT.FieldName = "INV_WT"
        Me.colINV_WT.Name = "colINV_WT"
        Me.colINV_WT.Visible = True
        Me.colINV_WT.VisibleIndex = 10
        Me.colINV_WT.Width = 85
        '
        'colUNIT_PRICE_TYPE
        '
        Me.colUNIT_PRICE_TYPE.Caption = "Sale Type"
        Me.colUNIT_PRICE_TYPE.FieldName = "UNIT_PRICE_TYPE"
        Me.colUNIT_PRICE_TYPE.Name = "colUNIT_PRICE_TYPE"
        Me.colUNIT_PRICE_TYPE.Visible = True
        Me.colUNIT_PRICE_TYPE.VisibleIndex = 11
        '
        'colSALE_PRICE
        '
        Me.colSALE_PRICE.Caption = "Sale Price"
        Me.colSALE_PRICE.FieldName = "SALE_PRICE"
        Me.colSALE_PRICE.Name = "colSALE_PRICE"
        Me.colSALE_PRICE.Visible = True
        Me.colSALE_PRICE.VisibleIndex = 12
        '
        'colINV_AMT
        '
        Me.colINV_AMT.Caption = "Sale Amount Baht"
        Me.colINV_AMT.ColumnEdit = Me.ResN2
        Me.colINV_AMT.FieldName = "INV_AMT"
        Me.colINV_AMT.Name = "colINV_AMT"
        Me.colINV_AMT.Visible = True
        Me.colINV_AMT.VisibleIndex = 13
        Me.colINV_AMT.Width = 107
        '
        'ResN2
        '
        Me.ResN2.AutoHeight = False
        Me.ResN2.DisplayFormat.FormatString = "n2"
        Me.ResN2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN2.EditFormat.FormatString = "n2"
        Me.ResN2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN2.Mask.EditMask = "n2"
        Me.ResN2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN2.Name = "ResN2"
        '
        'colMATERIAL_COST
        '
        Me.colMATERIAL_COST.Caption = "Material Cost"
        Me.colMATERIAL_COST.ColumnEdit = Me.ResN3
        Me.colMATERIAL_COST.FieldName = "MATERIAL_COST"
        Me.colMATERIAL_COST.Name = "colMATERIAL_COST"
        Me.colMATERIAL_COST.Visible = True
        Me.colMATERIAL_COST.VisibleIndex = 14
        Me.colMATERIAL_COST.Width = 99
        '
        'ResN3
        '
        Me.ResN3.AutoHeight = False
        Me.ResN3.DisplayFormat.FormatString = "n3"
        Me.ResN3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN3.EditFormat.FormatString = "n3"
        Me.ResN3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN3.Mask.EditMask = "n3"
        Me.ResN3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN3.Name = "ResN3"
        '
        'colPROCESS_COST
        '
        Me.colPROCESS_COST.Caption = "Process Cost"
        Me.colPROCESS_COST.ColumnEdit = Me.ResN3
        Me.colPROCESS_COST.FieldName = "PROCESS_COST"
        Me.colPROCESS_COST.Name = "colPROCESS_COST"
        Me.colPROCESS_COST.Visible = True
        Me.colPROCESS_COST.VisibleIndex = 15
        Me.colPROCESS_COST.Width = 92
        '
        'colMAT_ABV
        '
        Me.colMAT_ABV.Caption = "Mat ABV"
        Me.colMAT_ABV.FieldName = "MAT_ABV"
        Me.colMAT_ABV.Name = "colMAT_ABV"
        Me.colMAT_ABV.Visible = True
        Me.colMAT_ABV.VisibleIndex = 16
        '
        'colIN_MC
        '
        Me.colIN_MC.Caption = "IN MC"
        Me.colIN_MC.FieldName = "IN_MC"
        Me.colIN_MC.Name = "colIN_MC"
        Me.colIN_MC.Visible = True
        Me.colIN_MC.VisibleIndex = 17
        '
        'colFG_YEAR
        '
        Me.colFG_YEAR.Caption = "FG YEAR"
        Me.colFG_YEAR.FieldName = "FG_YEAR"
        Me.colFG_YEAR.Name = "colFG_YEAR"
        Me.colFG_YEAR.Visible = True
        Me.colFG_YEAR.VisibleIndex = 18
        '
        'colFG_MONTH
        '
        Me.colFG_MONTH.Caption = "FG MONTH"
        Me.colFG_MONTH.FieldName = "FG_MONTH"
        Me.colFG_MONTH.Name = "colFG_MONTH"
        Me.colFG_MONTH.Visible = True
        Me.colFG_MONTH.VisibleIndex = 19
        '
        'colMAT_COST_PER_KGS
        '
        Me.colMAT_COST_PER_KGS.Caption = "MC Price"
        Me.colMAT_COST_PER_KGS.ColumnEdit = Me.ResN3
        Me.colMAT_COST_PER_KGS.FieldName = "MAT_COST_PER_KGS"
        Me.colMAT_COST_PER_KGS.Name = "colMAT_COST_PER_KGS"
        Me.colMAT_COST_PER_KGS.Visible = True
        Me.colMAT_COST_PER_KGS.VisibleIndex = 20
        '
        'colFG_COST
        '
        Me.colFG_COST.Caption = "FG Amount"
        Me.colFG_COST.ColumnEdit = Me.ResN3
        Me.colFG_COST.FieldName = "FG_COST"
        Me.colFG_COST.Name = "colFG_COST"
        Me.colFG_COST.Visible = True
        Me.colFG_COST.VisibleIndex = 21
        '
        'colFG_COST_KGS
        '
        Me.colFG_COST_KGS.Caption = "FG Price"
        Me.colFG_COST_KGS.ColumnEdit = Me.ResN3
        Me.colFG_COST_KGS.FieldName = "FG_COST_KGS"
        Me.colFG_COST_KGS.Name = "colFG_COST_KGS"
        Me.colFG_COST_KGS.Visible = True
        Me.colFG_COST_KGS.VisibleIndex = 22
        '
        'colMC_CODE1
        '
        Me.colMC_CODE1.Caption = "MC1"
        Me.colMC_CODE1.FieldName = "MC_CODE1"
        Me.colMC_CODE1.Name = "colMC_CODE1"
        Me.colMC_CODE1.Visible = True
        Me.colMC_CODE1.VisibleIndex = 23
        '
        'colMC_CODE2
        '
        Me.colMC_CODE2.Caption = "MC2"
        Me.colMC_CODE2.FieldName = "MC_CODE2"
        Me.colMC_CODE2.Name = "colMC_CODE2"
        Me.colMC_CODE2.Visible = True
        Me.colMC_CODE2.VisibleIndex = 24
        '
        'colMC_CODE3
        '
        Me.colMC_CODE3.Caption = "MC3"
        Me.colMC_CODE3.FieldName = "MC_CODE3"
        Me.colMC_CODE3.Name = "colMC_CODE3"
        Me.colMC_CODE3.Visible = True
        Me.colMC_CODE3.VisibleIndex = 25
        '
        'colPROCESS_COST1
        '
        Me.colPROCESS_COST1.Caption = "Process Cost1"
        Me.colPROCESS_COST1.ColumnEdit = Me.ResN3
        Me.colPROCESS_COST1.FieldName = "PROCESS_COST1"
        Me.colPROCESS_COST1.Name = "colPROCESS_COST1"
        Me.colPROCESS_COST1.Visible = True
        Me.colPROCESS_COST1.VisibleIndex = 26
        Me.colPROCESS_COST1.Width = 92
        '
        'colPROCESS_COST2
        '
        Me.colPROCESS_COST2.Caption = "Process Cost2"
        Me.colPROCESS_COST2.ColumnEdit = Me.ResN3
        Me.colPROCESS_COST2.FieldName = "PROCESS_COST2"
        Me.colPROCESS_COST2.Name = "colPROCESS_COST2"
        Me.colPROCESS_COST2.Visible = True
        Me.colPROCESS_COST2.VisibleIndex = 27
        Me.colPROCESS_COST2.Width = 88
        '
        'colPROCESS_COST3
        '
        Me.colPROCESS_COST3.Caption = "Process Cost3"
        Me.colPROCESS_COST3.ColumnEdit = Me.ResN3
        Me.colPROCESS_COST3.FieldName = "PROCESS_COST3"
        Me.colPROCESS_COST3.Name = "colPROCESS_COST3"
        Me.colPROCESS_COST3.Visible = True
        Me.colPROCESS_COST3.VisibleIndex = 28
        Me.colPROCESS_COST3.Width = 91
        '
        'colPROCESS_COST_KGS
        '
        Me.colPROCESS_COST_KGS.Caption = "Process Cost"
        Me.colPROCESS_COST_KGS.ColumnEdit = Me.ResN3
        Me.colPROCESS_COST_KGS.FieldName = "PROCESS_COST_KGS"
        Me.colPROCESS_COST_KGS.Name = "colPROCESS_COST_KGS"
        Me.colPROCESS_COST_KGS.Visible = True
        Me.colPROCESS_COST_KGS.VisibleIndex = 29
        Me.colPROCESS_COST_KGS.Width = 92
        '
        'colRAW_PROFIT
        '
        Me.colRAW_PROFIT.Caption = "Raw Profit"
        Me.colRAW_PROFIT.ColumnEdit = Me.ResN2
        Me.colRAW_PROFIT.FieldName = "RAW_PROFIT"
        Me.colRAW_PROFIT.Name = "colRAW_PROFIT"
        Me.colRAW_PROFIT.Visible = True
        Me.colRAW_PROFIT.VisibleIndex = 32
        '
        'colSCRAP_AMT
        '
        Me.colSCRAP_AMT.Caption = "Scrap Loss"
        Me.colSCRAP_AMT.ColumnEdit = Me.ResN2
        Me.colSCRAP_AMT.FieldName = "SCRAP_AMT"
        Me.colSCRAP_AMT.Name = "colSCRAP_AMT"
        Me.colSCRAP_AMT.Visible = True
        Me.colSCRAP_AMT.VisibleIndex = 33
        '
        'colS_WT
        '
        Me.colS_WT.Caption = "S.WT"
        Me.colS_WT.FieldName = "S_WT"
        Me.colS_WT.Name = "colS_WT"
        Me.colS_WT.SummaryItem.DisplayFormat = "{0:N0}"
        Me.colS_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colS_WT.Visible = True
        Me.colS_WT.VisibleIndex = 30
        Me.colS_WT.Width = 68
        '
        'colS_COST
        '
        Me.colS_COST.Caption = "S.COST"
        Me.colS_COST.FieldName = "S_COST"
        Me.colS_COST.Name = "colS_COST"
        Me.colS_COST.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colS_COST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colS_COST.Visible = True
        Me.colS_COST.VisibleIndex = 31
        '
        'colEND_USER
        '
        Me.colEND_USER.Caption = "End User"
        Me.colEND_USER.FieldName = "END_USER"
        Me.colEND_USER.Name = "colEND_USER"
        Me.colEND_USER.Visible = True
        Me.colEND_USER.VisibleIndex = 34
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "END_USER"
        '
        'ZENRATOR021_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 582)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "ZENRATOR021_EXCEL"
        Me.Text = "ZENRATOR021_EXCEL"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxConsign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN3, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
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
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNIT_PRICE_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSALE_PRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResN2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colMATERIAL_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResN3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colPROCESS_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_ABV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_MC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFG_YEAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFG_MONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_COST_PER_KGS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFG_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFG_COST_KGS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_CODE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_CODE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_CODE3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST_KGS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRAW_PROFIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxConsign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents colS_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents colOUT_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents colEND_USER As DevExpress.XtraGrid.Columns.GridColumn
End Class
