' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports): no renderer.
' It shows plainly what it was given (the report's name, the server and catalog its tables log on
' to, each parameter with its value) in a read-only page, and prints that same page.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly _toolbar As New ToolStrip
        Private ReadOnly _btnPrint As New ToolStripButton("Print")
        Private ReadOnly _btnRefresh As New ToolStripButton("Refresh")
        Private ReadOnly _page As New TextBox
        Private _reportSource As Object
        Private _parameterFieldInfo As New ParameterFields

        Public Sub New()
            _page.Multiline = True
            _page.ReadOnly = True
            _page.ScrollBars = ScrollBars.Both
            _page.WordWrap = False
            _page.BackColor = Color.White
            _page.Font = New Font(FontFamily.GenericMonospace, 10.0F)
            _page.Dock = DockStyle.Fill
            _toolbar.Dock = DockStyle.Top
            _toolbar.GripStyle = ToolStripGripStyle.Hidden
            _toolbar.Items.Add(_btnPrint)
            _toolbar.Items.Add(_btnRefresh)
            AddHandler _btnPrint.Click, Sub(s, e) PrintReport()
            AddHandler _btnRefresh.Click, Sub(s, e) RefreshReport()
            Controls.Add(_page)
            Controls.Add(_toolbar)
        End Sub

        ''' <summary>The report shown: a ReportDocument, or an ICachedReport that makes one.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                RefreshReport()
            End Set
        End Property

        ''' <summary>Parameter values for the report; they are applied to it when it is shown.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property ParameterFieldInfo As ParameterFields
            Get
                Return _parameterFieldInfo
            End Get
            Set(ByVal value As ParameterFields)
                _parameterFieldInfo = If(value, New ParameterFields)
            End Set
        End Property

        Public Property DisplayToolbar As Boolean
            Get
                Return _toolbar.Visible
            End Get
            Set(ByVal value As Boolean)
                _toolbar.Visible = value
            End Set
        End Property

        Public Property ShowRefreshButton As Boolean
            Get
                Return _btnRefresh.Visible
            End Get
            Set(ByVal value As Boolean)
                _btnRefresh.Visible = value
            End Set
        End Property

        ' Designer settings of the real viewer; there is no group tree nor selection formula here.
        Public Property DisplayGroupTree As Boolean
        Public Property ActiveViewIndex As Integer = -1
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        ''' <summary>The ReportDocument behind ReportSource, or Nothing.</summary>
        Private Function CurrentReport() As ReportDocument
            If TypeOf _reportSource Is ReportDocument Then Return DirectCast(_reportSource, ReportDocument)
            If TypeOf _reportSource Is CrystalDecisions.ReportSource.ICachedReport Then
                _reportSource = DirectCast(_reportSource, CrystalDecisions.ReportSource.ICachedReport).CreateReport()
                Return DirectCast(_reportSource, ReportDocument)
            End If
            Return Nothing
        End Function

        ''' <summary>Gives the report the parameter values and shows its page again.</summary>
        Public Sub RefreshReport()
            Dim rpt As ReportDocument = CurrentReport()
            If rpt Is Nothing Then
                _page.Text = ""
                Return
            End If
            For Each pf As ParameterField In _parameterFieldInfo
                If pf.CurrentValues.Count > 0 Then rpt.DataDefinition.ParameterFields(pf.ParameterFieldName).CurrentValues = pf.CurrentValues
            Next
            _page.Text = String.Join(Environment.NewLine, rpt.PageLines(_parameterFieldInfo).ToArray())
        End Sub

        ''' <summary>Asks for a printer and prints the page shown; a printer failure is shown in a message box.</summary>
        Public Sub PrintReport()
            Dim rpt As ReportDocument = CurrentReport()
            If rpt Is Nothing Then Return
            Using doc As PrintDocument = ReportPage.MakeDocument(rpt.Name, rpt.PageLines(_parameterFieldInfo))
                If rpt.PrintOptions.PrinterName <> "" Then doc.PrinterSettings.PrinterName = rpt.PrintOptions.PrinterName
                Using dlg As New PrintDialog
                    dlg.Document = doc
                    dlg.UseEXDialog = True
                    If dlg.ShowDialog(Me) = DialogResult.OK Then ReportPage.Print(doc)
                End Using
            End Using
        End Sub

    End Class

End Namespace
