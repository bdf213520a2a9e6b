Partial Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Tbx5GI
        '
        Me.Tbx5GI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx5GI.Size = New System.Drawing.Size(99, 22)
        Me.Tbx5GI.TabIndex = 16
        '
        'LabelControl87
        '
        Me.LabelControl87.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl87.Appearance.Options.UseFont = True
        Me.LabelControl87.Appearance.Options.UseTextOptions = True
        Me.LabelControl87.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl87.Location = New System.Drawing.Point(10, 51)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl87.TabIndex = 22
        Me.LabelControl87.Text = "EG :"
        '
        'LabelControl88
        '
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.Appearance.Options.UseTextOptions = True
        Me.LabelControl88.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl88.Location = New System.Drawing.Point(10, 120)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl88.TabIndex = 23
        Me.LabelControl88.Text = "OT :"
        '
        'Tbx5EG
        '
        Me.Tbx5EG.EnterMoveNextControl = True
        Me.Tbx5EG.Location = New System.Drawing.Point(48, 48)
        Me.Tbx5EG.Name = "Tbx5EG"
        Me.Tbx5EG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx5EG.Properties.Appearance.Options.UseFont = True
        Me.Tbx5EG.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx5EG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx5EG.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx5EG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx5EG.Properties.EditFormat.FormatString = "n2"
        Me.Tbx5EG.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx5EG.Properties.Mask.EditMask = "f3"
        Me.Tbx5EG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx5EG.Size = New System.Drawing.Size(99, 22)
        Me.Tbx5EG.TabIndex = 15
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Appearance.Options.UseTextOptions = True
        Me.LabelControl89.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl89.Location = New System.Drawing.Point(10, 97)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl89.TabIndex = 20
        Me.LabelControl89.Text = "HR :"
        '
        'LabelControl90
        '
        Me.LabelControl90.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl90.Appearance.Options.UseFont = True
        Me.LabelControl90.Appearance.Options.UseTextOptions = True
        Me.LabelControl90.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl90.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl90.Location = New System.Drawing.Point(10, 74)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl90.TabIndex = 19
        Me.LabelControl90.Text = "GI :"
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.LabelControl79)
        Me.PanelControl9.Controls.Add(Me.Tbx4CR)
        Me.PanelControl9.Controls.Add(Me.Tbx4OT)
        Me.PanelControl9.Controls.Add(Me.LabelControl80)
        Me.PanelControl9.Controls.Add(Me.Tbx4HR)
        Me.PanelControl9.Controls.Add(Me.Tbx4GI)
        Me.PanelControl9.Controls.Add(Me.LabelControl81)
        Me.PanelControl9.Controls.Add(Me.LabelControl82)
        Me.PanelControl9.Controls.Add(Me.Tbx4EG)
        Me.PanelControl9.Controls.Add(Me.LabelControl83)
        Me.PanelControl9.Controls.Add(Me.LabelControl84)
        Me.PanelControl9.Location = New System.Drawing.Point(225, 177)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(167, 144)
        Me.PanelControl9.TabIndex = 19
        Me.PanelControl9.Text = "PanelControl9"
        '
        'LabelControl79
        '
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl79.Appearance.Options.UseFont = True
        Me.LabelControl79.Appearance.Options.UseTextOptions = True
        Me.LabelControl79.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl79.Location = New System.Drawing.Point(9, 5)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl79.TabIndex = 19
        Me.LabelControl79.Text = "Top End [Type:4]"
        '
        'Tbx4CR
        '
        Me.Tbx4CR.EnterMoveNextControl = True
        Me.Tbx4CR.Location = New System.Drawing.Point(48, 25)
        Me.Tbx4CR.Name = "Tbx4CR"
        Me.Tbx4CR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx4CR.Properties.Appearance.Options.UseFont = True
        Me.Tbx4CR.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx4CR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx4CR.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx4CR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4CR.Properties.EditFormat.FormatString = "n2"
        Me.Tbx4CR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4CR.Properties.Mask.EditMask = "f3"
        Me.Tbx4CR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx4CR.Size = New System.Drawing.Size(99, 22)
        Me.Tbx4CR.TabIndex = 14
        '
        'Tbx4OT
        '
        Me.Tbx4OT.EnterMoveNextControl = True
        Me.Tbx4OT.Location = New System.Drawing.Point(48, 117)
        Me.Tbx4OT.Name = "Tbx4OT"
        Me.Tbx4OT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx4OT.Properties.Appearance.Options.UseFont = True
        Me.Tbx4OT.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx4OT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx4OT.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx4OT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4OT.Properties.EditFormat.FormatString = "n2"
        Me.Tbx4OT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4OT.Properties.Mask.EditMask = "f3"
        Me.Tbx4OT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx4OT.Size = New System.Drawing.Size(99, 22)
        Me.Tbx4OT.TabIndex = 18
        '
        'LabelControl80
        '
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl80.Appearance.Options.UseFont = True
        Me.LabelControl80.Appearance.Options.UseTextOptions = True
        Me.LabelControl80.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl80.Location = New System.Drawing.Point(10, 28)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl80.TabIndex = 21
        Me.LabelControl80.Text = "CR :"
        '
        'Tbx4HR
        '
        Me.Tbx4HR.EnterMoveNextControl = True
        Me.Tbx4HR.Location = New System.Drawing.Point(48, 94)
        Me.Tbx4HR.Name = "Tbx4HR"
        Me.Tbx4HR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx4HR.Properties.Appearance.Options.UseFont = True
        Me.Tbx4HR.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx4HR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx4HR.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx4HR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4HR.Properties.EditFormat.FormatString = "n2"
        Me.Tbx4HR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4HR.Properties.Mask.EditMask = "f3"
        Me.Tbx4HR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx4HR.Size = New System.Drawing.Size(99, 22)
        Me.Tbx4HR.TabIndex = 17
        '
        'Tbx4GI
        '
        Me.Tbx4GI.EnterMoveNextControl = True
        Me.Tbx4GI.Location = New System.Drawing.Point(48, 71)
        Me.Tbx4GI.Name = "Tbx4GI"
        Me.Tbx4GI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx4GI.Properties.Appearance.Options.UseFont = True
        Me.Tbx4GI.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx4GI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx4GI.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx4GI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4GI.Properties.EditFormat.FormatString = "n2"
        Me.Tbx4GI.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4GI.Properties.Mask.EditMask = "f3"
        Me.Tbx4GI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx4GI.Size = New System.Drawing.Size(99, 22)
        Me.Tbx4GI.TabIndex = 16
        '
        'LabelControl81
        '
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl81.Appearance.Options.UseFont = True
        Me.LabelControl81.Appearance.Options.UseTextOptions = True
        Me.LabelControl81.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl81.Location = New System.Drawing.Point(10, 51)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl81.TabIndex = 22
        Me.LabelControl81.Text = "EG :"
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl82.Appearance.Options.UseFont = True
        Me.LabelControl82.Appearance.Options.UseTextOptions = True
        Me.LabelControl82.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl82.Location = New System.Drawing.Point(10, 120)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl82.TabIndex = 23
        Me.LabelControl82.Text = "OT :"
        '
        'Tbx4EG
        '
        Me.Tbx4EG.EnterMoveNextControl = True
        Me.Tbx4EG.Location = New System.Drawing.Point(48, 48)
        Me.Tbx4EG.Name = "Tbx4EG"
        Me.Tbx4EG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx4EG.Properties.Appearance.Options.UseFont = True
        Me.Tbx4EG.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx4EG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx4EG.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx4EG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4EG.Properties.EditFormat.FormatString = "n2"
        Me.Tbx4EG.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx4EG.Properties.Mask.EditMask = "f3"
        Me.Tbx4EG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx4EG.Size = New System.Drawing.Size(99, 22)
        Me.Tbx4EG.TabIndex = 15
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.Appearance.Options.UseTextOptions = True
        Me.LabelControl83.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl83.Location = New System.Drawing.Point(10, 97)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl83.TabIndex = 20
        Me.LabelControl83.Text = "HR :"
        '
        'LabelControl84
        '
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl84.Appearance.Options.UseFont = True
        Me.LabelControl84.Appearance.Options.UseTextOptions = True
        Me.LabelControl84.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl84.Location = New System.Drawing.Point(10, 74)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl84.TabIndex = 19
        Me.LabelControl84.Text = "GI :"
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.LabelControl78)
        Me.PanelControl8.Controls.Add(Me.Tbx3CR)
        Me.PanelControl8.Controls.Add(Me.Tbx3OT)
        Me.PanelControl8.Controls.Add(Me.LabelControl73)
        Me.PanelControl8.Controls.Add(Me.Tbx3HR)
        Me.PanelControl8.Controls.Add(Me.Tbx3GI)
        Me.PanelControl8.Controls.Add(Me.LabelControl74)
        Me.PanelControl8.Controls.Add(Me.LabelControl75)
        Me.PanelControl8.Controls.Add(Me.Tbx3EG)
        Me.PanelControl8.Controls.Add(Me.LabelControl76)
        Me.PanelControl8.Controls.Add(Me.LabelControl77)
        Me.PanelControl8.Location = New System.Drawing.Point(4, 180)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(167, 144)
        Me.PanelControl8.TabIndex = 18
        Me.PanelControl8.Text = "PanelControl8"
        '
        'LabelControl78
        '
        Me.LabelControl78.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl78.Appearance.Options.UseFont = True
        Me.LabelControl78.Appearance.Options.UseTextOptions = True
        Me.LabelControl78.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl78.Location = New System.Drawing.Point(9, 5)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(149, 16)
        Me.LabelControl78.TabIndex = 19
        Me.LabelControl78.Text = "Second Grade [Type:3]"
        '
        'Tbx3CR
        '
        Me.Tbx3CR.EnterMoveNextControl = True
        Me.Tbx3CR.Location = New System.Drawing.Point(48, 25)
        Me.Tbx3CR.Name = "Tbx3CR"
        Me.Tbx3CR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx3CR.Properties.Appearance.Options.UseFont = True
        Me.Tbx3CR.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx3CR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx3CR.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx3CR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3CR.Properties.EditFormat.FormatString = "n2"
        Me.Tbx3CR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3CR.Properties.Mask.EditMask = "f3"
        Me.Tbx3CR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx3CR.Size = New System.Drawing.Size(99, 22)
        Me.Tbx3CR.TabIndex = 14
        '
        'Tbx3OT
        '
        Me.Tbx3OT.EnterMoveNextControl = True
        Me.Tbx3OT.Location = New System.Drawing.Point(48, 117)
        Me.Tbx3OT.Name = "Tbx3OT"
        Me.Tbx3OT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx3OT.Properties.Appearance.Options.UseFont = True
        Me.Tbx3OT.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx3OT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx3OT.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx3OT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3OT.Properties.EditFormat.FormatString = "n2"
        Me.Tbx3OT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3OT.Properties.Mask.EditMask = "f3"
        Me.Tbx3OT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx3OT.Size = New System.Drawing.Size(99, 22)
        Me.Tbx3OT.TabIndex = 18
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.Appearance.Options.UseTextOptions = True
        Me.LabelControl73.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl73.Location = New System.Drawing.Point(10, 28)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl73.TabIndex = 21
        Me.LabelControl73.Text = "CR :"
        '
        'Tbx3HR
        '
        Me.Tbx3HR.EnterMoveNextControl = True
        Me.Tbx3HR.Location = New System.Drawing.Point(48, 94)
        Me.Tbx3HR.Name = "Tbx3HR"
        Me.Tbx3HR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx3HR.Properties.Appearance.Options.UseFont = True
        Me.Tbx3HR.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx3HR.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx3HR.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx3HR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3HR.Properties.EditFormat.FormatString = "n2"
        Me.Tbx3HR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3HR.Properties.Mask.EditMask = "f3"
        Me.Tbx3HR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx3HR.Size = New System.Drawing.Size(99, 22)
        Me.Tbx3HR.TabIndex = 17
        '
        'Tbx3GI
        '
        Me.Tbx3GI.EnterMoveNextControl = True
        Me.Tbx3GI.Location = New System.Drawing.Point(48, 71)
        Me.Tbx3GI.Name = "Tbx3GI"
        Me.Tbx3GI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx3GI.Properties.Appearance.Options.UseFont = True
        Me.Tbx3GI.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx3GI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx3GI.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx3GI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3GI.Properties.EditFormat.FormatString = "n2"
        Me.Tbx3GI.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3GI.Properties.Mask.EditMask = "f3"
        Me.Tbx3GI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx3GI.Size = New System.Drawing.Size(99, 22)
        Me.Tbx3GI.TabIndex = 16
        '
        'LabelControl74
        '
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl74.Appearance.Options.UseFont = True
        Me.LabelControl74.Appearance.Options.UseTextOptions = True
        Me.LabelControl74.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl74.Location = New System.Drawing.Point(10, 51)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl74.TabIndex = 22
        Me.LabelControl74.Text = "EG :"
        '
        'LabelControl75
        '
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.Appearance.Options.UseTextOptions = True
        Me.LabelControl75.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl75.Location = New System.Drawing.Point(10, 120)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl75.TabIndex = 23
        Me.LabelControl75.Text = "OT :"
        '
        'Tbx3EG
        '
        Me.Tbx3EG.EnterMoveNextControl = True
        Me.Tbx3EG.Location = New System.Drawing.Point(48, 48)
        Me.Tbx3EG.Name = "Tbx3EG"
        Me.Tbx3EG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx3EG.Properties.Appearance.Options.UseFont = True
        Me.Tbx3EG.Properties.Appearance.Options.UseTextOptions = True
        Me.Tbx3EG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Tbx3EG.Properties.DisplayFormat.FormatString = "N2"
        Me.Tbx3EG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3EG.Properties.EditFormat.FormatString = "n2"
        Me.Tbx3EG.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Tbx3EG.Properties.Mask.EditMask = "f3"
        Me.Tbx3EG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Tbx3EG.Size = New System.Drawing.Size(99, 22)
        Me.Tbx3EG.TabIndex = 15
        '
        'LabelControl76
        '
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl76.Appearance.Options.UseFont = True
        Me.LabelControl76.Appearance.Options.UseTextOptions = True
        Me.LabelControl76.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl76.Location = New System.Drawing.Point(10, 97)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl76.TabIndex = 20
        Me.LabelControl76.Text = "HR :"
        '
        'LabelControl77
        '
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Appearance.Options.UseTextOptions = True
        Me.LabelControl77.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl77.Location = New System.Drawing.Point(10, 74)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl77.TabIndex = 19
        Me.LabelControl77.Text = "GI :"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.TbxFG_CR_WT)
        Me.GroupControl1.Controls.Add(Me.TbxFG_OT_WT)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TbxFG_HR_WT)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.TbxFG_GI_WT)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.TbxFG_EG_WT)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl22)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl25)
        Me.GroupControl1.Controls.Add(Me.TbxFG_OT_AMT)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.TbxFG_HR_AMT)
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.TbxFG_GI_AMT)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.TbxFG_EG_AMT)
        Me.GroupControl1.Controls.Add(Me.LabelControl26)
        Me.GroupControl1.Controls.Add(Me.TbxFG_CR_AMT)
        Me.GroupControl1.Controls.Add(Me.TbxFG_CR_OPRC)
        Me.GroupControl1.Controls.Add(Me.TbxFG_OT_OPRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.TbxFG_HR_OPRC)
        Me.GroupControl1.Controls.Add(Me.TbxFG_EG_OPRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl27)
        Me.GroupControl1.Controls.Add(Me.LabelControl24)
        Me.GroupControl1.Controls.Add(Me.TbxFG_GI_OPRC)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 37)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(821, 141)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Adjust other weight"
        '
        'TbxFG_CR_WT
        '
        Me.TbxFG_CR_WT.EnterMoveNextControl = True
        Me.TbxFG_CR_WT.Location = New System.Drawing.Point(128, 22)
        Me.TbxFG_CR_WT.Name = "TbxFG_CR_WT"
        Me.TbxFG_CR_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_CR_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_CR_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_CR_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_CR_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_CR_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_CR_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_CR_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_CR_WT.Properties.Mask.EditMask = "d"
        Me.TbxFG_CR_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_CR_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_CR_WT.TabIndex = 0
        '
        'TbxFG_OT_WT
        '
        Me.TbxFG_OT_WT.EnterMoveNextControl = True
        Me.TbxFG_OT_WT.Location = New System.Drawing.Point(128, 115)
        Me.TbxFG_OT_WT.Name = "TbxFG_OT_WT"
        Me.TbxFG_OT_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_OT_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_OT_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_OT_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_OT_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_OT_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_OT_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_OT_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_OT_WT.Properties.Mask.EditMask = "d"
        Me.TbxFG_OT_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_OT_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_OT_WT.TabIndex = 12
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Location = New System.Drawing.Point(90, 25)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl16.TabIndex = 13
        Me.LabelControl16.Text = "CR :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(233, 118)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl11.TabIndex = 13
        Me.LabelControl11.Text = "Kgs."
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(233, 25)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "Kgs."
        '
        'TbxFG_HR_WT
        '
        Me.TbxFG_HR_WT.EnterMoveNextControl = True
        Me.TbxFG_HR_WT.Location = New System.Drawing.Point(128, 91)
        Me.TbxFG_HR_WT.Name = "TbxFG_HR_WT"
        Me.TbxFG_HR_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFG_HR_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxFG_HR_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFG_HR_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFG_HR_WT.Properties.DisplayFormat.FormatString = "N2"
        Me.TbxFG_HR_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_HR_WT.Properties.EditFormat.FormatString = "n2"
        Me.TbxFG_HR_WT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFG_HR_WT.Properties.Mask.EditMask = "d"
        Me.TbxFG_HR_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFG_HR_WT.Size = New System.Drawing.Size(99, 22)
        Me.TbxFG_HR_WT.TabIndex = 9
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(662, 25)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl14.TabIndex = 13
        Me.LabelControl14.Text = "Baht"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    End Sub

End Class
