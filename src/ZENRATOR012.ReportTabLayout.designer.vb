Partial Class ZENRATOR012
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZENRATOR012))
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.Location = New System.Drawing.Point(272, 12)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl12.TabIndex = 12
        Me.LabelControl12.Text = "ถึงวันที่ :"
        '
        'TbxBEGIN_DATE
        '
        Me.TbxBEGIN_DATE.EnterMoveNextControl = True
        Me.TbxBEGIN_DATE.Location = New System.Drawing.Point(153, 9)
        Me.TbxBEGIN_DATE.Name = "TbxBEGIN_DATE"
        Me.TbxBEGIN_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBEGIN_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxBEGIN_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBEGIN_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBEGIN_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBEGIN_DATE.Size = New System.Drawing.Size(109, 22)
        Me.TbxBEGIN_DATE.TabIndex = 0
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Location = New System.Drawing.Point(46, 12)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl11.TabIndex = 12
        Me.LabelControl11.Text = "ตั้งแต่วันที่ :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(983, 575)
        Me.XtraTabPage2.Text = "Report"
        '
        'BtnProcess
        '
        Me.BtnProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProcess.Appearance.Options.UseFont = True
        Me.BtnProcess.Image = My.Resources.Resources.gear
        Me.BtnProcess.Location = New System.Drawing.Point(737, 674)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(166, 39)
        Me.BtnProcess.TabIndex = 2
        Me.BtnProcess.Text = "COSTING PROCESS"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(909, 674)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(95, 39)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnIndProcess
        '
        Me.BtnIndProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnIndProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIndProcess.Appearance.Options.UseFont = True
        Me.BtnIndProcess.Image = My.Resources.Resources.gear
        Me.BtnIndProcess.Location = New System.Drawing.Point(12, 674)
        Me.BtnIndProcess.Name = "BtnIndProcess"
        Me.BtnIndProcess.Size = New System.Drawing.Size(239, 39)
        Me.BtnIndProcess.TabIndex = 1
        Me.BtnIndProcess.Text = "INDIVIDUAL COSTING PROCESS"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        '
        'ZENRATOR012
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 725)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnIndProcess)
        Me.Controls.Add(Me.BtnProcess)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "ZENRATOR012"
        Me.Text = "ZENRATOR012"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.TbxOT_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHR_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGI_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEG_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCR_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGI_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEG_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.TbxC1OT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxC1HR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxC1GI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxC1EG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxC1CR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.TbxScrapOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapHR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapGI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapEG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapCR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.TbxCPOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCPHR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCPGI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCPEG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCPCR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.TbxCFOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCFHR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCFGI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCFEG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCFCR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TbxSpOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSpHR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSpGI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSpEG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSpCR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TbxTEOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTEHR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTEGI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTEEG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTECR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.TbxSGOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSGHR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSGGI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSGEG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSGCR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.TbxOT_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHR_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGI_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEG_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCR_OPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxEND_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBEGIN_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
