' Takes a from-date and to-date typed by the user and shows two reports, one in each of two
' viewers, both given the same converted dates as @BDATE and @EDATE. Loading the form clears the
' date boxes and both viewers. The view button rebuilds each viewer in its own Try block. Closing
' the form re-enables this form's entry on MainMenu.
Imports System.Data.SqlClient
Public Class ZENRATOR038
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
 
    Private Sub ZENRATOR038_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' This runs on every close, however the form is shut.
        MainMenu.mnuZENRATOR038.Enabled = True
    End Sub
    Private Sub ZENRATOR038_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens with empty dates and blank viewers, so no report shows until the button
        ' is pressed.
        TbxFromDate.Text = ""
        TbxToDate.Text = ""
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini2.ClearReport()
        ReportViewerMini2.Refresh()
    End Sub
    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        'ถ้าPage1เปิดไม่ได้ จะยังคงสามารถเปิดpage2ได้
        Try
            ReportViewerMini1.ClearReport()
            ReportViewerMini1.Refresh()
            ReportViewerMini1.InitReport(New ZENRATOR038_Report)
            Try
                Me.Cursor = Cursors.WaitCursor
                ' Both dates come from the trimmed box text through ThDate2DBDate. An error from
                ' converting them or from building the report is shown by the Catch, and Finally
                ' puts back the normal cursor.
                ReportViewerMini1.AddParameterWithValue("@BDATE", ThDate2DBDate(TbxFromDate.Text.Trim))
                ReportViewerMini1.AddParameterWithValue("@EDATE", ThDate2DBDate(TbxToDate.Text.Trim))
                ReportViewerMini1.ViewReport()
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' The second report gets the same two dates.
            ReportViewerMini2.ClearReport()
            ReportViewerMini2.Refresh()
            ReportViewerMini2.InitReport(New ZENRATOR038A_Report)
            Try
                Me.Cursor = Cursors.WaitCursor
                ReportViewerMini2.AddParameterWithValue("@BDATE", ThDate2DBDate(TbxFromDate.Text.Trim))
                ReportViewerMini2.AddParameterWithValue("@EDATE", ThDate2DBDate(TbxToDate.Text.Trim))
                ReportViewerMini2.ViewReport()
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The tab control switches to the second tab and then back, so the first tab is the one
        ' shown once both reports have run.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
        XtraTabControl1.SelectedTabPage = XtraTabPage1
    End Sub

End Class
