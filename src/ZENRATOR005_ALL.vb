' Clicking the view button first empties the shared temp table through the account connection. It
' then runs each branch database's stored procedure with the same date range and login user,
' recording each branch's failure instead of stopping. Last, it opens the report with those dates
' converted the same way. Only a failed delete stops this sequence; the report is shown even when
' some or all branches failed.
Imports System.Data.SqlClient
''' <summary>
''' Clears a temp table, runs the ZENRATOR005_ALL procedure in each branch database for the entered
''' period, then shows the report.
''' </summary>
Public Class ZENRATOR005_ALL

    ''' <summary>
    ''' This one connection is used by both the click handler and GetMCDataAllBranch, and each
    ''' closes it in Finally so the next Open does not fail.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString())


    Private Sub GetMCDataAllBranch()

        Try
            sqlconn.Open()

            ' Seven branch connections are listed, and one data source appears twice with
            ' different catalogs, so each catalog gets its own connection and procedure call.
            Dim list As New ArrayList
            list.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=CSMW;persist security info=False;initial catalog=ALVINOR_WELLGROW"))
            list.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=CSMB;persist security info=False;initial catalog=ALVINOR_BLANKING"))
            list.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=CSMN;persist security info=False;initial catalog=ALVINOR_BRIVAVIO"))
            list.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=CSMI;persist security info=False;initial catalog=ALVINOR_BOI"))
            list.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=CSMA;persist security info=False;initial catalog=ALVINOR_AME"))
            list.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=CSMN;persist security info=False;initial catalog=ALVINOR_NS"))
            list.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=CSMS;persist security info=False;initial catalog=ALVINOR_SRI"))

            Dim errlist As New ArrayList


            For Each sqlconnb As SqlConnection In list
                ' This inner Try keeps one bad branch from stopping the rest: an open, date
                ' conversion or procedure error is stored and the loop goes on to the next
                ' connection.
                Try
                    sqlconnb.Open()
                    Dim SqlCMD As SqlCommand = sqlconnb.CreateCommand
                    SqlCMD.CommandType = CommandType.StoredProcedure
                    SqlCMD.CommandText = "ZENRATOR005_ALL"
                    ' The dates are converted again on every pass, so if a date box cannot be
                    ' converted, every branch records the same error.
                    SqlCMD.Parameters.AddWithValue("@dateFrom", DateFunction.ThDate2DBDate(TbxFromDate.Text.Trim))
                    SqlCMD.Parameters.AddWithValue("@dateTo", DateFunction.ThDate2DBDate(TbxToDate.Text.Trim))
                    SqlCMD.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
                    SqlCMD.ExecuteNonQuery()

                Catch ex As Exception
                    ' Database gives the catalog from the connection string even if Open failed,
                    ' so each error row can still name its branch.
                    errlist.Add(New String() {sqlconnb.Database, ex.Message})
                Finally
                    sqlconnb.Close()
                End Try
            Next


            ' With failures, the message lists one line per failed branch as database name, a
            ' dash, then the error text; with none, a single success message is shown.
            If errlist.Count > 0 Then
                Dim msg As String = "การข้อมูลดึงข้อมูลเสร็จสิ้น โดยมีข้อผิลพลาดทำให้ไม่ได้รับข้อมูลจากบางสาขาดังนี้ "
                For Each str() As String In errlist
                    msg += vbNewLine + str(0) + " - " + str(1)
                Next
                MsgBox(msg)
            Else
                MsgBox("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว")
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

        End Try
    End Sub


    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click

        Try
            sqlconn.Open()
            Dim tmpcmd As SqlCommand = sqlconn.CreateCommand
            ' The delete uses a four-part name, so it relies on the account server being able to
            ' reach that linked server.
            tmpcmd.CommandText = "delete from CSMW.[ALVINOR_WELLGROW].[dbo].ZENRATOR005_ALL_TEMP"
            tmpcmd.ExecuteNonQuery()
        Catch ex As Exception

            MsgBox(ex.Message)
            ' Returning here skips both the branch fetch and the report.
            Return
        Finally
            sqlconn.Close()
        End Try
        ' Called only when the delete succeeded.
        GetMCDataAllBranch()

        ' Call Report
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini1.InitReport(New ZENRATOR005_ALL_report)

        ' These use the same conversion as the procedure parameters, so the report and the fetched
        ' rows cover the same date range.
        ReportViewerMini1.AddParameterWithValue("BDATE", DateFunction.ThDate2DBDate(TbxFromDate.Text.Trim))
        ReportViewerMini1.AddParameterWithValue("EDATE", DateFunction.ThDate2DBDate(TbxToDate.Text.Trim))
        ReportViewerMini1.ViewReport()

    End Sub

    Private Sub ZENRATOR005_ALL_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR005_ALL.Enabled = True
    End Sub

    Private Sub ZENRATOR005_ALL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxFromDate.Text = ""
        TbxToDate.Text = ""
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
    End Sub
End Class
