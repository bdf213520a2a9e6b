' Prepares report data for a chosen month, year and consign by running a stored procedure on the
' account database, then shows the result as an A4 report in the embedded viewer. The load handler
' sets the connection string that the button handler later opens, so it must run first.
Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class ZENRATOR036_SQL
    Dim sqlconn As New SqlConnection
    Private Sub ZENRATOR036_SQL_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR036.Enabled = True
    End Sub


    Private Sub ZENRATOR036_SQL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is opened and closed on each button click.
        sqlconn.ConnectionString = Configuration.GetAccountSqlConnString()
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ' Only empty text is rejected, so whitespace-only input passes and is trimmed to empty
        ' later.
        If TbxMONTH.Text = "" Then
            MsgBox("กรุณากรอก เดือน")
            Exit Sub
        ElseIf TbxYEAR.Text = "" Then
            MsgBox("กรุณากรอก ปี")
            Exit Sub
        ElseIf TbxConsign.Text = "" Then
            MsgBox("กรุณากรอก Consign")
            Exit Sub
        End If

        ReportViewerMini1.InitReport(New ZENRATOR036_1)
        ' The viewer is cleared before the database call, so a failed call leaves no old report
        ' showing.
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()

        Try
            sqlconn.Open()
            Dim SqlTran As SqlTransaction = sqlconn.BeginTransaction()
            Dim sqlcom As SqlCommand
            sqlcom = sqlconn.CreateCommand()
            sqlcom.Connection = sqlconn
            sqlcom.Transaction = SqlTran
            sqlcom.CommandType = CommandType.StoredProcedure
            ' Timeout is in seconds: 6000 seconds is 100 minutes.
            sqlcom.CommandTimeout = 6000
            sqlcom.CommandText = ("[ZENRATOR036_EXEC]")
            sqlcom.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            sqlcom.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            sqlcom.Parameters.AddWithValue("@CONSIGN", TbxConsign.Text.Trim)
            sqlcom.ExecuteNonQuery()
            SqlTran.Commit()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Finally still runs after Exit Sub, so the connection is closed and the uncommitted
            ' transaction is rolled back.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try


        ' This block runs only when the procedure above succeeded, so a failed preparation
        ' shows its error message and no report.
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Consign goes only to the procedure, not to the report.
            ReportViewerMini1.AddParameterWithValue("MONTH", TbxMONTH.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("YEAR", TbxYEAR.Text.Trim)
            ReportViewerMini1.ForcePaperSize("A4")
            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
