<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewer
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelParameter = New System.Windows.Forms.Panel
        Me.GridParameter = New System.Windows.Forms.DataGridView
        Me.ColPARAM_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPARAM_VALUE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelButton = New System.Windows.Forms.Panel
        Me.BtnViewReport = New System.Windows.Forms.Button
        Me.BtnPrint = New System.Windows.Forms.Button
        Me.BtnClear = New System.Windows.Forms.Button
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.PanelParameter.SuspendLayout()
        CType(Me.GridParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButton.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelParameter
        '
        Me.PanelParameter.Controls.Add(Me.GridParameter)
        Me.PanelParameter.Controls.Add(Me.PanelButton)
        Me.PanelParameter.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelParameter.Location = New System.Drawing.Point(0, 0)
        Me.PanelParameter.Name = "PanelParameter"
        Me.PanelParameter.Padding = New System.Windows.Forms.Padding(4)
        Me.PanelParameter.Size = New System.Drawing.Size(937, 130)
        Me.PanelParameter.TabIndex = 0
        '
        'GridParameter
        '
        Me.GridParameter.AllowUserToAddRows = False
        Me.GridParameter.AllowUserToDeleteRows = False
        Me.GridParameter.AllowUserToResizeRows = False
        Me.GridParameter.AutoGenerateColumns = False
        Me.GridParameter.BackgroundColor = System.Drawing.SystemColors.Window
        Me.GridParameter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridParameter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColPARAM_NAME, Me.ColPARAM_VALUE})
        Me.GridParameter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridParameter.Location = New System.Drawing.Point(4, 4)
        Me.GridParameter.MultiSelect = False
        Me.GridParameter.Name = "GridParameter"
        Me.GridParameter.RowHeadersVisible = False
        Me.GridParameter.Size = New System.Drawing.Size(809, 122)
        Me.GridParameter.TabIndex = 0
        '
        'ColPARAM_NAME
        '
        Me.ColPARAM_NAME.DataPropertyName = "PARAM_NAME"
        Me.ColPARAM_NAME.HeaderText = "Parameter"
        Me.ColPARAM_NAME.Name = "ColPARAM_NAME"
        Me.ColPARAM_NAME.ReadOnly = True
        Me.ColPARAM_NAME.Width = 200
        '
        'ColPARAM_VALUE
        '
        Me.ColPARAM_VALUE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColPARAM_VALUE.DataPropertyName = "PARAM_VALUE"
        Me.ColPARAM_VALUE.HeaderText = "Value"
        Me.ColPARAM_VALUE.Name = "ColPARAM_VALUE"
        '
        'PanelButton
        '
        Me.PanelButton.Controls.Add(Me.BtnClear)
        Me.PanelButton.Controls.Add(Me.BtnPrint)
        Me.PanelButton.Controls.Add(Me.BtnViewReport)
        Me.PanelButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelButton.Location = New System.Drawing.Point(813, 4)
        Me.PanelButton.Name = "PanelButton"
        Me.PanelButton.Size = New System.Drawing.Size(120, 122)
        Me.PanelButton.TabIndex = 1
        '
        'BtnViewReport
        '
        Me.BtnViewReport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReport.Location = New System.Drawing.Point(8, 4)
        Me.BtnViewReport.Name = "BtnViewReport"
        Me.BtnViewReport.Size = New System.Drawing.Size(104, 30)
        Me.BtnViewReport.TabIndex = 0
        Me.BtnViewReport.Text = "View"
        Me.BtnViewReport.UseVisualStyleBackColor = True
        '
        'BtnPrint
        '
        Me.BtnPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Location = New System.Drawing.Point(8, 44)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(104, 30)
        Me.BtnPrint.TabIndex = 1
        Me.BtnPrint.Text = "Print"
        Me.BtnPrint.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Location = New System.Drawing.Point(8, 84)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(104, 30)
        Me.BtnClear.TabIndex = 2
        Me.BtnClear.Text = "Clear"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 130)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.ShowRefreshButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(937, 470)
        Me.CrystalReportViewer1.TabIndex = 1
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'ReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.PanelParameter)
        Me.Name = "ReportViewer"
        Me.Size = New System.Drawing.Size(937, 600)
        Me.PanelParameter.ResumeLayout(False)
        CType(Me.GridParameter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelButton.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelParameter As System.Windows.Forms.Panel
    Friend WithEvents GridParameter As System.Windows.Forms.DataGridView
    Friend WithEvents ColPARAM_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColPARAM_VALUE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelButton As System.Windows.Forms.Panel
    Friend WithEvents BtnViewReport As System.Windows.Forms.Button
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer

End Class
