Partial Class ZENRATOR012
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TbxTEEG
        '
        Me.TbxTEEG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTEEG.Size = New System.Drawing.Size(81, 22)
        Me.TbxTEEG.TabIndex = 1
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl27.Location = New System.Drawing.Point(5, 116)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl27.TabIndex = 60
        Me.LabelControl27.Text = "ราคา HR  เดือนปัจจุบัน  ="
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl28.Location = New System.Drawing.Point(263, 61)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl28.TabIndex = 60
        Me.LabelControl28.Text = "บาท"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl29.Location = New System.Drawing.Point(5, 88)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl29.TabIndex = 60
        Me.LabelControl29.Text = "ราคา GI  เดือนปัจจุบัน  ="
        '
        'TbxTECR
        '
        Me.TbxTECR.EnterMoveNextControl = True
        Me.TbxTECR.Location = New System.Drawing.Point(176, 29)
        Me.TbxTECR.Name = "TbxTECR"
        Me.TbxTECR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTECR.Properties.Appearance.Options.UseFont = True
        Me.TbxTECR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTECR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTECR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxTECR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTECR.Properties.Mask.EditMask = "n3"
        Me.TbxTECR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTECR.Size = New System.Drawing.Size(81, 22)
        Me.TbxTECR.TabIndex = 0
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl30.Location = New System.Drawing.Point(5, 60)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl30.TabIndex = 60
        Me.LabelControl30.Text = "ราคา EG  เดือนปัจจุบัน  ="
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl31.Location = New System.Drawing.Point(263, 33)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl31.TabIndex = 60
        Me.LabelControl31.Text = "บาท"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl32.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl32.TabIndex = 60
        Me.LabelControl32.Text = "ราคา CR  เดือนปัจจุบัน  ="
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.TbxSGOT)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.TbxSGHR)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.TbxSGGI)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.TbxSGEG)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.TbxSGCR)
        Me.GroupControl2.Controls.Add(Me.LabelControl20)
        Me.GroupControl2.Controls.Add(Me.LabelControl21)
        Me.GroupControl2.Controls.Add(Me.LabelControl22)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(327, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(318, 166)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Second Grade"
        '
        'TbxSGOT
        '
        Me.TbxSGOT.EnterMoveNextControl = True
        Me.TbxSGOT.Location = New System.Drawing.Point(176, 141)
        Me.TbxSGOT.Name = "TbxSGOT"
        Me.TbxSGOT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSGOT.Properties.Appearance.Options.UseFont = True
        Me.TbxSGOT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSGOT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSGOT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSGOT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSGOT.Properties.Mask.EditMask = "n3"
        Me.TbxSGOT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSGOT.Size = New System.Drawing.Size(81, 22)
        Me.TbxSGOT.TabIndex = 4
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.Location = New System.Drawing.Point(263, 145)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl13.TabIndex = 60
        Me.LabelControl13.Text = "บาท"
        '
        'TbxSGHR
        '
        Me.TbxSGHR.EnterMoveNextControl = True
        Me.TbxSGHR.Location = New System.Drawing.Point(176, 113)
        Me.TbxSGHR.Name = "TbxSGHR"
        Me.TbxSGHR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSGHR.Properties.Appearance.Options.UseFont = True
        Me.TbxSGHR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSGHR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSGHR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSGHR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSGHR.Properties.Mask.EditMask = "n3"
        Me.TbxSGHR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSGHR.Size = New System.Drawing.Size(81, 22)
        Me.TbxSGHR.TabIndex = 3
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl14.Location = New System.Drawing.Point(263, 117)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl14.TabIndex = 60
        Me.LabelControl14.Text = "บาท"
        '
        'TbxSGGI
        '
        Me.TbxSGGI.EnterMoveNextControl = True
        Me.TbxSGGI.Location = New System.Drawing.Point(176, 85)
        Me.TbxSGGI.Name = "TbxSGGI"
        Me.TbxSGGI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSGGI.Properties.Appearance.Options.UseFont = True
        Me.TbxSGGI.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSGGI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSGGI.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSGGI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSGGI.Properties.Mask.EditMask = "n3"
        Me.TbxSGGI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSGGI.Size = New System.Drawing.Size(81, 22)
        Me.TbxSGGI.TabIndex = 2
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.Location = New System.Drawing.Point(263, 89)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl15.TabIndex = 60
        Me.LabelControl15.Text = "บาท"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl16.Location = New System.Drawing.Point(5, 144)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl16.TabIndex = 60
        Me.LabelControl16.Text = "ราคา OT  เดือนปัจจุบัน  ="
        '
        'TbxSGEG
        '
        Me.TbxSGEG.EnterMoveNextControl = True
        Me.TbxSGEG.Location = New System.Drawing.Point(176, 57)
        Me.TbxSGEG.Name = "TbxSGEG"
        Me.TbxSGEG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSGEG.Properties.Appearance.Options.UseFont = True
        Me.TbxSGEG.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSGEG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSGEG.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSGEG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSGEG.Properties.Mask.EditMask = "n3"
        Me.TbxSGEG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSGEG.Size = New System.Drawing.Size(81, 22)
        Me.TbxSGEG.TabIndex = 1
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl17.Location = New System.Drawing.Point(5, 116)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl17.TabIndex = 60
        Me.LabelControl17.Text = "ราคา HR  เดือนปัจจุบัน  ="
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl18.Location = New System.Drawing.Point(263, 61)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl18.TabIndex = 60
        Me.LabelControl18.Text = "บาท"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl19.Location = New System.Drawing.Point(5, 88)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl19.TabIndex = 60
        Me.LabelControl19.Text = "ราคา GI  เดือนปัจจุบัน  ="
        '
        'TbxSGCR
        '
        Me.TbxSGCR.EnterMoveNextControl = True
        Me.TbxSGCR.Location = New System.Drawing.Point(176, 29)
        Me.TbxSGCR.Name = "TbxSGCR"
        Me.TbxSGCR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSGCR.Properties.Appearance.Options.UseFont = True
        Me.TbxSGCR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSGCR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSGCR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSGCR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSGCR.Properties.Mask.EditMask = "n3"
        Me.TbxSGCR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSGCR.Size = New System.Drawing.Size(81, 22)
        Me.TbxSGCR.TabIndex = 0
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl20.Location = New System.Drawing.Point(5, 60)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl20.TabIndex = 60
        Me.LabelControl20.Text = "ราคา EG  เดือนปัจจุบัน  ="
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl21.Location = New System.Drawing.Point(263, 33)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl21.TabIndex = 60
        Me.LabelControl21.Text = "บาท"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl22.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl22.TabIndex = 60
        Me.LabelControl22.Text = "ราคา CR  เดือนปัจจุบัน  ="
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.TbxOT_OPRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.TbxHR_OPRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.TbxGI_OPRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.TbxEG_OPRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.TbxCR_OPRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(318, 166)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Finish Goods"
        '
        'TbxOT_OPRC
        '
        Me.TbxOT_OPRC.EnterMoveNextControl = True
        Me.TbxOT_OPRC.Location = New System.Drawing.Point(176, 141)
        Me.TbxOT_OPRC.Name = "TbxOT_OPRC"
        Me.TbxOT_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOT_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxOT_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOT_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOT_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxOT_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOT_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxOT_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOT_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxOT_OPRC.TabIndex = 4
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(263, 145)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl10.TabIndex = 60
        Me.LabelControl10.Text = "บาท"
        '
        'TbxHR_OPRC
        '
        Me.TbxHR_OPRC.EnterMoveNextControl = True
        Me.TbxHR_OPRC.Location = New System.Drawing.Point(176, 113)
        Me.TbxHR_OPRC.Name = "TbxHR_OPRC"
        Me.TbxHR_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxHR_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxHR_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxHR_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxHR_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxHR_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxHR_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxHR_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxHR_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxHR_OPRC.TabIndex = 3
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Location = New System.Drawing.Point(263, 117)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl8.TabIndex = 60
        Me.LabelControl8.Text = "บาท"
        '
        'TbxGI_OPRC
        '
        Me.TbxGI_OPRC.EnterMoveNextControl = True
        Me.TbxGI_OPRC.Location = New System.Drawing.Point(176, 85)
        Me.TbxGI_OPRC.Name = "TbxGI_OPRC"
        Me.TbxGI_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGI_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxGI_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxGI_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxGI_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxGI_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxGI_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxGI_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxGI_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxGI_OPRC.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Location = New System.Drawing.Point(263, 89)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl5.TabIndex = 60
        Me.LabelControl5.Text = "บาท"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Location = New System.Drawing.Point(5, 144)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl9.TabIndex = 60
        Me.LabelControl9.Text = "ราคา OT  เดือนปัจจุบัน  ="
        '
        'TbxEG_OPRC
        '
        Me.TbxEG_OPRC.EnterMoveNextControl = True
        Me.TbxEG_OPRC.Location = New System.Drawing.Point(176, 57)
        Me.TbxEG_OPRC.Name = "TbxEG_OPRC"
        Me.TbxEG_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEG_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxEG_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxEG_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxEG_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxEG_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxEG_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxEG_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEG_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxEG_OPRC.TabIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(5, 116)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl7.TabIndex = 60
        Me.LabelControl7.Text = "ราคา HR  เดือนปัจจุบัน  ="
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(263, 61)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl3.TabIndex = 60
        Me.LabelControl3.Text = "บาท"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(5, 88)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl4.TabIndex = 60
        Me.LabelControl4.Text = "ราคา GI  เดือนปัจจุบัน  ="
        '
        'TbxCR_OPRC
        '
        Me.TbxCR_OPRC.EnterMoveNextControl = True
        Me.TbxCR_OPRC.Location = New System.Drawing.Point(176, 29)
        Me.TbxCR_OPRC.Name = "TbxCR_OPRC"
        Me.TbxCR_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCR_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxCR_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCR_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCR_OPRC.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCR_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCR_OPRC.Properties.Mask.EditMask = "n3"
        Me.TbxCR_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCR_OPRC.Size = New System.Drawing.Size(81, 22)
        Me.TbxCR_OPRC.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(5, 60)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl2.TabIndex = 60
        Me.LabelControl2.Text = "ราคา EG  เดือนปัจจุบัน  ="
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(263, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl1.TabIndex = 60
        Me.LabelControl1.Text = "บาท"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl6.TabIndex = 60
        Me.LabelControl6.Text = "ราคา CR  เดือนปัจจุบัน  ="
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.TbxEND_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.TbxBEGIN_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(977, 41)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxEND_DATE
        '
        Me.TbxEND_DATE.EnterMoveNextControl = True
        Me.TbxEND_DATE.Location = New System.Drawing.Point(344, 9)
        Me.TbxEND_DATE.Name = "TbxEND_DATE"
        Me.TbxEND_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEND_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxEND_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEND_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEND_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEND_DATE.Size = New System.Drawing.Size(109, 22)
        Me.TbxEND_DATE.TabIndex = 1
        '
    End Sub

End Class
