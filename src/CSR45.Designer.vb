<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSR45
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl3.Size = New System.Drawing.Size(605, 50)
        Me.PanelControl3.TabIndex = 4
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
        Me.LblHeaderName.Size = New System.Drawing.Size(363, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "CSR45 SALE REPORT BY SPEC"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.TbxYEAR)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(581, 223)
        Me.PanelControl2.TabIndex = 17
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnProcess
        '
        Me.BtnProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProcess.Appearance.Options.UseFont = True
        Me.BtnProcess.Image = Global.JALTETRA.My.Resources.Resources.gear
        Me.BtnProcess.Location = New System.Drawing.Point(479, 285)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(114, 39)
        Me.BtnProcess.TabIndex = 18
        Me.BtnProcess.Text = "PROCESS"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(138, 88)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl11.TabIndex = 56
        Me.LabelControl11.Text = "ปี ค.ศ. :"
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(253, 84)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYEAR.Size = New System.Drawing.Size(90, 22)
        Me.TbxYEAR.TabIndex = 55
        Me.TbxYEAR.TabStop = False
        '
        'CSR45
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 336)
        Me.Controls.Add(Me.BtnProcess)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.Name = "CSR45"
        Me.Text = "CSR45"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblHeaderName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxYEAR As DevExpress.XtraEditors.TextEdit
End Class
