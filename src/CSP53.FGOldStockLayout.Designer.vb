Partial Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(233, 94)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl9.TabIndex = 13
        Me.LabelControl9.Text = "Kgs."
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(299, 25)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl12.TabIndex = 13
        Me.LabelControl12.Text = "Price :"
        '
        'TbxFG_GI_WT
        '
        Me.TbxFG_GI_WT.EnterMoveNextControl = True
        Me.TbxFG_GI_WT.Location = New System.Drawing.Point(128, 68)
        Me.TbxFG_GI_WT.Name = "TbxFG_GI_WT"
        Me.TbxFG_GI_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_GI_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_GI_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_GI_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_GI_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_GI_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_GI_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_GI_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_GI_WT.Properties.Mask.EditMask = "d"
        Me.TbxFG_GI_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_GI_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_GI_WT.TabIndex = 6
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Location = New System.Drawing.Point(662, 48)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl15.TabIndex = 13
        Me.LabelControl15.Text = "Baht"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(233, 71)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "Kgs."
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(90, 53)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl3.TabIndex = 13
        Me.LabelControl3.Text = "EG :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(90, 123)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "OT :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Location = New System.Drawing.Point(662, 71)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl19.TabIndex = 13
        Me.LabelControl19.Text = "Baht"
        '
        'TbxFG_EG_WT
        '
        Me.TbxFG_EG_WT.EnterMoveNextControl = True
        Me.TbxFG_EG_WT.Location = New System.Drawing.Point(128, 45)
        Me.TbxFG_EG_WT.Name = "TbxFG_EG_WT"
        Me.TbxFG_EG_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_EG_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_EG_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_EG_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_EG_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_EG_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_EG_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_EG_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_EG_WT.Properties.Mask.EditMask = "d"
        Me.TbxFG_EG_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_EG_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_EG_WT.TabIndex = 3
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Location = New System.Drawing.Point(299, 48)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl17.TabIndex = 13
        Me.LabelControl17.Text = "Price :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(90, 99)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl8.TabIndex = 13
        Me.LabelControl8.Text = "HR :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Location = New System.Drawing.Point(662, 94)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl22.TabIndex = 13
        Me.LabelControl22.Text = "Baht"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(233, 48)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "Kgs."
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(506, 25)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl13.TabIndex = 13
        Me.LabelControl13.Text = "Total :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(90, 76)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "GI :"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Location = New System.Drawing.Point(662, 118)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl25.TabIndex = 13
        Me.LabelControl25.Text = "Baht"
        '
        'TbxFG_OT_AMT
        '
        Me.TbxFG_OT_AMT.EnterMoveNextControl = True
        Me.TbxFG_OT_AMT.Location = New System.Drawing.Point(557, 115)
        Me.TbxFG_OT_AMT.Name = "TbxFG_OT_AMT"
        Me.TbxFG_OT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_OT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_OT_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_OT_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_OT_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_OT_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_OT_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_OT_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_OT_AMT.Properties.Mask.EditMask = "n"
        Me.TbxFG_OT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_OT_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_OT_AMT.TabIndex = 14
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Location = New System.Drawing.Point(299, 71)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl20.TabIndex = 13
        Me.LabelControl20.Text = "Price :"
        '
        'TbxFG_HR_AMT
        '
        Me.TbxFG_HR_AMT.EnterMoveNextControl = True
        Me.TbxFG_HR_AMT.Location = New System.Drawing.Point(557, 91)
        Me.TbxFG_HR_AMT.Name = "TbxFG_HR_AMT"
        Me.TbxFG_HR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_HR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_HR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_HR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_HR_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_HR_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_HR_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_HR_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_HR_AMT.Properties.Mask.EditMask = "n"
        Me.TbxFG_HR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_HR_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_HR_AMT.TabIndex = 11
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.Location = New System.Drawing.Point(299, 94)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl23.TabIndex = 13
        Me.LabelControl23.Text = "Price :"
        '
        'TbxFG_GI_AMT
        '
        Me.TbxFG_GI_AMT.EnterMoveNextControl = True
        Me.TbxFG_GI_AMT.Location = New System.Drawing.Point(557, 68)
        Me.TbxFG_GI_AMT.Name = "TbxFG_GI_AMT"
        Me.TbxFG_GI_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_GI_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_GI_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_GI_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_GI_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_GI_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_GI_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_GI_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_GI_AMT.Properties.Mask.EditMask = "n"
        Me.TbxFG_GI_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_GI_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_GI_AMT.TabIndex = 8
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Location = New System.Drawing.Point(506, 48)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl18.TabIndex = 13
        Me.LabelControl18.Text = "Total :"
        '
        'TbxFG_EG_AMT
        '
        Me.TbxFG_EG_AMT.EnterMoveNextControl = True
        Me.TbxFG_EG_AMT.Location = New System.Drawing.Point(557, 45)
        Me.TbxFG_EG_AMT.Name = "TbxFG_EG_AMT"
        Me.TbxFG_EG_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_EG_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_EG_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_EG_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_EG_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_EG_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_EG_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_EG_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_EG_AMT.Properties.Mask.EditMask = "n"
        Me.TbxFG_EG_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_EG_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_EG_AMT.TabIndex = 5
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Location = New System.Drawing.Point(299, 118)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl26.TabIndex = 13
        Me.LabelControl26.Text = "Price :"
        '
        'TbxFG_CR_AMT
        '
        Me.TbxFG_CR_AMT.EnterMoveNextControl = True
        Me.TbxFG_CR_AMT.Location = New System.Drawing.Point(557, 22)
        Me.TbxFG_CR_AMT.Name = "TbxFG_CR_AMT"
        Me.TbxFG_CR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_CR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_CR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_CR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_CR_AMT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_CR_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_CR_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_CR_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_CR_AMT.Properties.Mask.EditMask = "n"
        Me.TbxFG_CR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_CR_AMT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_CR_AMT.TabIndex = 2
        '
        'TbxFG_CR_OPRC
        '
        Me.TbxFG_CR_OPRC.EnterMoveNextControl = True
        Me.TbxFG_CR_OPRC.Location = New System.Drawing.Point(350, 22)
        Me.TbxFG_CR_OPRC.Name = "TbxFG_CR_OPRC"
        Me.TbxFG_CR_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_CR_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_CR_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_CR_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_CR_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_CR_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_CR_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_CR_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_CR_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxFG_CR_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_CR_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_CR_OPRC.TabIndex = 1
        '
        'TbxFG_OT_OPRC
        '
        Me.TbxFG_OT_OPRC.EnterMoveNextControl = True
        Me.TbxFG_OT_OPRC.Location = New System.Drawing.Point(350, 115)
        Me.TbxFG_OT_OPRC.Name = "TbxFG_OT_OPRC"
        Me.TbxFG_OT_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_OT_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_OT_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_OT_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_OT_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_OT_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_OT_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_OT_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_OT_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxFG_OT_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_OT_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_OT_OPRC.TabIndex = 13
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Location = New System.Drawing.Point(506, 71)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl21.TabIndex = 13
        Me.LabelControl21.Text = "Total :"
        '
        'TbxFG_HR_OPRC
        '
        Me.TbxFG_HR_OPRC.EnterMoveNextControl = True
        Me.TbxFG_HR_OPRC.Location = New System.Drawing.Point(350, 91)
        Me.TbxFG_HR_OPRC.Name = "TbxFG_HR_OPRC"
        Me.TbxFG_HR_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_HR_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_HR_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_HR_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_HR_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_HR_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_HR_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_HR_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_HR_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxFG_HR_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_HR_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_HR_OPRC.TabIndex = 10
        '
        'TbxFG_EG_OPRC
        '
        Me.TbxFG_EG_OPRC.EnterMoveNextControl = True
        Me.TbxFG_EG_OPRC.Location = New System.Drawing.Point(350, 45)
        Me.TbxFG_EG_OPRC.Name = "TbxFG_EG_OPRC"
        Me.TbxFG_EG_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_EG_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_EG_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_EG_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_EG_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_EG_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_EG_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_EG_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_EG_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxFG_EG_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_EG_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_EG_OPRC.TabIndex = 4
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl27.Location = New System.Drawing.Point(506, 118)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl27.TabIndex = 13
        Me.LabelControl27.Text = "Total :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Location = New System.Drawing.Point(506, 94)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl24.TabIndex = 13
        Me.LabelControl24.Text = "Total :"
        '
        'TbxFG_GI_OPRC
        '
        Me.TbxFG_GI_OPRC.EnterMoveNextControl = True
        Me.TbxFG_GI_OPRC.Location = New System.Drawing.Point(350, 68)
        Me.TbxFG_GI_OPRC.Name = "TbxFG_GI_OPRC"
        Me.TbxFG_GI_OPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_GI_OPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_GI_OPRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_GI_OPRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_GI_OPRC.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_GI_OPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_GI_OPRC.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_GI_OPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_GI_OPRC.Properties.Mask.EditMask = "n4"
        Me.TbxFG_GI_OPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_GI_OPRC.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_GI_OPRC.TabIndex = 7
        '
        'TbxFGDateTo
        '
        Me.TbxFGDateTo.EnterMoveNextControl = True
        Me.TbxFGDateTo.Location = New System.Drawing.Point(353, 10)
        Me.TbxFGDateTo.Name = "TbxFGDateTo"
        Me.TbxFGDateTo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFGDateTo.Properties.Appearance.Options.UseFont = True
        Me.TbxFGDateTo.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxFGDateTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFGDateTo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFGDateTo.Properties.ReadOnly = True
        Me.TbxFGDateTo.Size = New System.Drawing.Size(138, 22)
        Me.TbxFGDateTo.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(282, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "To Date :"
        '
        'TbxFGDateFrom
        '
        Me.TbxFGDateFrom.EnterMoveNextControl = True
        Me.TbxFGDateFrom.Location = New System.Drawing.Point(131, 10)
        Me.TbxFGDateFrom.Name = "TbxFGDateFrom"
        Me.TbxFGDateFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFGDateFrom.Properties.Appearance.Options.UseFont = True
        Me.TbxFGDateFrom.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxFGDateFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFGDateFrom.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFGDateFrom.Properties.ReadOnly = True
        Me.TbxFGDateFrom.Size = New System.Drawing.Size(138, 22)
        Me.TbxFGDateFrom.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(24, 13)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "From Date :"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.ReportViewFG_Old)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(827, 512)
        Me.XtraTabPage4.Text = "F/G Old Stock"
        '
        'ReportViewFG_Old
        '
        Me.ReportViewFG_Old.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewFG_Old.Location = New System.Drawing.Point(3, 49)
        Me.ReportViewFG_Old.Name = "ReportViewFG_Old"
        Me.ReportViewFG_Old.Size = New System.Drawing.Size(821, 463)
        Me.ReportViewFG_Old.TabIndex = 1
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.BtnViewReportFG_Old)
        Me.PanelControl5.Controls.Add(Me.LabelControl67)
        Me.PanelControl5.Controls.Add(Me.LabelControl68)
        Me.PanelControl5.Controls.Add(Me.TbxMONTH_FG_OLD)
        Me.PanelControl5.Controls.Add(Me.TbxYEAR_FG_OLD)
        Me.PanelControl5.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(821, 40)
        Me.PanelControl5.TabIndex = 0
        Me.PanelControl5.Text = "PanelControl5"
        '
        'BtnViewReportFG_Old
        '
        Me.BtnViewReportFG_Old.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReportFG_Old.Appearance.Options.UseFont = True
        Me.BtnViewReportFG_Old.Image = My.Resources.Resources.print
        Me.BtnViewReportFG_Old.Location = New System.Drawing.Point(362, 5)
        Me.BtnViewReportFG_Old.Name = "BtnViewReportFG_Old"
        Me.BtnViewReportFG_Old.Size = New System.Drawing.Size(95, 30)
        Me.BtnViewReportFG_Old.TabIndex = 2
        Me.BtnViewReportFG_Old.Text = "VIEW"
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl67.Appearance.Options.UseFont = True
        Me.LabelControl67.Appearance.Options.UseTextOptions = True
        Me.LabelControl67.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl67.Location = New System.Drawing.Point(145, 11)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl67.TabIndex = 2
        Me.LabelControl67.Text = "Month :"
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Appearance.Options.UseTextOptions = True
        Me.LabelControl68.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl68.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl68.TabIndex = 0
        Me.LabelControl68.Text = "Year :"
        '
        'TbxMONTH_FG_OLD
        '
        Me.TbxMONTH_FG_OLD.EnterMoveNextControl = True
        Me.TbxMONTH_FG_OLD.Location = New System.Drawing.Point(206, 8)
        Me.TbxMONTH_FG_OLD.Name = "TbxMONTH_FG_OLD"
        Me.TbxMONTH_FG_OLD.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMONTH_FG_OLD.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH_FG_OLD.Properties.Mask.EditMask = "[1-9]|1[012]"
        Me.TbxMONTH_FG_OLD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMONTH_FG_OLD.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMONTH_FG_OLD.Size = New System.Drawing.Size(63, 22)
        Me.TbxMONTH_FG_OLD.TabIndex = 1
        '
        'TbxYEAR_FG_OLD
        '
        Me.TbxYEAR_FG_OLD.EnterMoveNextControl = True
    End Sub
End Class
