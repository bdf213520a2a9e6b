Partial Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl35.Location = New System.Drawing.Point(233, 80)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl35.TabIndex = 13
        Me.LabelControl35.Text = "Kgs."
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseTextOptions = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl36.Location = New System.Drawing.Point(90, 53)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl36.TabIndex = 13
        Me.LabelControl36.Text = "EG :"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseTextOptions = True
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl37.Location = New System.Drawing.Point(90, 134)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl37.TabIndex = 13
        Me.LabelControl37.Text = "OT :"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl38.Location = New System.Drawing.Point(744, 81)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl38.TabIndex = 13
        Me.LabelControl38.Text = "Baht"
        '
        'TbxMC_EG_WT
        '
        Me.TbxMC_EG_WT.EnterMoveNextControl = True
        Me.TbxMC_EG_WT.Location = New System.Drawing.Point(128, 50)
        Me.TbxMC_EG_WT.Name = "TbxMC_EG_WT"
        Me.TbxMC_EG_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_EG_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_EG_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_EG_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_EG_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_EG_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_EG_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_EG_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_EG_WT.Properties.Mask.EditMask = "d"
        Me.TbxMC_EG_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_EG_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_EG_WT.TabIndex = 3
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseTextOptions = True
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl39.Location = New System.Drawing.Point(328, 53)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl39.TabIndex = 13
        Me.LabelControl39.Text = "Price :"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseTextOptions = True
        Me.LabelControl40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl40.Location = New System.Drawing.Point(90, 107)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl40.TabIndex = 13
        Me.LabelControl40.Text = "HR :"
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseTextOptions = True
        Me.LabelControl41.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl41.Location = New System.Drawing.Point(744, 110)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl41.TabIndex = 13
        Me.LabelControl41.Text = "Baht"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseTextOptions = True
        Me.LabelControl42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl42.Location = New System.Drawing.Point(233, 53)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl42.TabIndex = 13
        Me.LabelControl42.Text = "Kgs."
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseTextOptions = True
        Me.LabelControl43.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl43.Location = New System.Drawing.Point(588, 26)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl43.TabIndex = 13
        Me.LabelControl43.Text = "Total :"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Appearance.Options.UseTextOptions = True
        Me.LabelControl44.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl44.Location = New System.Drawing.Point(90, 80)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl44.TabIndex = 13
        Me.LabelControl44.Text = "GI :"
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Appearance.Options.UseTextOptions = True
        Me.LabelControl58.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl58.Location = New System.Drawing.Point(233, 190)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl58.TabIndex = 13
        Me.LabelControl58.Text = "%"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Appearance.Options.UseTextOptions = True
        Me.LabelControl56.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl56.Location = New System.Drawing.Point(233, 162)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl56.TabIndex = 13
        Me.LabelControl56.Text = "%"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseTextOptions = True
        Me.LabelControl60.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl60.Location = New System.Drawing.Point(233, 217)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl60.TabIndex = 13
        Me.LabelControl60.Text = "Baht"
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Appearance.Options.UseTextOptions = True
        Me.LabelControl45.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl45.Location = New System.Drawing.Point(744, 134)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl45.TabIndex = 13
        Me.LabelControl45.Text = "Baht"
        '
        'TbxMC_DEDUCT_BAHT
        '
        Me.TbxMC_DEDUCT_BAHT.EnterMoveNextControl = True
        Me.TbxMC_DEDUCT_BAHT.Location = New System.Drawing.Point(128, 215)
        Me.TbxMC_DEDUCT_BAHT.Name = "TbxMC_DEDUCT_BAHT"
        Me.TbxMC_DEDUCT_BAHT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_DEDUCT_BAHT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_DEDUCT_BAHT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_DEDUCT_BAHT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_DEDUCT_BAHT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_DEDUCT_BAHT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_DEDUCT_BAHT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_DEDUCT_BAHT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_DEDUCT_BAHT.Properties.Mask.EditMask = "n"
        Me.TbxMC_DEDUCT_BAHT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_DEDUCT_BAHT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_DEDUCT_BAHT.TabIndex = 17
        '
        'TbxMC_DEDUCT_PCT2
        '
        Me.TbxMC_DEDUCT_PCT2.EnterMoveNextControl = True
        Me.TbxMC_DEDUCT_PCT2.Location = New System.Drawing.Point(128, 187)
        Me.TbxMC_DEDUCT_PCT2.Name = "TbxMC_DEDUCT_PCT2"
        Me.TbxMC_DEDUCT_PCT2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_DEDUCT_PCT2.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_DEDUCT_PCT2.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_DEDUCT_PCT2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_DEDUCT_PCT2.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_DEDUCT_PCT2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_DEDUCT_PCT2.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_DEDUCT_PCT2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_DEDUCT_PCT2.Properties.Mask.EditMask = "n"
        Me.TbxMC_DEDUCT_PCT2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_DEDUCT_PCT2.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_DEDUCT_PCT2.TabIndex = 16
        '
        'TbxMC_DEDUCT_PCT1
        '
        Me.TbxMC_DEDUCT_PCT1.EnterMoveNextControl = True
        Me.TbxMC_DEDUCT_PCT1.Location = New System.Drawing.Point(128, 159)
        Me.TbxMC_DEDUCT_PCT1.Name = "TbxMC_DEDUCT_PCT1"
        Me.TbxMC_DEDUCT_PCT1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_DEDUCT_PCT1.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_DEDUCT_PCT1.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_DEDUCT_PCT1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_DEDUCT_PCT1.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_DEDUCT_PCT1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_DEDUCT_PCT1.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_DEDUCT_PCT1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_DEDUCT_PCT1.Properties.Mask.EditMask = "n"
        Me.TbxMC_DEDUCT_PCT1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_DEDUCT_PCT1.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_DEDUCT_PCT1.TabIndex = 15
        '
        'TbxMC_OT_AMT
        '
        Me.TbxMC_OT_AMT.EnterMoveNextControl = True
        Me.TbxMC_OT_AMT.Location = New System.Drawing.Point(639, 131)
        Me.TbxMC_OT_AMT.Name = "TbxMC_OT_AMT"
        Me.TbxMC_OT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_OT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_OT_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_OT_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_OT_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_OT_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_OT_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_OT_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_OT_AMT.Properties.Mask.EditMask = "n"
        Me.TbxMC_OT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_OT_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_OT_AMT.TabIndex = 14
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Appearance.Options.UseTextOptions = True
        Me.LabelControl46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl46.Location = New System.Drawing.Point(328, 80)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl46.TabIndex = 13
        Me.LabelControl46.Text = "Price :"
        '
        'TbxMC_HR_AMT
        '
        Me.TbxMC_HR_AMT.EnterMoveNextControl = True
        Me.TbxMC_HR_AMT.Location = New System.Drawing.Point(639, 104)
        Me.TbxMC_HR_AMT.Name = "TbxMC_HR_AMT"
        Me.TbxMC_HR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_HR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_HR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_HR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_HR_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_HR_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_HR_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_HR_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_HR_AMT.Properties.Mask.EditMask = "n"
        Me.TbxMC_HR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_HR_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_HR_AMT.TabIndex = 11
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Appearance.Options.UseTextOptions = True
        Me.LabelControl47.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl47.Location = New System.Drawing.Point(328, 107)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl47.TabIndex = 13
        Me.LabelControl47.Text = "Price :"
        '
        'TbxMC_GI_AMT
        '
        Me.TbxMC_GI_AMT.EnterMoveNextControl = True
        Me.TbxMC_GI_AMT.Location = New System.Drawing.Point(639, 77)
        Me.TbxMC_GI_AMT.Name = "TbxMC_GI_AMT"
        Me.TbxMC_GI_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_GI_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_GI_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_GI_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_GI_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_GI_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_GI_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_GI_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_GI_AMT.Properties.Mask.EditMask = "n"
        Me.TbxMC_GI_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_GI_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_GI_AMT.TabIndex = 8
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Appearance.Options.UseTextOptions = True
        Me.LabelControl48.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl48.Location = New System.Drawing.Point(588, 53)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl48.TabIndex = 13
        Me.LabelControl48.Text = "Total :"
        '
        'TbxMC_EG_AMT
        '
        Me.TbxMC_EG_AMT.EnterMoveNextControl = True
        Me.TbxMC_EG_AMT.Location = New System.Drawing.Point(639, 50)
        Me.TbxMC_EG_AMT.Name = "TbxMC_EG_AMT"
        Me.TbxMC_EG_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_EG_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_EG_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_EG_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_EG_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_EG_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_EG_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_EG_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_EG_AMT.Properties.Mask.EditMask = "n"
        Me.TbxMC_EG_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_EG_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_EG_AMT.TabIndex = 5
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseTextOptions = True
        Me.LabelControl49.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl49.Location = New System.Drawing.Point(328, 134)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl49.TabIndex = 13
        Me.LabelControl49.Text = "Price :"
        '
        'TbxMC_CR_AMT
        '
        Me.TbxMC_CR_AMT.EnterMoveNextControl = True
        Me.TbxMC_CR_AMT.Location = New System.Drawing.Point(639, 23)
        Me.TbxMC_CR_AMT.Name = "TbxMC_CR_AMT"
        Me.TbxMC_CR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_CR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_CR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_CR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_CR_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_CR_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_CR_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_CR_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_CR_AMT.Properties.Mask.EditMask = "n"
        Me.TbxMC_CR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_CR_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_CR_AMT.TabIndex = 2
        '
        'TbxMC_CR_OPRC
        '
        Me.TbxMC_CR_OPRC.EnterMoveNextControl = True
        Me.TbxMC_CR_OPRC.Location = New System.Drawing.Point(379, 23)
        Me.TbxMC_CR_OPRC.Name = "TbxMC_CR_OPRC"
        Me.TbxMC_CR_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_CR_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_CR_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_CR_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_CR_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_CR_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_CR_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_CR_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_CR_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxMC_CR_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_CR_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_CR_OPRC.TabIndex = 1
        '
        'TbxMC_OT_OPRC
        '
        Me.TbxMC_OT_OPRC.EnterMoveNextControl = True
        Me.TbxMC_OT_OPRC.Location = New System.Drawing.Point(379, 131)
        Me.TbxMC_OT_OPRC.Name = "TbxMC_OT_OPRC"
        Me.TbxMC_OT_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_OT_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_OT_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_OT_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_OT_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_OT_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_OT_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_OT_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_OT_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxMC_OT_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_OT_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_OT_OPRC.TabIndex = 13
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseTextOptions = True
        Me.LabelControl59.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl59.Location = New System.Drawing.Point(21, 218)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl59.TabIndex = 13
        Me.LabelControl59.Text = "Deduct Baht :"
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseTextOptions = True
        Me.LabelControl50.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl50.Location = New System.Drawing.Point(588, 80)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl50.TabIndex = 13
        Me.LabelControl50.Text = "Total :"
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Appearance.Options.UseTextOptions = True
        Me.LabelControl57.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl57.Location = New System.Drawing.Point(50, 190)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl57.TabIndex = 13
        Me.LabelControl57.Text = "Deduct 2 :"
        '
        'TbxMC_HR_OPRC
        '
        Me.TbxMC_HR_OPRC.EnterMoveNextControl = True
        Me.TbxMC_HR_OPRC.Location = New System.Drawing.Point(379, 104)
        Me.TbxMC_HR_OPRC.Name = "TbxMC_HR_OPRC"
        Me.TbxMC_HR_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_HR_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_HR_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_HR_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_HR_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_HR_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_HR_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_HR_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_HR_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxMC_HR_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_HR_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_HR_OPRC.TabIndex = 10
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Appearance.Options.UseTextOptions = True
        Me.LabelControl55.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl55.Location = New System.Drawing.Point(50, 162)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl55.TabIndex = 13
        Me.LabelControl55.Text = "Deduct 1 :"
        '
        'TbxMC_EG_OPRC
        '
        Me.TbxMC_EG_OPRC.EnterMoveNextControl = True
        Me.TbxMC_EG_OPRC.Location = New System.Drawing.Point(379, 50)
        Me.TbxMC_EG_OPRC.Name = "TbxMC_EG_OPRC"
        Me.TbxMC_EG_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_EG_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_EG_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_EG_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_EG_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_EG_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_EG_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_EG_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_EG_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxMC_EG_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_EG_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_EG_OPRC.TabIndex = 4
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseTextOptions = True
        Me.LabelControl51.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl51.Location = New System.Drawing.Point(588, 134)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl51.TabIndex = 13
        Me.LabelControl51.Text = "Total :"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseTextOptions = True
        Me.LabelControl52.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl52.Location = New System.Drawing.Point(588, 107)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl52.TabIndex = 13
        Me.LabelControl52.Text = "Total :"
        '
        'TbxMC_GI_OPRC
        '
        Me.TbxMC_GI_OPRC.EnterMoveNextControl = True
        Me.TbxMC_GI_OPRC.Location = New System.Drawing.Point(379, 77)
        Me.TbxMC_GI_OPRC.Name = "TbxMC_GI_OPRC"
        Me.TbxMC_GI_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMC_GI_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxMC_GI_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMC_GI_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMC_GI_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxMC_GI_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_GI_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxMC_GI_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMC_GI_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxMC_GI_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMC_GI_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxMC_GI_OPRC.TabIndex = 7
        '
        'TbxMCDateTo
        '
        Me.TbxMCDateTo.EnterMoveNextControl = True
        Me.TbxMCDateTo.Location = New System.Drawing.Point(353, 10)
        Me.TbxMCDateTo.Name = "TbxMCDateTo"
        Me.TbxMCDateTo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMCDateTo.Properties.Appearance.Options.UseFont = True
        Me.TbxMCDateTo.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxMCDateTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMCDateTo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMCDateTo.Properties.ReadOnly = True
        Me.TbxMCDateTo.Size = New System.Drawing.Size(138, 22)
        Me.TbxMCDateTo.TabIndex = 1
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseTextOptions = True
        Me.LabelControl53.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl53.Location = New System.Drawing.Point(282, 13)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl53.TabIndex = 12
        Me.LabelControl53.Text = "To Date :"
        '
        'TbxMCDateFrom
        '
        Me.TbxMCDateFrom.EnterMoveNextControl = True
        Me.TbxMCDateFrom.Location = New System.Drawing.Point(131, 10)
        Me.TbxMCDateFrom.Name = "TbxMCDateFrom"
        Me.TbxMCDateFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMCDateFrom.Properties.Appearance.Options.UseFont = True
        Me.TbxMCDateFrom.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxMCDateFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMCDateFrom.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMCDateFrom.Properties.ReadOnly = True
        Me.TbxMCDateFrom.Size = New System.Drawing.Size(138, 22)
        Me.TbxMCDateFrom.TabIndex = 0
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.Options.UseFont = True
    End Sub

End Class
