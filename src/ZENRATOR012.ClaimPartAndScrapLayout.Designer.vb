Partial Class ZENRATOR012
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'LabelControl91
        '
        Me.LabelControl91.TabIndex = 60
        Me.LabelControl91.Text = "บาท"
        '
        'LabelControl92
        '
        Me.LabelControl92.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl92.Appearance.Options.UseFont = True
        Me.LabelControl92.Appearance.Options.UseTextOptions = True
        Me.LabelControl92.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl92.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl92.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl92.TabIndex = 60
        Me.LabelControl92.Text = "น้ำหนัก CR"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.TbxC1OT)
        Me.GroupControl8.Controls.Add(Me.LabelControl73)
        Me.GroupControl8.Controls.Add(Me.TbxC1HR)
        Me.GroupControl8.Controls.Add(Me.LabelControl74)
        Me.GroupControl8.Controls.Add(Me.TbxC1GI)
        Me.GroupControl8.Controls.Add(Me.LabelControl75)
        Me.GroupControl8.Controls.Add(Me.LabelControl76)
        Me.GroupControl8.Controls.Add(Me.TbxC1EG)
        Me.GroupControl8.Controls.Add(Me.LabelControl77)
        Me.GroupControl8.Controls.Add(Me.LabelControl78)
        Me.GroupControl8.Controls.Add(Me.LabelControl79)
        Me.GroupControl8.Controls.Add(Me.TbxC1CR)
        Me.GroupControl8.Controls.Add(Me.LabelControl80)
        Me.GroupControl8.Controls.Add(Me.LabelControl81)
        Me.GroupControl8.Controls.Add(Me.LabelControl82)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(327, 347)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(318, 168)
        Me.GroupControl8.TabIndex = 7
        Me.GroupControl8.Text = "C1.C9"
        '
        'TbxC1OT
        '
        Me.TbxC1OT.EnterMoveNextControl = True
        Me.TbxC1OT.Location = New System.Drawing.Point(176, 141)
        Me.TbxC1OT.Name = "TbxC1OT"
        Me.TbxC1OT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxC1OT.Properties.Appearance.Options.UseFont = True
        Me.TbxC1OT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxC1OT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxC1OT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxC1OT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxC1OT.Properties.Mask.EditMask = "n3"
        Me.TbxC1OT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxC1OT.Size = New System.Drawing.Size(81, 22)
        Me.TbxC1OT.TabIndex = 4
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl73.Location = New System.Drawing.Point(263, 145)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl73.TabIndex = 60
        Me.LabelControl73.Text = "บาท"
        '
        'TbxC1HR
        '
        Me.TbxC1HR.EnterMoveNextControl = True
        Me.TbxC1HR.Location = New System.Drawing.Point(176, 113)
        Me.TbxC1HR.Name = "TbxC1HR"
        Me.TbxC1HR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxC1HR.Properties.Appearance.Options.UseFont = True
        Me.TbxC1HR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxC1HR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxC1HR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxC1HR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxC1HR.Properties.Mask.EditMask = "n3"
        Me.TbxC1HR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxC1HR.Size = New System.Drawing.Size(81, 22)
        Me.TbxC1HR.TabIndex = 3
        '
        'LabelControl74
        '
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl74.Appearance.Options.UseFont = True
        Me.LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl74.Location = New System.Drawing.Point(263, 117)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl74.TabIndex = 60
        Me.LabelControl74.Text = "บาท"
        '
        'TbxC1GI
        '
        Me.TbxC1GI.EnterMoveNextControl = True
        Me.TbxC1GI.Location = New System.Drawing.Point(176, 85)
        Me.TbxC1GI.Name = "TbxC1GI"
        Me.TbxC1GI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxC1GI.Properties.Appearance.Options.UseFont = True
        Me.TbxC1GI.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxC1GI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxC1GI.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxC1GI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxC1GI.Properties.Mask.EditMask = "n3"
        Me.TbxC1GI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxC1GI.Size = New System.Drawing.Size(81, 22)
        Me.TbxC1GI.TabIndex = 2
        '
        'LabelControl75
        '
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl75.Location = New System.Drawing.Point(263, 89)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl75.TabIndex = 60
        Me.LabelControl75.Text = "บาท"
        '
        'LabelControl76
        '
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl76.Appearance.Options.UseFont = True
        Me.LabelControl76.Appearance.Options.UseTextOptions = True
        Me.LabelControl76.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl76.Location = New System.Drawing.Point(5, 144)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl76.TabIndex = 60
        Me.LabelControl76.Text = "ราคา OT  เดือนปัจจุบัน  ="
        '
        'TbxC1EG
        '
        Me.TbxC1EG.EnterMoveNextControl = True
        Me.TbxC1EG.Location = New System.Drawing.Point(176, 57)
        Me.TbxC1EG.Name = "TbxC1EG"
        Me.TbxC1EG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxC1EG.Properties.Appearance.Options.UseFont = True
        Me.TbxC1EG.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxC1EG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxC1EG.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxC1EG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxC1EG.Properties.Mask.EditMask = "n3"
        Me.TbxC1EG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxC1EG.Size = New System.Drawing.Size(81, 22)
        Me.TbxC1EG.TabIndex = 1
        '
        'LabelControl77
        '
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Appearance.Options.UseTextOptions = True
        Me.LabelControl77.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl77.Location = New System.Drawing.Point(5, 116)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl77.TabIndex = 60
        Me.LabelControl77.Text = "ราคา HR  เดือนปัจจุบัน  ="
        '
        'LabelControl78
        '
        Me.LabelControl78.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl78.Appearance.Options.UseFont = True
        Me.LabelControl78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl78.Location = New System.Drawing.Point(263, 61)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl78.TabIndex = 60
        Me.LabelControl78.Text = "บาท"
        '
        'LabelControl79
        '
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl79.Appearance.Options.UseFont = True
        Me.LabelControl79.Appearance.Options.UseTextOptions = True
        Me.LabelControl79.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl79.Location = New System.Drawing.Point(5, 88)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl79.TabIndex = 60
        Me.LabelControl79.Text = "ราคา GI  เดือนปัจจุบัน  ="
        '
        'TbxC1CR
        '
        Me.TbxC1CR.EnterMoveNextControl = True
        Me.TbxC1CR.Location = New System.Drawing.Point(176, 29)
        Me.TbxC1CR.Name = "TbxC1CR"
        Me.TbxC1CR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxC1CR.Properties.Appearance.Options.UseFont = True
        Me.TbxC1CR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxC1CR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxC1CR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxC1CR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxC1CR.Properties.Mask.EditMask = "n3"
        Me.TbxC1CR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxC1CR.Size = New System.Drawing.Size(81, 22)
        Me.TbxC1CR.TabIndex = 0
        '
        'LabelControl80
        '
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl80.Appearance.Options.UseFont = True
        Me.LabelControl80.Appearance.Options.UseTextOptions = True
        Me.LabelControl80.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl80.Location = New System.Drawing.Point(5, 60)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl80.TabIndex = 60
        Me.LabelControl80.Text = "ราคา EG  เดือนปัจจุบัน  ="
        '
        'LabelControl81
        '
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl81.Appearance.Options.UseFont = True
        Me.LabelControl81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl81.Location = New System.Drawing.Point(263, 33)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl81.TabIndex = 60
        Me.LabelControl81.Text = "บาท"
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl82.Appearance.Options.UseFont = True
        Me.LabelControl82.Appearance.Options.UseTextOptions = True
        Me.LabelControl82.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl82.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl82.TabIndex = 60
        Me.LabelControl82.Text = "ราคา CR  เดือนปัจจุบัน  ="
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.TbxScrapOT)
        Me.GroupControl7.Controls.Add(Me.LabelControl63)
        Me.GroupControl7.Controls.Add(Me.TbxScrapHR)
        Me.GroupControl7.Controls.Add(Me.LabelControl64)
        Me.GroupControl7.Controls.Add(Me.TbxScrapGI)
        Me.GroupControl7.Controls.Add(Me.LabelControl65)
        Me.GroupControl7.Controls.Add(Me.LabelControl66)
        Me.GroupControl7.Controls.Add(Me.TbxScrapEG)
        Me.GroupControl7.Controls.Add(Me.LabelControl67)
        Me.GroupControl7.Controls.Add(Me.LabelControl68)
        Me.GroupControl7.Controls.Add(Me.LabelControl69)
        Me.GroupControl7.Controls.Add(Me.TbxScrapCR)
        Me.GroupControl7.Controls.Add(Me.LabelControl70)
        Me.GroupControl7.Controls.Add(Me.LabelControl71)
        Me.GroupControl7.Controls.Add(Me.LabelControl72)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(3, 347)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(318, 168)
        Me.GroupControl7.TabIndex = 6
        Me.GroupControl7.Text = "Scrap MST"
        '
        'TbxScrapOT
        '
        Me.TbxScrapOT.EnterMoveNextControl = True
        Me.TbxScrapOT.Location = New System.Drawing.Point(176, 141)
        Me.TbxScrapOT.Name = "TbxScrapOT"
        Me.TbxScrapOT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxScrapOT.Properties.Appearance.Options.UseFont = True
        Me.TbxScrapOT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxScrapOT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxScrapOT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxScrapOT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxScrapOT.Properties.Mask.EditMask = "n3"
        Me.TbxScrapOT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapOT.Size = New System.Drawing.Size(81, 22)
        Me.TbxScrapOT.TabIndex = 4
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl63.Location = New System.Drawing.Point(263, 145)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl63.TabIndex = 60
        Me.LabelControl63.Text = "บาท"
        '
        'TbxScrapHR
        '
        Me.TbxScrapHR.EnterMoveNextControl = True
        Me.TbxScrapHR.Location = New System.Drawing.Point(176, 113)
        Me.TbxScrapHR.Name = "TbxScrapHR"
        Me.TbxScrapHR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxScrapHR.Properties.Appearance.Options.UseFont = True
        Me.TbxScrapHR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxScrapHR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxScrapHR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxScrapHR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxScrapHR.Properties.Mask.EditMask = "n3"
        Me.TbxScrapHR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapHR.Size = New System.Drawing.Size(81, 22)
        Me.TbxScrapHR.TabIndex = 3
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl64.Appearance.Options.UseFont = True
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl64.Location = New System.Drawing.Point(263, 117)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl64.TabIndex = 60
        Me.LabelControl64.Text = "บาท"
        '
        'TbxScrapGI
        '
        Me.TbxScrapGI.EnterMoveNextControl = True
        Me.TbxScrapGI.Location = New System.Drawing.Point(176, 85)
        Me.TbxScrapGI.Name = "TbxScrapGI"
        Me.TbxScrapGI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxScrapGI.Properties.Appearance.Options.UseFont = True
        Me.TbxScrapGI.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxScrapGI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxScrapGI.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxScrapGI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxScrapGI.Properties.Mask.EditMask = "n3"
        Me.TbxScrapGI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapGI.Size = New System.Drawing.Size(81, 22)
        Me.TbxScrapGI.TabIndex = 2
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl65.Location = New System.Drawing.Point(263, 89)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl65.TabIndex = 60
        Me.LabelControl65.Text = "บาท"
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl66.Appearance.Options.UseFont = True
        Me.LabelControl66.Appearance.Options.UseTextOptions = True
        Me.LabelControl66.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl66.Location = New System.Drawing.Point(5, 144)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl66.TabIndex = 60
        Me.LabelControl66.Text = "ราคา OT  เดือนปัจจุบัน  ="
        '
        'TbxScrapEG
        '
        Me.TbxScrapEG.EnterMoveNextControl = True
        Me.TbxScrapEG.Location = New System.Drawing.Point(176, 57)
        Me.TbxScrapEG.Name = "TbxScrapEG"
        Me.TbxScrapEG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxScrapEG.Properties.Appearance.Options.UseFont = True
        Me.TbxScrapEG.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxScrapEG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxScrapEG.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxScrapEG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxScrapEG.Properties.Mask.EditMask = "n3"
        Me.TbxScrapEG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapEG.Size = New System.Drawing.Size(81, 22)
        Me.TbxScrapEG.TabIndex = 1
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl67.Appearance.Options.UseFont = True
        Me.LabelControl67.Appearance.Options.UseTextOptions = True
        Me.LabelControl67.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl67.Location = New System.Drawing.Point(5, 116)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl67.TabIndex = 60
        Me.LabelControl67.Text = "ราคา HR  เดือนปัจจุบัน  ="
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl68.Location = New System.Drawing.Point(263, 61)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl68.TabIndex = 60
        Me.LabelControl68.Text = "บาท"
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl69.Appearance.Options.UseFont = True
        Me.LabelControl69.Appearance.Options.UseTextOptions = True
        Me.LabelControl69.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl69.Location = New System.Drawing.Point(5, 88)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl69.TabIndex = 60
        Me.LabelControl69.Text = "ราคา GI  เดือนปัจจุบัน  ="
        '
        'TbxScrapCR
        '
        Me.TbxScrapCR.EnterMoveNextControl = True
        Me.TbxScrapCR.Location = New System.Drawing.Point(176, 29)
        Me.TbxScrapCR.Name = "TbxScrapCR"
        Me.TbxScrapCR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxScrapCR.Properties.Appearance.Options.UseFont = True
        Me.TbxScrapCR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxScrapCR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxScrapCR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxScrapCR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxScrapCR.Properties.Mask.EditMask = "n3"
        Me.TbxScrapCR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapCR.Size = New System.Drawing.Size(81, 22)
        Me.TbxScrapCR.TabIndex = 0
        '
        'LabelControl70
        '
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl70.Appearance.Options.UseFont = True
        Me.LabelControl70.Appearance.Options.UseTextOptions = True
        Me.LabelControl70.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl70.Location = New System.Drawing.Point(5, 60)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl70.TabIndex = 60
        Me.LabelControl70.Text = "ราคา EG  เดือนปัจจุบัน  ="
        '
        'LabelControl71
        '
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl71.Appearance.Options.UseFont = True
        Me.LabelControl71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl71.Location = New System.Drawing.Point(263, 33)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl71.TabIndex = 60
        Me.LabelControl71.Text = "บาท"
        '
        'LabelControl72
        '
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl72.Appearance.Options.UseFont = True
        Me.LabelControl72.Appearance.Options.UseTextOptions = True
        Me.LabelControl72.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl72.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl72.TabIndex = 60
        Me.LabelControl72.Text = "ราคา CR  เดือนปัจจุบัน  ="
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.TbxCPOT)
        Me.GroupControl6.Controls.Add(Me.LabelControl53)
        Me.GroupControl6.Controls.Add(Me.TbxCPHR)
        Me.GroupControl6.Controls.Add(Me.LabelControl54)
        Me.GroupControl6.Controls.Add(Me.TbxCPGI)
        Me.GroupControl6.Controls.Add(Me.LabelControl55)
        Me.GroupControl6.Controls.Add(Me.LabelControl56)
        Me.GroupControl6.Controls.Add(Me.TbxCPEG)
        Me.GroupControl6.Controls.Add(Me.LabelControl57)
        Me.GroupControl6.Controls.Add(Me.LabelControl58)
        Me.GroupControl6.Controls.Add(Me.LabelControl59)
        Me.GroupControl6.Controls.Add(Me.TbxCPCR)
        Me.GroupControl6.Controls.Add(Me.LabelControl60)
        Me.GroupControl6.Controls.Add(Me.LabelControl61)
        Me.GroupControl6.Controls.Add(Me.LabelControl62)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(651, 175)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(319, 166)
        Me.GroupControl6.TabIndex = 5
        Me.GroupControl6.Text = "Claim Part"
        '
        'TbxCPOT
        '
        Me.TbxCPOT.EnterMoveNextControl = True
        Me.TbxCPOT.Location = New System.Drawing.Point(176, 141)
        Me.TbxCPOT.Name = "TbxCPOT"
        Me.TbxCPOT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCPOT.Properties.Appearance.Options.UseFont = True
        Me.TbxCPOT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCPOT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCPOT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCPOT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCPOT.Properties.Mask.EditMask = "n3"
        Me.TbxCPOT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCPOT.Size = New System.Drawing.Size(81, 22)
        Me.TbxCPOT.TabIndex = 4
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl53.Location = New System.Drawing.Point(263, 145)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl53.TabIndex = 60
        Me.LabelControl53.Text = "บาท"
        '
        'TbxCPHR
        '
        Me.TbxCPHR.EnterMoveNextControl = True
        Me.TbxCPHR.Location = New System.Drawing.Point(176, 113)
        Me.TbxCPHR.Name = "TbxCPHR"
        Me.TbxCPHR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCPHR.Properties.Appearance.Options.UseFont = True
        Me.TbxCPHR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCPHR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCPHR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCPHR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCPHR.Properties.Mask.EditMask = "n3"
        Me.TbxCPHR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCPHR.Size = New System.Drawing.Size(81, 22)
        Me.TbxCPHR.TabIndex = 3
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(263, 117)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl54.TabIndex = 60
        Me.LabelControl54.Text = "บาท"
        '
        'TbxCPGI
        '
        Me.TbxCPGI.EnterMoveNextControl = True
        Me.TbxCPGI.Location = New System.Drawing.Point(176, 85)
        Me.TbxCPGI.Name = "TbxCPGI"
        Me.TbxCPGI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCPGI.Properties.Appearance.Options.UseFont = True
        Me.TbxCPGI.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCPGI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCPGI.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCPGI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCPGI.Properties.Mask.EditMask = "n3"
        Me.TbxCPGI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCPGI.Size = New System.Drawing.Size(81, 22)
        Me.TbxCPGI.TabIndex = 2
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(263, 89)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl55.TabIndex = 60
        Me.LabelControl55.Text = "บาท"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Appearance.Options.UseTextOptions = True
        Me.LabelControl56.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(5, 144)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl56.TabIndex = 60
        Me.LabelControl56.Text = "ราคา OT  เดือนปัจจุบัน  ="
        '
        'TbxCPEG
        '
        Me.TbxCPEG.EnterMoveNextControl = True
        Me.TbxCPEG.Location = New System.Drawing.Point(176, 57)
        Me.TbxCPEG.Name = "TbxCPEG"
        Me.TbxCPEG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCPEG.Properties.Appearance.Options.UseFont = True
        Me.TbxCPEG.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCPEG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCPEG.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCPEG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCPEG.Properties.Mask.EditMask = "n3"
        Me.TbxCPEG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCPEG.Size = New System.Drawing.Size(81, 22)
        Me.TbxCPEG.TabIndex = 1
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Appearance.Options.UseTextOptions = True
        Me.LabelControl57.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl57.Location = New System.Drawing.Point(5, 116)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl57.TabIndex = 60
        Me.LabelControl57.Text = "ราคา HR  เดือนปัจจุบัน  ="
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.Location = New System.Drawing.Point(263, 61)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl58.TabIndex = 60
        Me.LabelControl58.Text = "บาท"
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseTextOptions = True
        Me.LabelControl59.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl59.Location = New System.Drawing.Point(5, 88)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(163, 16)
    End Sub

End Class
