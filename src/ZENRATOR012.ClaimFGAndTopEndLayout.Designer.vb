Partial Class ZENRATOR012
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
       
        Me.LabelControl59.TabIndex = 60
        Me.LabelControl59.Text = "ราคา GI  เดือนปัจจุบัน  ="
        '
        'TbxCPCR
        '
        Me.TbxCPCR.EnterMoveNextControl = True
        Me.TbxCPCR.Location = New System.Drawing.Point(176, 29)
        Me.TbxCPCR.Name = "TbxCPCR"
        Me.TbxCPCR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCPCR.Properties.Appearance.Options.UseFont = True
        Me.TbxCPCR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCPCR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCPCR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCPCR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCPCR.Properties.Mask.EditMask = "n3"
        Me.TbxCPCR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCPCR.Size = New System.Drawing.Size(81, 22)
        Me.TbxCPCR.TabIndex = 0
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseTextOptions = True
        Me.LabelControl60.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl60.Location = New System.Drawing.Point(5, 60)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl60.TabIndex = 60
        Me.LabelControl60.Text = "ราคา EG  เดือนปัจจุบัน  ="
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl61.Location = New System.Drawing.Point(263, 33)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl61.TabIndex = 60
        Me.LabelControl61.Text = "บาท"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseTextOptions = True
        Me.LabelControl62.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl62.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl62.TabIndex = 60
        Me.LabelControl62.Text = "ราคา CR  เดือนปัจจุบัน  ="
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.TbxCFOT)
        Me.GroupControl5.Controls.Add(Me.LabelControl43)
        Me.GroupControl5.Controls.Add(Me.TbxCFHR)
        Me.GroupControl5.Controls.Add(Me.LabelControl44)
        Me.GroupControl5.Controls.Add(Me.TbxCFGI)
        Me.GroupControl5.Controls.Add(Me.LabelControl45)
        Me.GroupControl5.Controls.Add(Me.LabelControl46)
        Me.GroupControl5.Controls.Add(Me.TbxCFEG)
        Me.GroupControl5.Controls.Add(Me.LabelControl47)
        Me.GroupControl5.Controls.Add(Me.LabelControl48)
        Me.GroupControl5.Controls.Add(Me.LabelControl49)
        Me.GroupControl5.Controls.Add(Me.TbxCFCR)
        Me.GroupControl5.Controls.Add(Me.LabelControl50)
        Me.GroupControl5.Controls.Add(Me.LabelControl51)
        Me.GroupControl5.Controls.Add(Me.LabelControl52)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(327, 175)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(318, 166)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "Claim F/G"
        '
        'TbxCFOT
        '
        Me.TbxCFOT.EnterMoveNextControl = True
        Me.TbxCFOT.Location = New System.Drawing.Point(176, 141)
        Me.TbxCFOT.Name = "TbxCFOT"
        Me.TbxCFOT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCFOT.Properties.Appearance.Options.UseFont = True
        Me.TbxCFOT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCFOT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCFOT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCFOT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCFOT.Properties.Mask.EditMask = "n3"
        Me.TbxCFOT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCFOT.Size = New System.Drawing.Size(81, 22)
        Me.TbxCFOT.TabIndex = 4
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl43.Location = New System.Drawing.Point(263, 145)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl43.TabIndex = 60
        Me.LabelControl43.Text = "บาท"
        '
        'TbxCFHR
        '
        Me.TbxCFHR.EnterMoveNextControl = True
        Me.TbxCFHR.Location = New System.Drawing.Point(176, 113)
        Me.TbxCFHR.Name = "TbxCFHR"
        Me.TbxCFHR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCFHR.Properties.Appearance.Options.UseFont = True
        Me.TbxCFHR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCFHR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCFHR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCFHR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCFHR.Properties.Mask.EditMask = "n3"
        Me.TbxCFHR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCFHR.Size = New System.Drawing.Size(81, 22)
        Me.TbxCFHR.TabIndex = 3
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl44.Location = New System.Drawing.Point(263, 117)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl44.TabIndex = 60
        Me.LabelControl44.Text = "บาท"
        '
        'TbxCFGI
        '
        Me.TbxCFGI.EnterMoveNextControl = True
        Me.TbxCFGI.Location = New System.Drawing.Point(176, 85)
        Me.TbxCFGI.Name = "TbxCFGI"
        Me.TbxCFGI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCFGI.Properties.Appearance.Options.UseFont = True
        Me.TbxCFGI.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCFGI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCFGI.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCFGI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCFGI.Properties.Mask.EditMask = "n3"
        Me.TbxCFGI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCFGI.Size = New System.Drawing.Size(81, 22)
        Me.TbxCFGI.TabIndex = 2
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl45.Location = New System.Drawing.Point(263, 89)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl45.TabIndex = 60
        Me.LabelControl45.Text = "บาท"
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Appearance.Options.UseTextOptions = True
        Me.LabelControl46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl46.Location = New System.Drawing.Point(5, 144)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl46.TabIndex = 60
        Me.LabelControl46.Text = "ราคา OT  เดือนปัจจุบัน  ="
        '
        'TbxCFEG
        '
        Me.TbxCFEG.EnterMoveNextControl = True
        Me.TbxCFEG.Location = New System.Drawing.Point(176, 57)
        Me.TbxCFEG.Name = "TbxCFEG"
        Me.TbxCFEG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCFEG.Properties.Appearance.Options.UseFont = True
        Me.TbxCFEG.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCFEG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCFEG.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCFEG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCFEG.Properties.Mask.EditMask = "n3"
        Me.TbxCFEG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCFEG.Size = New System.Drawing.Size(81, 22)
        Me.TbxCFEG.TabIndex = 1
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Appearance.Options.UseTextOptions = True
        Me.LabelControl47.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl47.Location = New System.Drawing.Point(5, 116)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl47.TabIndex = 60
        Me.LabelControl47.Text = "ราคา HR  เดือนปัจจุบัน  ="
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl48.Location = New System.Drawing.Point(263, 61)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl48.TabIndex = 60
        Me.LabelControl48.Text = "บาท"
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseTextOptions = True
        Me.LabelControl49.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl49.Location = New System.Drawing.Point(5, 88)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl49.TabIndex = 60
        Me.LabelControl49.Text = "ราคา GI  เดือนปัจจุบัน  ="
        '
        'TbxCFCR
        '
        Me.TbxCFCR.EnterMoveNextControl = True
        Me.TbxCFCR.Location = New System.Drawing.Point(176, 29)
        Me.TbxCFCR.Name = "TbxCFCR"
        Me.TbxCFCR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCFCR.Properties.Appearance.Options.UseFont = True
        Me.TbxCFCR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCFCR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCFCR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCFCR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCFCR.Properties.Mask.EditMask = "n3"
        Me.TbxCFCR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCFCR.Size = New System.Drawing.Size(81, 22)
        Me.TbxCFCR.TabIndex = 0
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseTextOptions = True
        Me.LabelControl50.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl50.Location = New System.Drawing.Point(5, 60)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl50.TabIndex = 60
        Me.LabelControl50.Text = "ราคา EG  เดือนปัจจุบัน  ="
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl51.Location = New System.Drawing.Point(263, 33)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl51.TabIndex = 60
        Me.LabelControl51.Text = "บาท"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseTextOptions = True
        Me.LabelControl52.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl52.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl52.TabIndex = 60
        Me.LabelControl52.Text = "ราคา CR  เดือนปัจจุบัน  ="
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.TbxSpOT)
        Me.GroupControl4.Controls.Add(Me.LabelControl33)
        Me.GroupControl4.Controls.Add(Me.TbxSpHR)
        Me.GroupControl4.Controls.Add(Me.LabelControl34)
        Me.GroupControl4.Controls.Add(Me.TbxSpGI)
        Me.GroupControl4.Controls.Add(Me.LabelControl35)
        Me.GroupControl4.Controls.Add(Me.LabelControl36)
        Me.GroupControl4.Controls.Add(Me.TbxSpEG)
        Me.GroupControl4.Controls.Add(Me.LabelControl37)
        Me.GroupControl4.Controls.Add(Me.LabelControl38)
        Me.GroupControl4.Controls.Add(Me.LabelControl39)
        Me.GroupControl4.Controls.Add(Me.TbxSpCR)
        Me.GroupControl4.Controls.Add(Me.LabelControl40)
        Me.GroupControl4.Controls.Add(Me.LabelControl41)
        Me.GroupControl4.Controls.Add(Me.LabelControl42)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(3, 175)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(318, 166)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Scrap"
        '
        'TbxSpOT
        '
        Me.TbxSpOT.EnterMoveNextControl = True
        Me.TbxSpOT.Location = New System.Drawing.Point(176, 141)
        Me.TbxSpOT.Name = "TbxSpOT"
        Me.TbxSpOT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSpOT.Properties.Appearance.Options.UseFont = True
        Me.TbxSpOT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSpOT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSpOT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSpOT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSpOT.Properties.Mask.EditMask = "n3"
        Me.TbxSpOT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSpOT.Size = New System.Drawing.Size(81, 22)
        Me.TbxSpOT.TabIndex = 4
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl33.Location = New System.Drawing.Point(263, 145)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl33.TabIndex = 60
        Me.LabelControl33.Text = "บาท"
        '
        'TbxSpHR
        '
        Me.TbxSpHR.EnterMoveNextControl = True
        Me.TbxSpHR.Location = New System.Drawing.Point(176, 113)
        Me.TbxSpHR.Name = "TbxSpHR"
        Me.TbxSpHR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSpHR.Properties.Appearance.Options.UseFont = True
        Me.TbxSpHR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSpHR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSpHR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSpHR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSpHR.Properties.Mask.EditMask = "n3"
        Me.TbxSpHR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSpHR.Size = New System.Drawing.Size(81, 22)
        Me.TbxSpHR.TabIndex = 3
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl34.Location = New System.Drawing.Point(263, 117)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl34.TabIndex = 60
        Me.LabelControl34.Text = "บาท"
        '
        'TbxSpGI
        '
        Me.TbxSpGI.EnterMoveNextControl = True
        Me.TbxSpGI.Location = New System.Drawing.Point(176, 85)
        Me.TbxSpGI.Name = "TbxSpGI"
        Me.TbxSpGI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSpGI.Properties.Appearance.Options.UseFont = True
        Me.TbxSpGI.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSpGI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSpGI.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSpGI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSpGI.Properties.Mask.EditMask = "n3"
        Me.TbxSpGI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSpGI.Size = New System.Drawing.Size(81, 22)
        Me.TbxSpGI.TabIndex = 2
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl35.Location = New System.Drawing.Point(263, 89)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl35.TabIndex = 60
        Me.LabelControl35.Text = "บาท"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseTextOptions = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl36.Location = New System.Drawing.Point(5, 144)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl36.TabIndex = 60
        Me.LabelControl36.Text = "ราคา OT  เดือนปัจจุบัน  ="
        '
        'TbxSpEG
        '
        Me.TbxSpEG.EnterMoveNextControl = True
        Me.TbxSpEG.Location = New System.Drawing.Point(176, 57)
        Me.TbxSpEG.Name = "TbxSpEG"
        Me.TbxSpEG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSpEG.Properties.Appearance.Options.UseFont = True
        Me.TbxSpEG.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSpEG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSpEG.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSpEG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSpEG.Properties.Mask.EditMask = "n3"
        Me.TbxSpEG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSpEG.Size = New System.Drawing.Size(81, 22)
        Me.TbxSpEG.TabIndex = 1
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseTextOptions = True
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl37.Location = New System.Drawing.Point(5, 116)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl37.TabIndex = 60
        Me.LabelControl37.Text = "ราคา HR  เดือนปัจจุบัน  ="
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl38.Location = New System.Drawing.Point(263, 61)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl38.TabIndex = 60
        Me.LabelControl38.Text = "บาท"
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseTextOptions = True
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl39.Location = New System.Drawing.Point(5, 88)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl39.TabIndex = 60
        Me.LabelControl39.Text = "ราคา GI  เดือนปัจจุบัน  ="
        '
        'TbxSpCR
        '
        Me.TbxSpCR.EnterMoveNextControl = True
        Me.TbxSpCR.Location = New System.Drawing.Point(176, 29)
        Me.TbxSpCR.Name = "TbxSpCR"
        Me.TbxSpCR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSpCR.Properties.Appearance.Options.UseFont = True
        Me.TbxSpCR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSpCR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSpCR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxSpCR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSpCR.Properties.Mask.EditMask = "n3"
        Me.TbxSpCR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSpCR.Size = New System.Drawing.Size(81, 22)
        Me.TbxSpCR.TabIndex = 0
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseTextOptions = True
        Me.LabelControl40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl40.Location = New System.Drawing.Point(5, 60)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl40.TabIndex = 60
        Me.LabelControl40.Text = "ราคา EG  เดือนปัจจุบัน  ="
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl41.Location = New System.Drawing.Point(263, 33)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl41.TabIndex = 60
        Me.LabelControl41.Text = "บาท"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseTextOptions = True
        Me.LabelControl42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl42.Location = New System.Drawing.Point(5, 32)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl42.TabIndex = 60
        Me.LabelControl42.Text = "ราคา CR  เดือนปัจจุบัน  ="
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.TbxTEOT)
        Me.GroupControl3.Controls.Add(Me.LabelControl23)
        Me.GroupControl3.Controls.Add(Me.TbxTEHR)
        Me.GroupControl3.Controls.Add(Me.LabelControl24)
        Me.GroupControl3.Controls.Add(Me.TbxTEGI)
        Me.GroupControl3.Controls.Add(Me.LabelControl25)
        Me.GroupControl3.Controls.Add(Me.LabelControl26)
        Me.GroupControl3.Controls.Add(Me.TbxTEEG)
        Me.GroupControl3.Controls.Add(Me.LabelControl27)
        Me.GroupControl3.Controls.Add(Me.LabelControl28)
        Me.GroupControl3.Controls.Add(Me.LabelControl29)
        Me.GroupControl3.Controls.Add(Me.TbxTECR)
        Me.GroupControl3.Controls.Add(Me.LabelControl30)
        Me.GroupControl3.Controls.Add(Me.LabelControl31)
        Me.GroupControl3.Controls.Add(Me.LabelControl32)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(651, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(319, 166)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Top End"
        '
        'TbxTEOT
        '
        Me.TbxTEOT.EnterMoveNextControl = True
        Me.TbxTEOT.Location = New System.Drawing.Point(176, 141)
        Me.TbxTEOT.Name = "TbxTEOT"
        Me.TbxTEOT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTEOT.Properties.Appearance.Options.UseFont = True
        Me.TbxTEOT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTEOT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTEOT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxTEOT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTEOT.Properties.Mask.EditMask = "n3"
        Me.TbxTEOT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTEOT.Size = New System.Drawing.Size(81, 22)
        Me.TbxTEOT.TabIndex = 4
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl23.Location = New System.Drawing.Point(263, 145)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl23.TabIndex = 60
        Me.LabelControl23.Text = "บาท"
        '
        'TbxTEHR
        '
        Me.TbxTEHR.EnterMoveNextControl = True
        Me.TbxTEHR.Location = New System.Drawing.Point(176, 113)
        Me.TbxTEHR.Name = "TbxTEHR"
        Me.TbxTEHR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTEHR.Properties.Appearance.Options.UseFont = True
        Me.TbxTEHR.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTEHR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTEHR.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxTEHR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTEHR.Properties.Mask.EditMask = "n3"
        Me.TbxTEHR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTEHR.Size = New System.Drawing.Size(81, 22)
        Me.TbxTEHR.TabIndex = 3
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl24.Location = New System.Drawing.Point(263, 117)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl24.TabIndex = 60
        Me.LabelControl24.Text = "บาท"
        '
        'TbxTEGI
        '
        Me.TbxTEGI.EnterMoveNextControl = True
        Me.TbxTEGI.Location = New System.Drawing.Point(176, 85)
        Me.TbxTEGI.Name = "TbxTEGI"
        Me.TbxTEGI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTEGI.Properties.Appearance.Options.UseFont = True
        Me.TbxTEGI.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTEGI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTEGI.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxTEGI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTEGI.Properties.Mask.EditMask = "n3"
        Me.TbxTEGI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTEGI.Size = New System.Drawing.Size(81, 22)
        Me.TbxTEGI.TabIndex = 2
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl25.Location = New System.Drawing.Point(263, 89)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl25.TabIndex = 60
        Me.LabelControl25.Text = "บาท"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl26.Location = New System.Drawing.Point(5, 144)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(163, 16)
        Me.LabelControl26.TabIndex = 60
        Me.LabelControl26.Text = "ราคา OT  เดือนปัจจุบัน  ="
        '
        'TbxTEEG
        '
        Me.TbxTEEG.EnterMoveNextControl = True
        Me.TbxTEEG.Location = New System.Drawing.Point(176, 57)
        Me.TbxTEEG.Name = "TbxTEEG"
        Me.TbxTEEG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTEEG.Properties.Appearance.Options.UseFont = True
        Me.TbxTEEG.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTEEG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTEEG.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxTEEG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTEEG.Properties.Mask.EditMask = "n3"
    End Sub
End Class
