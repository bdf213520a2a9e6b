Imports Xunit

''' <summary>Menu reports: ReportViewerForm takes the report's parameters and shows them with its logon.</summary>
Public Class ReportTests

    ''' <summary>
    ''' Clicking the menu item opens a new ReportViewerForm as an MDI child. The last one of that
    ''' type is taken because the main window is shared across tests, so viewers from earlier tests
    ''' may still be open.
    ''' </summary>
    Private Shared Function OpenFromMenu(ByVal Item As DevExpress.XtraBars.BarButtonItem, ByVal Menu As JALTETRA.MainMenu) As JALTETRA.ReportViewerForm
        Item.PerformClick()
        Return Menu.MdiChildren.OfType(Of JALTETRA.ReportViewerForm)().Last()
    End Function

    Private Shared Function Shown(ByVal F As JALTETRA.ReportViewerForm) As String
        ' The viewer's rendered output is read from the first TextBox inside the Crystal viewer
        ' control. It stays empty until a report has been produced.
        Return F.ReportViewer1.CrystalReportViewer1.Controls.OfType(Of TextBox)().First().Text
    End Function

    <Fact>
    Public Sub MenuReport_TakesItsParametersAndShowsThemOnTheAccountCatalog()
        Dim M As JALTETRA.MainMenu = OpenMainWindow()
        Dim F = OpenFromMenu(M.mnuDCN03, M)
        Dim Prm = CType(F.ReportViewer1.GridParameter.DataSource, DataTable)
        ' The parameter grid is bound to a DataTable with one row per report parameter, in this
        ' order. The tests below set values by row index, so this order matters to them.
        Assert.Equal({"BDate", "EDate"}, Prm.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("PARAM_NAME"))).ToArray())

        ' Only BDate is filled in. Viewing must then name the first empty parameter and render
        ' nothing.
        Prm.Rows(0)("PARAM_VALUE") = "2026-12-01"
        AnswerMessages(Sub() F.ReportViewer1.BtnViewReport.PerformClick())
        Assert.Contains("Please enter EDate", Messages(0))
        Assert.Equal("", Shown(F))

        ' With both rows filled, viewing gives no message box. The output carries the login
        ' catalog name and echoes the EDate value.
        Prm.Rows(1)("PARAM_VALUE") = "2026-12-31"
        AnswerMessages(Sub() F.ReportViewer1.BtnViewReport.PerformClick())
        Assert.Empty(Messages)
        Assert.Contains("ALVINOR_SRI", Shown(F))
        Assert.Matches("EDate\s*=\s*2026-12-31", Shown(F))
        F.Close()
        ' Closing the MDI child disposes it, so it does not linger for OpenFromMenu in later
        ' tests.
        Assert.True(F.IsDisposed)
    End Sub

    <Fact>
    Public Sub MenuReportWhoseClassWasMissing_ReachesTheViewer()
        Dim M As JALTETRA.MainMenu = OpenMainWindow()
        Dim F = OpenFromMenu(M.mnuCSR061, M)
        ' The report's name may show up in the ReportSource type name, the rendered text or the
        ' window caption. The three are joined so a match in any of them passes.
        Assert.Contains("CSR061", F.ReportViewer1.CrystalReportViewer1.ReportSource.GetType().Name & Shown(F) & F.Text)
        ' The report class opened from the menu must derive from ReportClass.
        Assert.IsAssignableFrom(Of CrystalDecisions.CrystalReports.Engine.ReportClass)(New JALTETRA.CSR061())
    End Sub

    <Fact>
    Public Sub MenuReport_PrintWithNoPrinter_ShowsTheErrorAndTheViewerGoesOn()
        Dim M As JALTETRA.MainMenu = OpenMainWindow()
        Dim F = OpenFromMenu(M.mnuDCN03, M)
        Dim Prm = CType(F.ReportViewer1.GridParameter.DataSource, DataTable)
        Prm.Rows(0)("PARAM_VALUE") = "2026-12-01"
        Prm.Rows(1)("PARAM_VALUE") = "2026-12-31"
        AnswerMessages(Sub() F.ReportViewer1.BtnViewReport.PerformClick())
        ' OK in the print dialog, as the user would.
        Using T As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler T.Tick, Sub()
                                   ' BtnPrint opens the print dialog modally, so this timer
                                   ' handler runs inside the dialog's message loop. It clicks OK
                                   ' on every modal form titled "Print".
                                   For Each Ok In Application.OpenForms.Cast(Of Form)().Where(Function(d) d.Modal AndAlso d.Text = "Print").SelectMany(Function(d) d.Controls.OfType(Of Button)()).Where(Function(b) b.Text = "OK").ToList()
                                       Ok.PerformClick()
                                   Next
                               End Sub
            T.Start()
            AnswerMessages(Sub() F.ReportViewer1.BtnPrint.PerformClick())
        End Using
        ' Messages holds every box text from the print attempt, and the printer error may be any
        ' one of them, so all are joined. The viewer must stay visible with its output intact.
        Assert.Contains("No printers are installed", String.Join(" ", Messages))
        Assert.True(F.Visible)
        Assert.Contains("ALVINOR_SRI", Shown(F))
        F.Close()
    End Sub
End Class
