Partial Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP53))
        Me.LabelControl54.Appearance.Options.UseTextOptions = True
        Me.LabelControl54.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl54.Location = New System.Drawing.Point(24, 13)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl54.TabIndex = 12
        Me.LabelControl54.Text = "From Date :"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.ReportViewMC_Old)
        Me.XtraTabPage8.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(827, 512)
        Me.XtraTabPage8.Text = "M/C Old Stock"
        '
        'ReportViewMC_Old
        '
        Me.ReportViewMC_Old.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewMC_Old.Location = New System.Drawing.Point(3, 49)
        Me.ReportViewMC_Old.Name = "ReportViewMC_Old"
        Me.ReportViewMC_Old.Size = New System.Drawing.Size(823, 463)
        Me.ReportViewMC_Old.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.BtnViewReportMC_Old)
        Me.PanelControl1.Controls.Add(Me.LabelControl61)
        Me.PanelControl1.Controls.Add(Me.LabelControl62)
        Me.PanelControl1.Controls.Add(Me.TbxMONTH_MC_OLD)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR_MC_OLD)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(823, 40)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'BtnViewReportMC_Old
        '
        Me.BtnViewReportMC_Old.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReportMC_Old.Appearance.Options.UseFont = True
        Me.BtnViewReportMC_Old.Image = Global.JALTETRA.My.Resources.Resources.print
        Me.BtnViewReportMC_Old.Location = New System.Drawing.Point(362, 5)
        Me.BtnViewReportMC_Old.Name = "BtnViewReportMC_Old"
        Me.BtnViewReportMC_Old.Size = New System.Drawing.Size(95, 30)
        Me.BtnViewReportMC_Old.TabIndex = 2
        Me.BtnViewReportMC_Old.Text = "VIEW"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseTextOptions = True
        Me.LabelControl61.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl61.Location = New System.Drawing.Point(145, 11)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl61.TabIndex = 2
        Me.LabelControl61.Text = "Month :"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseTextOptions = True
        Me.LabelControl62.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl62.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl62.TabIndex = 0
        Me.LabelControl62.Text = "Year :"
        '
        'TbxMONTH_MC_OLD
        '
        Me.TbxMONTH_MC_OLD.EnterMoveNextControl = True
        Me.TbxMONTH_MC_OLD.Location = New System.Drawing.Point(206, 8)
        Me.TbxMONTH_MC_OLD.Name = "TbxMONTH_MC_OLD"
        Me.TbxMONTH_MC_OLD.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH_MC_OLD.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH_MC_OLD.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH_MC_OLD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH_MC_OLD.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH_MC_OLD.Size = New System.Drawing.Size(63, 22)
        Me.TbxMONTH_MC_OLD.TabIndex = 1
        '
        'TbxYEAR_MC_OLD
        '
        Me.TbxYEAR_MC_OLD.EnterMoveNextControl = True
        Me.TbxYEAR_MC_OLD.Location = New System.Drawing.Point(56, 9)
        Me.TbxYEAR_MC_OLD.Name = "TbxYEAR_MC_OLD"
        Me.TbxYEAR_MC_OLD.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR_MC_OLD.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR_MC_OLD.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR_MC_OLD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR_MC_OLD.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR_MC_OLD.Size = New System.Drawing.Size(68, 22)
        Me.TbxYEAR_MC_OLD.TabIndex = 0
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.ReportViewMC_New)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(827, 512)
        Me.XtraTabPage9.Text = "M/C New Stock"
        '
        'ReportViewMC_New
        '
        Me.ReportViewMC_New.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewMC_New.Location = New System.Drawing.Point(3, 49)
        Me.ReportViewMC_New.Name = "ReportViewMC_New"
        Me.ReportViewMC_New.Size = New System.Drawing.Size(823, 463)
        Me.ReportViewMC_New.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.BtnViewReportMC_New)
        Me.PanelControl2.Controls.Add(Me.LabelControl63)
        Me.PanelControl2.Controls.Add(Me.LabelControl64)
        Me.PanelControl2.Controls.Add(Me.TbxMONTH_MC_NEW)
        Me.PanelControl2.Controls.Add(Me.TbxYEAR_MC_NEW)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(823, 40)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnViewReportMC_New
        '
        Me.BtnViewReportMC_New.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReportMC_New.Appearance.Options.UseFont = True
        Me.BtnViewReportMC_New.Image = Global.JALTETRA.My.Resources.Resources.print
        Me.BtnViewReportMC_New.Location = New System.Drawing.Point(362, 5)
        Me.BtnViewReportMC_New.Name = "BtnViewReportMC_New"
        Me.BtnViewReportMC_New.Size = New System.Drawing.Size(95, 30)
        Me.BtnViewReportMC_New.TabIndex = 2
        Me.BtnViewReportMC_New.Text = "VIEW"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Appearance.Options.UseTextOptions = True
        Me.LabelControl63.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl63.Location = New System.Drawing.Point(145, 11)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl63.TabIndex = 2
        Me.LabelControl63.Text = "Month :"
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl64.Appearance.Options.UseFont = True
        Me.LabelControl64.Appearance.Options.UseTextOptions = True
        Me.LabelControl64.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl64.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl64.TabIndex = 0
        Me.LabelControl64.Text = "Year :"
        '
        'TbxMONTH_MC_NEW
        '
        Me.TbxMONTH_MC_NEW.EnterMoveNextControl = True
        Me.TbxMONTH_MC_NEW.Location = New System.Drawing.Point(206, 8)
        Me.TbxMONTH_MC_NEW.Name = "TbxMONTH_MC_NEW"
        Me.TbxMONTH_MC_NEW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH_MC_NEW.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH_MC_NEW.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH_MC_NEW.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH_MC_NEW.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH_MC_NEW.Size = New System.Drawing.Size(63, 22)
        Me.TbxMONTH_MC_NEW.TabIndex = 1
        '
        'TbxYEAR_MC_NEW
        '
        Me.TbxYEAR_MC_NEW.EnterMoveNextControl = True
        Me.TbxYEAR_MC_NEW.Location = New System.Drawing.Point(56, 9)
        Me.TbxYEAR_MC_NEW.Name = "TbxYEAR_MC_NEW"
        Me.TbxYEAR_MC_NEW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR_MC_NEW.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR_MC_NEW.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR_MC_NEW.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR_MC_NEW.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR_MC_NEW.Size = New System.Drawing.Size(68, 22)
        Me.TbxYEAR_MC_NEW.TabIndex = 0
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.ReportViewMC_Ind)
        Me.XtraTabPage10.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(827, 512)
        Me.XtraTabPage10.Text = "M/C Total"
        '
        'ReportViewMC_Ind
        '
        Me.ReportViewMC_Ind.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewMC_Ind.Location = New System.Drawing.Point(3, 49)
        Me.ReportViewMC_Ind.Name = "ReportViewMC_Ind"
        Me.ReportViewMC_Ind.Size = New System.Drawing.Size(823, 463)
        Me.ReportViewMC_Ind.TabIndex = 1
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.BtnViewReportMC_Ind)
        Me.PanelControl4.Controls.Add(Me.LabelControl65)
        Me.PanelControl4.Controls.Add(Me.LabelControl66)
        Me.PanelControl4.Controls.Add(Me.TbxMONTH_MC_IND)
        Me.PanelControl4.Controls.Add(Me.TbxYEAR_MC_IND)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(823, 40)
        Me.PanelControl4.TabIndex = 0
        Me.PanelControl4.Text = "PanelControl4"
        '
        'BtnViewReportMC_Ind
        '
        Me.BtnViewReportMC_Ind.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReportMC_Ind.Appearance.Options.UseFont = True
        Me.BtnViewReportMC_Ind.Image = Global.JALTETRA.My.Resources.Resources.print
        Me.BtnViewReportMC_Ind.Location = New System.Drawing.Point(362, 5)
        Me.BtnViewReportMC_Ind.Name = "BtnViewReportMC_Ind"
        Me.BtnViewReportMC_Ind.Size = New System.Drawing.Size(95, 30)
        Me.BtnViewReportMC_Ind.TabIndex = 2
        Me.BtnViewReportMC_Ind.Text = "VIEW"
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Appearance.Options.UseTextOptions = True
        Me.LabelControl65.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl65.Location = New System.Drawing.Point(145, 11)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl65.TabIndex = 2
        Me.LabelControl65.Text = "Month :"
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl66.Appearance.Options.UseFont = True
        Me.LabelControl66.Appearance.Options.UseTextOptions = True
        Me.LabelControl66.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl66.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl66.TabIndex = 0
        Me.LabelControl66.Text = "Year :"
        '
        'TbxMONTH_MC_IND
        '
        Me.TbxMONTH_MC_IND.EnterMoveNextControl = True
        Me.TbxMONTH_MC_IND.Location = New System.Drawing.Point(206, 8)
        Me.TbxMONTH_MC_IND.Name = "TbxMONTH_MC_IND"
        Me.TbxMONTH_MC_IND.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH_MC_IND.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH_MC_IND.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH_MC_IND.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH_MC_IND.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH_MC_IND.Size = New System.Drawing.Size(63, 22)
        Me.TbxMONTH_MC_IND.TabIndex = 1
        '
        'TbxYEAR_MC_IND
        '
        Me.TbxYEAR_MC_IND.EnterMoveNextControl = True
        Me.TbxYEAR_MC_IND.Location = New System.Drawing.Point(56, 9)
        Me.TbxYEAR_MC_IND.Name = "TbxYEAR_MC_IND"
        Me.TbxYEAR_MC_IND.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR_MC_IND.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR_MC_IND.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR_MC_IND.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR_MC_IND.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR_MC_IND.Size = New System.Drawing.Size(68, 22)
        Me.TbxYEAR_MC_IND.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.TabSubFG)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(836, 546)
        Me.XtraTabPage2.Text = "F/G"
        '
        'TabSubFG
        '
        Me.TabSubFG.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSubFG.AppearancePage.Header.Options.UseFont = True
        Me.TabSubFG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabSubFG.Location = New System.Drawing.Point(0, 0)
        Me.TabSubFG.Name = "TabSubFG"
        Me.TabSubFG.SelectedTabPage = Me.XtraTabPage3
        Me.TabSubFG.Size = New System.Drawing.Size(836, 546)
        Me.TabSubFG.TabIndex = 0
        Me.TabSubFG.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage11})
        Me.TabSubFG.Text = "XtraTabControl2"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.BtnFGClear)
        Me.XtraTabPage3.Controls.Add(Me.BtnFGProcess)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl117)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl14)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl13)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl116)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl12)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl115)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl11)
        Me.XtraTabPage3.Controls.Add(Me.BtnAnotherTypeProcess)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl10)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl8)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage3.Controls.Add(Me.TbxFGDateTo)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage3.Controls.Add(Me.TbxFGDateFrom)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(827, 512)
        Me.XtraTabPage3.Text = "F/G Process"
        '
        'BtnFGClear
        '
        Me.BtnFGClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFGClear.Appearance.Options.UseFont = True
        Me.BtnFGClear.Image = CType(resources.GetObject("BtnFGClear.Image"), System.Drawing.Image)
        Me.BtnFGClear.Location = New System.Drawing.Point(704, 1)
        Me.BtnFGClear.Name = "BtnFGClear"
        Me.BtnFGClear.Size = New System.Drawing.Size(122, 35)
        Me.BtnFGClear.TabIndex = 3
        Me.BtnFGClear.Text = "CLEAR"
        '
        'BtnFGProcess
        '
        Me.BtnFGProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFGProcess.Appearance.Options.UseFont = True
        Me.BtnFGProcess.Image = Global.JALTETRA.My.Resources.Resources.gear
        Me.BtnFGProcess.Location = New System.Drawing.Point(560, 1)
        Me.BtnFGProcess.Name = "BtnFGProcess"
        Me.BtnFGProcess.Size = New System.Drawing.Size(138, 35)
        Me.BtnFGProcess.TabIndex = 2
        Me.BtnFGProcess.Text = "F/G PROCESS"
        '
        'LabelControl117
        '
        Me.LabelControl117.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl117.Appearance.Options.UseFont = True
        Me.LabelControl117.Appearance.Options.UseTextOptions = True
        Me.LabelControl117.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl117.Location = New System.Drawing.Point(629, 435)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(190, 13)
        Me.LabelControl117.TabIndex = 28
        Me.LabelControl117.Text = "2. ประมวลผล ANOTHER TYPE PROCESS"
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.LabelControl109)
        Me.PanelControl14.Controls.Add(Me.Tbx9CR)
        Me.PanelControl14.Controls.Add(Me.Tbx9OT)
        Me.PanelControl14.Controls.Add(Me.LabelControl110)
        Me.PanelControl14.Controls.Add(Me.Tbx9HR)
        Me.PanelControl14.Controls.Add(Me.Tbx9GI)
        Me.PanelControl14.Controls.Add(Me.LabelControl111)
        Me.PanelControl14.Controls.Add(Me.LabelControl112)
        Me.PanelControl14.Controls.Add(Me.Tbx9EG)
        Me.PanelControl14.Controls.Add(Me.LabelControl113)
        Me.PanelControl14.Controls.Add(Me.LabelControl114)
        Me.PanelControl14.Location = New System.Drawing.Point(446, 328)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(167, 144)
        Me.PanelControl14.TabIndex = 24
        Me.PanelControl14.Text = "PanelControl14"
        '
        'LabelControl109
        '
        Me.LabelControl109.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl109.Appearance.Options.UseFont = True
        Me.LabelControl109.Appearance.Options.UseTextOptions = True
        Me.LabelControl109.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl109.Location = New System.Drawing.Point(9, 5)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl109.TabIndex = 19
        Me.LabelControl109.Text = "C1-C9 [Type:9]"
        '
        'Tbx9CR
        '
        Me.Tbx9CR.EnterMoveNextControl = True
        Me.Tbx9CR.Location = New System.Drawing.Point(48, 25)
        Me.Tbx9CR.Name = "Tbx9CR"
        Me.Tbx9CR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx9CR.Properties.Appearance.Options.UseFont = True
        Me.Tbx9CR.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx9CR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx9CR.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx9CR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9CR.Properties.EditFormat.FormatString = "n2"
        Me.Tbx9CR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9CR.Properties.Mask.EditMask = "f3"
        Me.Tbx9CR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx9CR.Size = New System.Drawing.Size(99, 22)
        Me.Tbx9CR.TabIndex = 14
        '
        'Tbx9OT
        '
        Me.Tbx9OT.EnterMoveNextControl = True
        Me.Tbx9OT.Location = New System.Drawing.Point(48, 117)
        Me.Tbx9OT.Name = "Tbx9OT"
        Me.Tbx9OT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx9OT.Properties.Appearance.Options.UseFont = True
        Me.Tbx9OT.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx9OT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx9OT.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx9OT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9OT.Properties.EditFormat.FormatString = "n2"
        Me.Tbx9OT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9OT.Properties.Mask.EditMask = "f3"
        Me.Tbx9OT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx9OT.Size = New System.Drawing.Size(99, 22)
        Me.Tbx9OT.TabIndex = 18
        '
        'LabelControl110
        '
        Me.LabelControl110.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl110.Appearance.Options.UseFont = True
        Me.LabelControl110.Appearance.Options.UseTextOptions = True
        Me.LabelControl110.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl110.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl110.Location = New System.Drawing.Point(10, 28)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl110.TabIndex = 21
        Me.LabelControl110.Text = "CR :"
        '
        'Tbx9HR
        '
        Me.Tbx9HR.EnterMoveNextControl = True
        Me.Tbx9HR.Location = New System.Drawing.Point(48, 94)
        Me.Tbx9HR.Name = "Tbx9HR"
        Me.Tbx9HR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx9HR.Properties.Appearance.Options.UseFont = True
        Me.Tbx9HR.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx9HR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx9HR.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx9HR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9HR.Properties.EditFormat.FormatString = "n2"
        Me.Tbx9HR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9HR.Properties.Mask.EditMask = "f3"
        Me.Tbx9HR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx9HR.Size = New System.Drawing.Size(99, 22)
        Me.Tbx9HR.TabIndex = 17
        '
        'Tbx9GI
        '
        Me.Tbx9GI.EnterMoveNextControl = True
        Me.Tbx9GI.Location = New System.Drawing.Point(48, 71)
        Me.Tbx9GI.Name = "Tbx9GI"
        Me.Tbx9GI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx9GI.Properties.Appearance.Options.UseFont = True
        Me.Tbx9GI.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx9GI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx9GI.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx9GI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9GI.Properties.EditFormat.FormatString = "n2"
        Me.Tbx9GI.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9GI.Properties.Mask.EditMask = "f3"
        Me.Tbx9GI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx9GI.Size = New System.Drawing.Size(99, 22)
        Me.Tbx9GI.TabIndex = 16
        '
        'LabelControl111
        '
        Me.LabelControl111.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl111.Appearance.Options.UseFont = True
        Me.LabelControl111.Appearance.Options.UseTextOptions = True
        Me.LabelControl111.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl111.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl111.Location = New System.Drawing.Point(10, 51)
        Me.LabelControl111.Name = "LabelControl111"
        Me.LabelControl111.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl111.TabIndex = 22
        Me.LabelControl111.Text = "EG :"
        '
        'LabelControl112
        '
        Me.LabelControl112.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl112.Appearance.Options.UseFont = True
        Me.LabelControl112.Appearance.Options.UseTextOptions = True
        Me.LabelControl112.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl112.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl112.Location = New System.Drawing.Point(10, 120)
        Me.LabelControl112.Name = "LabelControl112"
        Me.LabelControl112.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl112.TabIndex = 23
        Me.LabelControl112.Text = "OT :"
        '
        'Tbx9EG
        '
        Me.Tbx9EG.EnterMoveNextControl = True
        Me.Tbx9EG.Location = New System.Drawing.Point(48, 48)
        Me.Tbx9EG.Name = "Tbx9EG"
        Me.Tbx9EG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx9EG.Properties.Appearance.Options.UseFont = True
        Me.Tbx9EG.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx9EG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx9EG.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx9EG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9EG.Properties.EditFormat.FormatString = "n2"
        Me.Tbx9EG.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx9EG.Properties.Mask.EditMask = "f3"
        Me.Tbx9EG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx9EG.Size = New System.Drawing.Size(99, 22)
        Me.Tbx9EG.TabIndex = 15
        '
        'LabelControl113
        '
        Me.LabelControl113.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl113.Appearance.Options.UseFont = True
        Me.LabelControl113.Appearance.Options.UseTextOptions = True
        Me.LabelControl113.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl113.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl113.Location = New System.Drawing.Point(10, 97)
        Me.LabelControl113.Name = "LabelControl113"
        Me.LabelControl113.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl113.TabIndex = 20
        Me.LabelControl113.Text = "HR :"
        '
        'LabelControl114
        '
        Me.LabelControl114.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl114.Appearance.Options.UseFont = True
        Me.LabelControl114.Appearance.Options.UseTextOptions = True
        Me.LabelControl114.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl114.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl114.Location = New System.Drawing.Point(10, 74)
        Me.LabelControl114.Name = "LabelControl114"
        Me.LabelControl114.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl114.TabIndex = 19
        Me.LabelControl114.Text = "GI :"
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.LabelControl103)
        Me.PanelControl13.Controls.Add(Me.Tbx8CR)
        Me.PanelControl13.Controls.Add(Me.Tbx8OT)
        Me.PanelControl13.Controls.Add(Me.LabelControl104)
        Me.PanelControl13.Controls.Add(Me.Tbx8HR)
        Me.PanelControl13.Controls.Add(Me.Tbx8GI)
        Me.PanelControl13.Controls.Add(Me.LabelControl105)
        Me.PanelControl13.Controls.Add(Me.LabelControl106)
        Me.PanelControl13.Controls.Add(Me.Tbx8EG)
        Me.PanelControl13.Controls.Add(Me.LabelControl107)
        Me.PanelControl13.Controls.Add(Me.LabelControl108)
        Me.PanelControl13.Location = New System.Drawing.Point(225, 330)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(167, 144)
        Me.PanelControl13.TabIndex = 23
        Me.PanelControl13.Text = "PanelControl13"
        '
        'LabelControl103
        '
        Me.LabelControl103.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl103.Appearance.Options.UseFont = True
        Me.LabelControl103.Appearance.Options.UseTextOptions = True
        Me.LabelControl103.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl103.Location = New System.Drawing.Point(9, 5)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(148, 16)
        Me.LabelControl103.TabIndex = 19
        Me.LabelControl103.Text = "Scrap Cutting [Type:8]"
        '
        'Tbx8CR
        '
        Me.Tbx8CR.EnterMoveNextControl = True
        Me.Tbx8CR.Location = New System.Drawing.Point(48, 25)
        Me.Tbx8CR.Name = "Tbx8CR"
        Me.Tbx8CR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx8CR.Properties.Appearance.Options.UseFont = True
        Me.Tbx8CR.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx8CR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx8CR.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx8CR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx8CR.Properties.EditFormat.FormatString = "n2"
        Me.Tbx8CR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx8CR.Properties.Mask.EditMask = "f3"
        Me.Tbx8CR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx8CR.Size = New System.Drawing.Size(99, 22)
        Me.Tbx8CR.TabIndex = 14
        '
        'Tbx8OT
        '
        Me.Tbx8OT.EnterMoveNextControl = True
        Me.Tbx8OT.Location = New System.Drawing.Point(48, 117)
        Me.Tbx8OT.Name = "Tbx8OT"
        Me.Tbx8OT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx8OT.Properties.Appearance.Options.UseFont = True
        Me.Tbx8OT.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx8OT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx8OT.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx8OT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx8OT.Properties.EditFormat.FormatString = "n2"
        Me.Tbx8OT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx8OT.Properties.Mask.EditMask = "f3"
        Me.Tbx8OT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx8OT.Size = New System.Drawing.Size(99, 22)
        Me.Tbx8OT.TabIndex = 18
        '
        'LabelControl104
        '
        Me.LabelControl104.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl104.Appearance.Options.UseFont = True
        Me.LabelControl104.Appearance.Options.UseTextOptions = True
        Me.LabelControl104.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl104.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl104.Location = New System.Drawing.Point(10, 28)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl104.TabIndex = 21
        Me.LabelControl104.Text = "CR :"
        '
        'Tbx8HR
        '
        Me.Tbx8HR.EnterMoveNextControl = True
        Me.Tbx8HR.Location = New System.Drawing.Point(48, 94)
        Me.Tbx8HR.Name = "Tbx8HR"
        Me.Tbx8HR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx8HR.Properties.Appearance.Options.UseFont = True
        Me.Tbx8HR.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx8HR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx8HR.Properties.DisplayFormat.FormatString = "N2"
        End Sub

End Class
