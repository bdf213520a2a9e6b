<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZENRATOR020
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
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMAT_ABV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_YEAR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_MONTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTRACT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINVOICE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMATERIAL_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOTAL_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.DataColumn15 = New System.Data.DataColumn
        Me.colDISCOUNT_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.colRootMatNo = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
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
        Me.PanelControl3.BackgroundImage = Global.JALTETRA.My.Resources.Resources.Header2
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
        Me.LblHeaderName.Size = New System.Drawing.Size(506, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "ZENRATOR020 INVENTORY M/C DETAILS EXCEL"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.BtnView)
        Me.PanelControl1.Controls.Add(Me.BtnExport)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxMONTH)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Location = New System.Drawing.Point(7, 56)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1002, 53)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'BtnView
        '
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Image = Global.JALTETRA.My.Resources.Resources.list
        Me.BtnView.Location = New System.Drawing.Point(508, 8)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(95, 39)
        Me.BtnView.TabIndex = 4
        Me.BtnView.Text = "VIEW"
        '
        'BtnExport
        '
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.Image = Global.JALTETRA.My.Resources.Resources.file_transfer
        Me.BtnExport.Location = New System.Drawing.Point(609, 9)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(145, 39)
        Me.BtnExport.TabIndex = 5
        Me.BtnExport.Text = "Export to Excel"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(187, 20)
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
        Me.LabelControl11.Location = New System.Drawing.Point(334, 20)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "ปี :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.EnterMoveNextControl = True
        Me.TbxMONTH.Location = New System.Drawing.Point(256, 16)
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
        Me.TbxYEAR.Location = New System.Drawing.Point(375, 16)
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
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(7, 113)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1002, 467)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16})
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
        Me.DataColumn4.ColumnName = "MAT_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "IN_DATE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "CONTRACT_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "INVOICE_NO"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "MAT_SPEC"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "SIZE"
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
        Me.DataColumn13.ColumnName = "PROCESS_COST"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "TOTAL_COST"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMAT_ABV, Me.colIN_YEAR, Me.colIN_MONTH, Me.colMAT_NO, Me.colIN_DATE, Me.colCONTRACT_NO, Me.colINVOICE_NO, Me.colMAT_SPEC, Me.colSIZE, Me.colQTY, Me.colWT, Me.colMATERIAL_COST, Me.colPROCESS_COST, Me.colTOTAL_COST, Me.colDISCOUNT_COST, Me.colRootMatNo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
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
        Me.colMAT_ABV.Width = 67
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
        Me.colIN_MONTH.Width = 68
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 3
        Me.colMAT_NO.Width = 68
        '
        'colIN_DATE
        '
        Me.colIN_DATE.Caption = "IN DATE"
        Me.colIN_DATE.FieldName = "IN_DATE"
        Me.colIN_DATE.Name = "colIN_DATE"
        Me.colIN_DATE.Visible = True
        Me.colIN_DATE.VisibleIndex = 4
        Me.colIN_DATE.Width = 68
        '
        'colCONTRACT_NO
        '
        Me.colCONTRACT_NO.Caption = "CONTRACT NO"
        Me.colCONTRACT_NO.FieldName = "CONTRACT_NO"
        Me.colCONTRACT_NO.Name = "colCONTRACT_NO"
        Me.colCONTRACT_NO.Visible = True
        Me.colCONTRACT_NO.VisibleIndex = 5
        Me.colCONTRACT_NO.Width = 93
        '
        'colINVOICE_NO
        '
        Me.colINVOICE_NO.Caption = "INVOICE NO"
        Me.colINVOICE_NO.FieldName = "INVOICE_NO"
        Me.colINVOICE_NO.Name = "colINVOICE_NO"
        Me.colINVOICE_NO.Visible = True
        Me.colINVOICE_NO.VisibleIndex = 6
        Me.colINVOICE_NO.Width = 79
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 7
        Me.colMAT_SPEC.Width = 61
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 8
        Me.colSIZE.Width = 61
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.DisplayFormat = "{0:N}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 9
        Me.colQTY.Width = 45
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.DisplayFormat = "{0:N}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 10
        Me.colWT.Width = 48
        '
        'colMATERIAL_COST
        '
        Me.colMATERIAL_COST.Caption = "MATERIAL COST"
        Me.colMATERIAL_COST.FieldName = "MATERIAL_COST"
        Me.colMATERIAL_COST.Name = "colMATERIAL_COST"
        Me.colMATERIAL_COST.Visible = True
        Me.colMATERIAL_COST.VisibleIndex = 11
        Me.colMATERIAL_COST.Width = 106
        '
        'colPROCESS_COST
        '
        Me.colPROCESS_COST.Caption = "PROCESS COST"
        Me.colPROCESS_COST.FieldName = "PROCESS_COST"
        Me.colPROCESS_COST.Name = "colPROCESS_COST"
        Me.colPROCESS_COST.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colPROCESS_COST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPROCESS_COST.Visible = True
        Me.colPROCESS_COST.VisibleIndex = 12
        '
        'colTOTAL_COST
        '
        Me.colTOTAL_COST.Caption = "TOTAL COST"
        Me.colTOTAL_COST.FieldName = "TOTAL_COST"
        Me.colTOTAL_COST.Name = "colTOTAL_COST"
        Me.colTOTAL_COST.SummaryItem.DisplayFormat = "{0:N2}"
        Me.colTOTAL_COST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTOTAL_COST.Visible = True
        Me.colTOTAL_COST.VisibleIndex = 13
        Me.colTOTAL_COST.Width = 80
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "DISCOUNT_COST"
        '
        'colDISCOUNT_COST
        '
        Me.colDISCOUNT_COST.Caption = "DISCOUNT"
        Me.colDISCOUNT_COST.FieldName = "DISCOUNT_COST"
        Me.colDISCOUNT_COST.Name = "colDISCOUNT_COST"
        Me.colDISCOUNT_COST.Visible = True
        Me.colDISCOUNT_COST.VisibleIndex = 14
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "ROOT_MAT_NO"
        '
        'colRootMatNo
        '
        Me.colRootMatNo.Caption = "ROOT MAT NO"
        Me.colRootMatNo.FieldName = "ROOT_MAT_NO"
        Me.colRootMatNo.Name = "colRootMatNo"
        Me.colRootMatNo.Visible = True
        Me.colRootMatNo.VisibleIndex = 15
        '
        'ZENRATOR020
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 582)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "ZENRATOR020"
        Me.Text = "ZENRATOR020"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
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
    Friend WithEvents colMAT_ABV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_YEAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_MONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTRACT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVOICE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMATERIAL_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents colDISCOUNT_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents colRootMatNo As DevExpress.XtraGrid.Columns.GridColumn
End Class
