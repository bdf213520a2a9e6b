<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZENRATOR039_EXCEL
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
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.TABCONTROL = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPARAM_NAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCR_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEG_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGI_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHR_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOT_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResN2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ResN3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxEDATEMC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBDATEMC = New DevExpress.XtraEditors.TextEdit()
        Me.BtnViewMC = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnExportMC = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMONTHMC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxYEARMC = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxEDATEFG = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBDATEFG = New DevExpress.XtraEditors.TextEdit()
        Me.BtnViewFG = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnExportFG = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMONTHFG = New DevExpress.XtraEditors.TextEdit()
        Me.TbxYEARFG = New DevExpress.XtraEditors.TextEdit()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABCONTROL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TABCONTROL.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxEDATEMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDATEMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMONTHMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEARMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxEDATEFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDATEFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMONTHFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEARFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl3.TabIndex = 1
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
        Me.LblHeaderName.Size = New System.Drawing.Size(426, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "ZENRATOR039_EXCEL M/C F/G BALANCE"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PARAM_NAME"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "CR_WT"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "EG_WT"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "GI_WT"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "HR_WT"
        Me.DataColumn5.DataType = GetType(Integer)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "OT_WT"
        Me.DataColumn6.DataType = GetType(Integer)
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PARAM_NAME"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "CR_WT"
        Me.DataColumn8.DataType = GetType(Integer)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "EG_WT"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "GI_WT"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "HR_WT"
        Me.DataColumn11.DataType = GetType(Integer)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "OT_WT"
        Me.DataColumn12.DataType = GetType(Integer)
        '
        'TABCONTROL
        '
        Me.TABCONTROL.AppearancePage.Header.Options.UseTextOptions = True
        Me.TABCONTROL.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TABCONTROL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TABCONTROL.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.TABCONTROL.Location = New System.Drawing.Point(0, 50)
        Me.TABCONTROL.Name = "TABCONTROL"
        Me.TABCONTROL.SelectedTabPage = Me.XtraTabPage1
        Me.TABCONTROL.Size = New System.Drawing.Size(1016, 532)
        Me.TABCONTROL.TabIndex = 5
        Me.TABCONTROL.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1007, 501)
        Me.XtraTabPage1.Text = "M/C BALANCE"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 62)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN2, Me.ResN3})
        Me.GridControl1.Size = New System.Drawing.Size(1002, 436)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPARAM_NAME, Me.colCR_WT, Me.colEG_WT, Me.colGI_WT, Me.colHR_WT, Me.colOT_WT})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPARAM_NAME
        '
        Me.colPARAM_NAME.Caption = "PARAM NAME"
        Me.colPARAM_NAME.FieldName = "PARAM_NAME"
        Me.colPARAM_NAME.Name = "colPARAM_NAME"
        Me.colPARAM_NAME.Visible = True
        Me.colPARAM_NAME.VisibleIndex = 0
        '
        'colCR_WT
        '
        Me.colCR_WT.Caption = "CR WT"
        Me.colCR_WT.FieldName = "CR_WT"
        Me.colCR_WT.Name = "colCR_WT"
        Me.colCR_WT.Visible = True
        Me.colCR_WT.VisibleIndex = 1
        '
        'colEG_WT
        '
        Me.colEG_WT.Caption = "EG WT"
        Me.colEG_WT.FieldName = "EG_WT"
        Me.colEG_WT.Name = "colEG_WT"
        Me.colEG_WT.Visible = True
        Me.colEG_WT.VisibleIndex = 2
        '
        'colGI_WT
        '
        Me.colGI_WT.Caption = "GI WT"
        Me.colGI_WT.FieldName = "GI_WT"
        Me.colGI_WT.Name = "colGI_WT"
        Me.colGI_WT.Visible = True
        Me.colGI_WT.VisibleIndex = 3
        '
        'colHR_WT
        '
        Me.colHR_WT.Caption = "HR WT"
        Me.colHR_WT.FieldName = "HR_WT"
        Me.colHR_WT.Name = "colHR_WT"
        Me.colHR_WT.Visible = True
        Me.colHR_WT.VisibleIndex = 4
        '
        'colOT_WT
        '
        Me.colOT_WT.Caption = "OT WT"
        Me.colOT_WT.FieldName = "OT_WT"
        Me.colOT_WT.Name = "colOT_WT"
        Me.colOT_WT.Visible = True
        Me.colOT_WT.VisibleIndex = 5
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
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.TbxEDATEMC)
        Me.PanelControl1.Controls.Add(Me.TbxBDATEMC)
        Me.PanelControl1.Controls.Add(Me.BtnViewMC)
        Me.PanelControl1.Controls.Add(Me.BtnExportMC)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxMONTHMC)
        Me.PanelControl1.Controls.Add(Me.TbxYEARMC)
        Me.PanelControl1.Location = New System.Drawing.Point(2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1002, 53)
        Me.PanelControl1.TabIndex = 2
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(653, 18)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(17, 16)
        Me.LabelControl6.TabIndex = 18
        Me.LabelControl6.Text = "]"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(392, 18)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(17, 16)
        Me.LabelControl7.TabIndex = 17
        Me.LabelControl7.Text = "["
        '
        'TbxEDATEMC
        '
        Me.TbxEDATEMC.Enabled = False
        Me.TbxEDATEMC.EnterMoveNextControl = True
        Me.TbxEDATEMC.Location = New System.Drawing.Point(535, 16)
        Me.TbxEDATEMC.Name = "TbxEDATEMC"
        Me.TbxEDATEMC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEDATEMC.Properties.Appearance.Options.UseFont = True
        Me.TbxEDATEMC.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDATEMC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDATEMC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDATEMC.Size = New System.Drawing.Size(113, 22)
        Me.TbxEDATEMC.TabIndex = 14
        '
        'TbxBDATEMC
        '
        Me.TbxBDATEMC.Enabled = False
        Me.TbxBDATEMC.EnterMoveNextControl = True
        Me.TbxBDATEMC.Location = New System.Drawing.Point(416, 16)
        Me.TbxBDATEMC.Name = "TbxBDATEMC"
        Me.TbxBDATEMC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBDATEMC.Properties.Appearance.Options.UseFont = True
        Me.TbxBDATEMC.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDATEMC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDATEMC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDATEMC.Size = New System.Drawing.Size(113, 22)
        Me.TbxBDATEMC.TabIndex = 13
        '
        'BtnViewMC
        '
        Me.BtnViewMC.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewMC.Appearance.Options.UseFont = True
        Me.BtnViewMC.Image = My.Resources.Resources.list
        Me.BtnViewMC.Location = New System.Drawing.Point(695, 8)
        Me.BtnViewMC.Name = "BtnViewMC"
        Me.BtnViewMC.Size = New System.Drawing.Size(113, 39)
        Me.BtnViewMC.TabIndex = 7
        Me.BtnViewMC.Text = "VIEW M/C"
        '
        'BtnExportMC
        '
        Me.BtnExportMC.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExportMC.Appearance.Options.UseFont = True
        Me.BtnExportMC.Image = My.Resources.Resources.file_transfer
        Me.BtnExportMC.Location = New System.Drawing.Point(814, 8)
        Me.BtnExportMC.Name = "BtnExportMC"
        Me.BtnExportMC.Size = New System.Drawing.Size(145, 39)
        Me.BtnExportMC.TabIndex = 8
        Me.BtnExportMC.Text = "Export to Excel"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(118, 20)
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
        Me.LabelControl11.Location = New System.Drawing.Point(265, 20)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "ปี :"
        '
        'TbxMONTHMC
        '
        Me.TbxMONTHMC.Enabled = False
        Me.TbxMONTHMC.EnterMoveNextControl = True
        Me.TbxMONTHMC.Location = New System.Drawing.Point(187, 16)
        Me.TbxMONTHMC.Name = "TbxMONTHMC"
        Me.TbxMONTHMC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTHMC.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTHMC.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTHMC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTHMC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTHMC.Size = New System.Drawing.Size(72, 22)
        Me.TbxMONTHMC.TabIndex = 1
        '
        'TbxYEARMC
        '
        Me.TbxYEARMC.Enabled = False
        Me.TbxYEARMC.EnterMoveNextControl = True
        Me.TbxYEARMC.Location = New System.Drawing.Point(306, 16)
        Me.TbxYEARMC.Name = "TbxYEARMC"
        Me.TbxYEARMC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEARMC.Properties.Appearance.Options.UseFont = True
        Me.TbxYEARMC.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEARMC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEARMC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEARMC.Size = New System.Drawing.Size(72, 22)
        Me.TbxYEARMC.TabIndex = 3
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1007, 501)
        Me.XtraTabPage2.Text = "F/G BALANCE"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(2, 62)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.GridControl2.Size = New System.Drawing.Size(1002, 436)
        Me.GridControl2.TabIndex = 5
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsPrint.ExpandAllDetails = True
        Me.GridView2.OptionsPrint.UsePrintStyles = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "PARAM NAME"
        Me.GridColumn1.FieldName = "PARAM_NAME"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "CR WT"
        Me.GridColumn2.FieldName = "CR_WT"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "EG WT"
        Me.GridColumn3.FieldName = "EG_WT"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "GI WT"
        Me.GridColumn4.FieldName = "GI_WT"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "HR WT"
        Me.GridColumn5.FieldName = "HR_WT"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "OT WT"
        Me.GridColumn6.FieldName = "OT_WT"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.DisplayFormat.FormatString = "n3"
        Me.RepositoryItemTextEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit2.EditFormat.FormatString = "n3"
        Me.RepositoryItemTextEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit2.Mask.EditMask = "n3"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.TbxEDATEFG)
        Me.PanelControl2.Controls.Add(Me.TbxBDATEFG)
        Me.PanelControl2.Controls.Add(Me.BtnViewFG)
        Me.PanelControl2.Controls.Add(Me.BtnExportFG)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.TbxMONTHFG)
        Me.PanelControl2.Controls.Add(Me.TbxYEARFG)
        Me.PanelControl2.Location = New System.Drawing.Point(2, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1002, 53)
        Me.PanelControl2.TabIndex = 4
        Me.PanelControl2.Text = "PanelControl2"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(654, 18)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(17, 16)
        Me.LabelControl5.TabIndex = 16
        Me.LabelControl5.Text = "]"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(393, 18)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(17, 16)
        Me.LabelControl4.TabIndex = 15
        Me.LabelControl4.Text = "["
        '
        'TbxEDATEFG
        '
        Me.TbxEDATEFG.Enabled = False
        Me.TbxEDATEFG.EnterMoveNextControl = True
        Me.TbxEDATEFG.Location = New System.Drawing.Point(535, 16)
        Me.TbxEDATEFG.Name = "TbxEDATEFG"
        Me.TbxEDATEFG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEDATEFG.Properties.Appearance.Options.UseFont = True
        Me.TbxEDATEFG.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDATEFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDATEFG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDATEFG.Size = New System.Drawing.Size(113, 22)
        Me.TbxEDATEFG.TabIndex = 14
        '
        'TbxBDATEFG
        '
        Me.TbxBDATEFG.Enabled = False
        Me.TbxBDATEFG.EnterMoveNextControl = True
        Me.TbxBDATEFG.Location = New System.Drawing.Point(416, 16)
        Me.TbxBDATEFG.Name = "TbxBDATEFG"
        Me.TbxBDATEFG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBDATEFG.Properties.Appearance.Options.UseFont = True
        Me.TbxBDATEFG.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDATEFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDATEFG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDATEFG.Size = New System.Drawing.Size(113, 22)
        Me.TbxBDATEFG.TabIndex = 13
        '
        'BtnViewFG
        '
        Me.BtnViewFG.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewFG.Appearance.Options.UseFont = True
        Me.BtnViewFG.Image = My.Resources.Resources.list
        Me.BtnViewFG.Location = New System.Drawing.Point(695, 8)
        Me.BtnViewFG.Name = "BtnViewFG"
        Me.BtnViewFG.Size = New System.Drawing.Size(113, 39)
        Me.BtnViewFG.TabIndex = 7
        Me.BtnViewFG.Text = "VIEW F/G"
        '
        'BtnExportFG
        '
        Me.BtnExportFG.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExportFG.Appearance.Options.UseFont = True
        Me.BtnExportFG.Image = My.Resources.Resources.file_transfer
        Me.BtnExportFG.Location = New System.Drawing.Point(814, 8)
        Me.BtnExportFG.Name = "BtnExportFG"
        Me.BtnExportFG.Size = New System.Drawing.Size(145, 39)
        Me.BtnExportFG.TabIndex = 8
        Me.BtnExportFG.Text = "Export to Excel"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(118, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "เดือน :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(265, 20)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "ปี :"
        '
        'TbxMONTHFG
        '
        Me.TbxMONTHFG.Enabled = False
        Me.TbxMONTHFG.EnterMoveNextControl = True
        Me.TbxMONTHFG.Location = New System.Drawing.Point(187, 16)
        Me.TbxMONTHFG.Name = "TbxMONTHFG"
        Me.TbxMONTHFG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTHFG.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTHFG.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTHFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTHFG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTHFG.Size = New System.Drawing.Size(72, 22)
        Me.TbxMONTHFG.TabIndex = 1
        '
        'TbxYEARFG
        '
        Me.TbxYEARFG.Enabled = False
        Me.TbxYEARFG.EnterMoveNextControl = True
        Me.TbxYEARFG.Location = New System.Drawing.Point(306, 16)
        Me.TbxYEARFG.Name = "TbxYEARFG"
        Me.TbxYEARFG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEARFG.Properties.Appearance.Options.UseFont = True
        Me.TbxYEARFG.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEARFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEARFG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEARFG.Size = New System.Drawing.Size(72, 22)
        Me.TbxYEARFG.TabIndex = 3
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.DefaultExt = "xls"
        Me.SaveFileDialog2.Filter = "Excel File|*.xls"
        '
        'ZENRATOR039_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 582)
        Me.Controls.Add(Me.TABCONTROL)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "ZENRATOR039_EXCEL"
        Me.Text = "ZENRATOR039_EXCEL"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABCONTROL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TABCONTROL.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxEDATEMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDATEMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMONTHMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEARMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxEDATEFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDATEFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMONTHFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEARFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents TABCONTROL As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnViewMC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExportMC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMONTHMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxYEARMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxEDATEMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBDATEMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPARAM_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCR_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEG_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGI_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHR_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOT_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResN2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResN3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxEDATEFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBDATEFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnViewFG As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExportFG As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMONTHFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxYEARFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
End Class
