Partial Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TbxYEAR_FG_OLD.Location = New System.Drawing.Point(56, 9)
        Me.TbxYEAR_FG_OLD.Name = "TbxYEAR_FG_OLD"
        Me.TbxYEAR_FG_OLD.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR_FG_OLD.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR_FG_OLD.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR_FG_OLD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR_FG_OLD.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR_FG_OLD.Size = New System.Drawing.Size(68, 22)
        Me.TbxYEAR_FG_OLD.TabIndex = 0
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.ReportViewFG_New)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(827, 512)
        Me.XtraTabPage5.Text = "F/G New Stock"
        '
        'ReportViewFG_New
        '
        Me.ReportViewFG_New.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewFG_New.Location = New System.Drawing.Point(3, 49)
        Me.ReportViewFG_New.Name = "ReportViewFG_New"
        Me.ReportViewFG_New.Size = New System.Drawing.Size(821, 463)
        Me.ReportViewFG_New.TabIndex = 1
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.BtnViewReportFG_New)
        Me.PanelControl6.Controls.Add(Me.LabelControl69)
        Me.PanelControl6.Controls.Add(Me.LabelControl70)
        Me.PanelControl6.Controls.Add(Me.TbxMONTH_FG_NEW)
        Me.PanelControl6.Controls.Add(Me.TbxYEAR_FG_NEW)
        Me.PanelControl6.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(821, 40)
        Me.PanelControl6.TabIndex = 0
        Me.PanelControl6.Text = "PanelControl6"
        '
        'BtnViewReportFG_New
        '
        Me.BtnViewReportFG_New.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReportFG_New.Appearance.Options.UseFont = True
        Me.BtnViewReportFG_New.Image = My.Resources.Resources.print
        Me.BtnViewReportFG_New.Location = New System.Drawing.Point(362, 5)
        Me.BtnViewReportFG_New.Name = "BtnViewReportFG_New"
        Me.BtnViewReportFG_New.Size = New System.Drawing.Size(95, 30)
        Me.BtnViewReportFG_New.TabIndex = 2
        Me.BtnViewReportFG_New.Text = "VIEW"
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl69.Appearance.Options.UseFont = True
        Me.LabelControl69.Appearance.Options.UseTextOptions = True
        Me.LabelControl69.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl69.Location = New System.Drawing.Point(145, 11)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl69.TabIndex = 2
        Me.LabelControl69.Text = "Month :"
        '
        'LabelControl70
        '
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl70.Appearance.Options.UseFont = True
        Me.LabelControl70.Appearance.Options.UseTextOptions = True
        Me.LabelControl70.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl70.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl70.TabIndex = 0
        Me.LabelControl70.Text = "Year :"
        '
        'TbxMONTH_FG_NEW
        '
        Me.TbxMONTH_FG_NEW.EnterMoveNextControl = True
        Me.TbxMONTH_FG_NEW.Location = New System.Drawing.Point(206, 8)
        Me.TbxMONTH_FG_NEW.Name = "TbxMONTH_FG_NEW"
        Me.TbxMONTH_FG_NEW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH_FG_NEW.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH_FG_NEW.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH_FG_NEW.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH_FG_NEW.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH_FG_NEW.Size = New System.Drawing.Size(63, 22)
        Me.TbxMONTH_FG_NEW.TabIndex = 1
        '
        'TbxYEAR_FG_NEW
        '
        Me.TbxYEAR_FG_NEW.EnterMoveNextControl = True
        Me.TbxYEAR_FG_NEW.Location = New System.Drawing.Point(56, 9)
        Me.TbxYEAR_FG_NEW.Name = "TbxYEAR_FG_NEW"
        Me.TbxYEAR_FG_NEW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR_FG_NEW.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR_FG_NEW.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR_FG_NEW.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR_FG_NEW.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR_FG_NEW.Size = New System.Drawing.Size(68, 22)
        Me.TbxYEAR_FG_NEW.TabIndex = 0
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.ReportViewFG_Ind)
        Me.XtraTabPage6.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(827, 512)
        Me.XtraTabPage6.Text = "F/G Total"
        '
        'ReportViewFG_Ind
        '
        Me.ReportViewFG_Ind.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewFG_Ind.Location = New System.Drawing.Point(3, 49)
        Me.ReportViewFG_Ind.Name = "ReportViewFG_Ind"
        Me.ReportViewFG_Ind.Size = New System.Drawing.Size(821, 463)
        Me.ReportViewFG_Ind.TabIndex = 1
        '
        'PanelControl7
        '
        Me.PanelControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl7.Controls.Add(Me.ChkConsign1)
        Me.PanelControl7.Controls.Add(Me.BtnViewReportFG_Ind)
        Me.PanelControl7.Controls.Add(Me.LabelControl71)
        Me.PanelControl7.Controls.Add(Me.LabelControl72)
        Me.PanelControl7.Controls.Add(Me.TbxMONTH_FG_IND)
        Me.PanelControl7.Controls.Add(Me.TbxYEAR_FG_IND)
        Me.PanelControl7.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(821, 40)
        Me.PanelControl7.TabIndex = 0
        Me.PanelControl7.Text = "PanelControl7"
        '
        'ChkConsign1
        '
        Me.ChkConsign1.Location = New System.Drawing.Point(280, 9)
        Me.ChkConsign1.Name = "ChkConsign1"
        Me.ChkConsign1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkConsign1.Properties.Appearance.Options.UseFont = True
        Me.ChkConsign1.Properties.Caption = "Consignment"
        Me.ChkConsign1.Size = New System.Drawing.Size(120, 21)
        Me.ChkConsign1.TabIndex = 3
        '
        'BtnViewReportFG_Ind
        '
        Me.BtnViewReportFG_Ind.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReportFG_Ind.Appearance.Options.UseFont = True
        Me.BtnViewReportFG_Ind.Image = My.Resources.Resources.print
        Me.BtnViewReportFG_Ind.Location = New System.Drawing.Point(410, 5)
        Me.BtnViewReportFG_Ind.Name = "BtnViewReportFG_Ind"
        Me.BtnViewReportFG_Ind.Size = New System.Drawing.Size(95, 30)
        Me.BtnViewReportFG_Ind.TabIndex = 4
        Me.BtnViewReportFG_Ind.Text = "VIEW"
        '
        'LabelControl71
        '
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl71.Appearance.Options.UseFont = True
        Me.LabelControl71.Appearance.Options.UseTextOptions = True
        Me.LabelControl71.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl71.Location = New System.Drawing.Point(145, 11)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl71.TabIndex = 2
        Me.LabelControl71.Text = "Month :"
        '
        'LabelControl72
        '
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl72.Appearance.Options.UseFont = True
        Me.LabelControl72.Appearance.Options.UseTextOptions = True
        Me.LabelControl72.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl72.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl72.TabIndex = 0
        Me.LabelControl72.Text = "Year :"
        '
        'TbxMONTH_FG_IND
        '
        Me.TbxMONTH_FG_IND.EnterMoveNextControl = True
        Me.TbxMONTH_FG_IND.Location = New System.Drawing.Point(206, 8)
        Me.TbxMONTH_FG_IND.Name = "TbxMONTH_FG_IND"
        Me.TbxMONTH_FG_IND.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH_FG_IND.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH_FG_IND.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH_FG_IND.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH_FG_IND.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH_FG_IND.Size = New System.Drawing.Size(63, 22)
        Me.TbxMONTH_FG_IND.TabIndex = 1
        '
        'TbxYEAR_FG_IND
        '
        Me.TbxYEAR_FG_IND.EnterMoveNextControl = True
        Me.TbxYEAR_FG_IND.Location = New System.Drawing.Point(56, 9)
        Me.TbxYEAR_FG_IND.Name = "TbxYEAR_FG_IND"
        Me.TbxYEAR_FG_IND.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR_FG_IND.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR_FG_IND.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR_FG_IND.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR_FG_IND.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR_FG_IND.Size = New System.Drawing.Size(68, 22)
        Me.TbxYEAR_FG_IND.TabIndex = 0
        '
        'XtraTabPage11
        '
        Me.XtraTabPage11.Controls.Add(Me.ReportFixPrice)
        Me.XtraTabPage11.Controls.Add(Me.PanelControl15)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(827, 512)
        Me.XtraTabPage11.Text = "F/G Fix Price"
        '
        'ReportFixPrice
        '
        Me.ReportFixPrice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportFixPrice.Location = New System.Drawing.Point(3, 49)
        Me.ReportFixPrice.Name = "ReportFixPrice"
        Me.ReportFixPrice.Size = New System.Drawing.Size(821, 463)
        Me.ReportFixPrice.TabIndex = 1
        '
        'PanelControl15
        '
        Me.PanelControl15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl15.Controls.Add(Me.ChkCONSIGN_FLAG)
        Me.PanelControl15.Controls.Add(Me.TbxFixPriceViewReport)
        Me.PanelControl15.Controls.Add(Me.LabelControl119)
        Me.PanelControl15.Controls.Add(Me.LabelControl120)
        Me.PanelControl15.Controls.Add(Me.TbxFixPriceMonth)
        Me.PanelControl15.Controls.Add(Me.TbxFixPriceYear)
        Me.PanelControl15.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(821, 40)
        Me.PanelControl15.TabIndex = 0
        Me.PanelControl15.Text = "PanelControl15"
        '
        'ChkCONSIGN_FLAG
        '
        Me.ChkCONSIGN_FLAG.Location = New System.Drawing.Point(280, 9)
        Me.ChkCONSIGN_FLAG.Name = "ChkCONSIGN_FLAG"
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCONSIGN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCONSIGN_FLAG.Properties.Caption = "Consignment"
        Me.ChkCONSIGN_FLAG.Size = New System.Drawing.Size(120, 21)
        Me.ChkCONSIGN_FLAG.TabIndex = 3
        '
        'TbxFixPriceViewReport
        '
        Me.TbxFixPriceViewReport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFixPriceViewReport.Appearance.Options.UseFont = True
        Me.TbxFixPriceViewReport.Image = My.Resources.Resources.print
        Me.TbxFixPriceViewReport.Location = New System.Drawing.Point(410, 5)
        Me.TbxFixPriceViewReport.Name = "TbxFixPriceViewReport"
        Me.TbxFixPriceViewReport.Size = New System.Drawing.Size(95, 30)
        Me.TbxFixPriceViewReport.TabIndex = 4
        Me.TbxFixPriceViewReport.Text = "VIEW"
        '
        'LabelControl119
        '
        Me.LabelControl119.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl119.Appearance.Options.UseFont = True
        Me.LabelControl119.Appearance.Options.UseTextOptions = True
        Me.LabelControl119.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl119.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl119.Location = New System.Drawing.Point(145, 11)
        Me.LabelControl119.Name = "LabelControl119"
        Me.LabelControl119.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl119.TabIndex = 2
        Me.LabelControl119.Text = "Month :"
        '
        'LabelControl120
        '
        Me.LabelControl120.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl120.Appearance.Options.UseFont = True
        Me.LabelControl120.Appearance.Options.UseTextOptions = True
        Me.LabelControl120.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl120.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl120.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl120.Name = "LabelControl120"
        Me.LabelControl120.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl120.TabIndex = 0
        Me.LabelControl120.Text = "Year :"
        '
        'TbxFixPriceMonth
        '
        Me.TbxFixPriceMonth.EnterMoveNextControl = True
        Me.TbxFixPriceMonth.Location = New System.Drawing.Point(206, 8)
        Me.TbxFixPriceMonth.Name = "TbxFixPriceMonth"
        Me.TbxFixPriceMonth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFixPriceMonth.Properties.Appearance.Options.UseFont = True
        Me.TbxFixPriceMonth.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxFixPriceMonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFixPriceMonth.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFixPriceMonth.Size = New System.Drawing.Size(63, 22)
        Me.TbxFixPriceMonth.TabIndex = 1
        '
        'TbxFixPriceYear
        '
        Me.TbxFixPriceYear.EnterMoveNextControl = True
        Me.TbxFixPriceYear.Location = New System.Drawing.Point(56, 9)
        Me.TbxFixPriceYear.Name = "TbxFixPriceYear"
        Me.TbxFixPriceYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFixPriceYear.Properties.Appearance.Options.UseFont = True
        Me.TbxFixPriceYear.Properties.Mask.EditMask = "\d{4}"
        Me.TbxFixPriceYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFixPriceYear.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFixPriceYear.Size = New System.Drawing.Size(68, 22)
        Me.TbxFixPriceYear.TabIndex = 0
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
        Me.PanelControl3.Size = New System.Drawing.Size(845, 33)
        Me.PanelControl3.TabIndex = 1
        Me.PanelControl3.Text = "PanelControl3"
        '
        'LblHeaderName
        '
        Me.LblHeaderName.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblHeaderName.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderName.Appearance.Options.UseFont = True
        Me.LblHeaderName.Appearance.Options.UseForeColor = True
        Me.LblHeaderName.Location = New System.Drawing.Point(28, 0)
        Me.LblHeaderName.Name = "LblHeaderName"
        Me.LblHeaderName.Size = New System.Drawing.Size(250, 33)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSP53 INVENTORY COST"
        '
        'CSP53
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 616)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "CSP53"
        Me.Text = "CSP53 INVENTORY COST"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.TabSubMC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSubMC.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TbxMC_CR_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_OT_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_HR_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_GI_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_EG_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_DEDUCT_BAHT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_DEDUCT_PCT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_DEDUCT_PCT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_OT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_HR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_GI_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_EG_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_CR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_CR_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_OT_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_HR_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_EG_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMC_GI_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMCDateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMCDateFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage8.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxMONTH_MC_OLD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR_MC_OLD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage9.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TbxMONTH_MC_NEW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR_MC_NEW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage10.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.TbxMONTH_MC_IND.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR_MC_IND.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.TabSubFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSubFG.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        Me.PanelControl14.PerformLayout()
        CType(Me.Tbx9CR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx9OT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx9HR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx9GI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx9EG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        Me.PanelControl13.PerformLayout()
        CType(Me.Tbx8CR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx8OT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx8HR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx8GI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx8EG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        Me.PanelControl12.PerformLayout()
        CType(Me.Tbx7CR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx7OT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx7HR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx7GI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx7EG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        Me.PanelControl11.PerformLayout()
        CType(Me.Tbx6CR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx6OT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx6HR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx6GI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx6EG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        Me.PanelControl10.PerformLayout()
        CType(Me.Tbx5CR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx5OT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx5HR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx5GI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx5EG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.PanelControl9.PerformLayout()
        CType(Me.Tbx4CR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx4OT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx4HR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx4GI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx4EG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.PanelControl8.PerformLayout()
        CType(Me.Tbx3CR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx3OT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx3HR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx3GI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbx3EG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TbxFG_CR_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_OT_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_HR_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_GI_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_EG_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_OT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_HR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_GI_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_EG_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_CR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_CR_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_OT_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_HR_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_EG_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFG_GI_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFGDateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFGDateFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.TbxMONTH_FG_OLD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR_FG_OLD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.TbxMONTH_FG_NEW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR_FG_NEW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.ChkConsign1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMONTH_FG_IND.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR_FG_IND.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage11.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        Me.PanelControl15.PerformLayout()
        CType(Me.ChkCONSIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFixPriceMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFixPriceYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
