' Runs a database stored procedure for a chosen month and year, then shows the matching Crystal
' report in an embedded viewer. Loading the form sets the connection string. The view button
' checks both fields, resets the viewer, runs the procedure in a transaction, and passes the same
' trimmed values to the report, printed A4.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient

Public Class ZENRATOR036_SUM_SQL
    ''' <summary>
    ''' One connection shared by every click, opened and closed within each click.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection
    Private Sub ZENRATOR036_SUM_SQL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR036SUM.Enabled = True
    End Sub

    Private Sub ZENRATOR036_SUM_SQL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = GetAccountSqlConnString()
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ' Only empty text is rejected, so a value of spaces passes and reaches the procedure as an
        ' empty string after Trim.
        If TbxMONTH.Text = "" Then
            MsgBox("กรุณากรอก เดือน")
            Exit Sub
        End If

        If TbxYEAR.Text = "" Then
            MsgBox("กรุณากรอก ปี")
            Exit Sub
        End If

        ReportViewerMini1.InitReport(New ZENRATOR036_SUM_1)
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()

        Try
            ' If the procedure fails, its error is shown and no report follows.
            sqlconn.Open()
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand

            sqlCmd.Connection = sqlconn
            sqlCmd.Transaction = sqlTran
            sqlCmd.CommandType = CommandType.StoredProcedure
            ' Timeout is in seconds: 6000 allows 100 minutes.
            sqlCmd.CommandTimeout = 6000

            sqlCmd.CommandText = "[ZENRATOR036_SUM_EXEC]"
            sqlCmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)

            sqlCmd.ExecuteNonQuery()
            ' Commit happens only after the procedure succeeds; otherwise closing the connection
            ' discards the uncommitted transaction.
            sqlTran.Commit()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        Try
            Cursor = Cursors.WaitCursor

            ReportViewerMini1.AddParameterWithValue("MONTH", TbxMONTH.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("YEAR", TbxYEAR.Text.Trim)

            ReportViewerMini1.ForcePaperSize("A4")
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
