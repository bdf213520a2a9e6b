' Runs a stored procedure on one or more branch databases, then shows a report. On view, the
' button handler empties a temp table through the form's account connection. GetMCDataAllBranch
' then picks connection strings from the branch code chosen in the lookup. It runs the procedure
' on each database with the year, month range and login user, collecting failures per database
' instead of stopping. The viewer is then reset and shown with the year and branch code, and Load
' fills the lookup and defaults it to the code that expands into several databases.
Imports System.Data.SqlClient
Public Class CSR47_ALL
    ''' <summary>
    ''' Form-wide connection that each user opens and closes inside its own Try, so it is closed
    ''' again before the next Open.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)

    Private Sub INITCONTROL()
        'BRANCH
        Dim branchtable As New DataTable
        branchtable.Columns.Add("BRANCH_CODE")
        branchtable.Columns.Add("BRANCH_NAME")
        LueBRANCH.Properties.DataSource = branchtable
        LueBRANCH.Properties.DisplayMember = "BRANCH_NAME"
        LueBRANCH.Properties.ValueMember = "BRANCH_CODE"

        branchtable.Rows.Add(New String() {"A", "ALL BRANCH"})
        branchtable.Rows.Add(New String() {"2", "WELLGROW - BRANCH1"})
        branchtable.Rows.Add(New String() {"3", "WELLGROW - BLANKING1"})
        branchtable.Rows.Add(New String() {"5", "WELLGROW - BLANKING2"})
        branchtable.Rows.Add(New String() {"8", "WELLGROW - AME"})
        branchtable.Rows.Add(New String() {"4", "NAVANAKORN - BRANCH2"})
        branchtable.Rows.Add(New String() {"7", "NAVANAKORN - @WELLGROW"})
        branchtable.Rows.Add(New String() {"0", "SRIRACHA - SRIRACHA"})

        ' Selects the "A" row by value, so the form starts on the multi-database case.
        LueBRANCH.EditValue = "A"
    End Sub

    Private Sub GetMCDataAllBranch()
        Try
            sqlconn.Open()
            Dim sqlconnList As New ArrayList

            ' Reads the code column of the selected row; its value decides which connection
            ' strings go into the list below.
            Dim branch As String = LueBRANCH.GetColumnValue("BRANCH_CODE")
            ' "A" queues four databases and every other listed code queues one. A code matching
            ' none leaves the list empty, so the loop does nothing and the success message is
            ' shown.
            If branch = "A" Then
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-w.example;persist security info=False;initial catalog=ALVINOR_WELLGROW"))
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-n.example;persist security info=False;initial catalog=ALVINOR_BRIVAVIO"))
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-a.example;persist security info=False;initial catalog=ALVINOR_AME"))
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-s.example;persist security info=False;initial catalog=ALVINOR_SRI"))

            ElseIf branch = "2" Then
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-w.example;persist security info=False;initial catalog=ALVINOR_WELLGROW"))

            ElseIf branch = "3" Then
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-b.example;persist security info=False;initial catalog=ALVINOR_BLANKING"))

            ElseIf branch = "5" Then
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-i.example;persist security info=False;initial catalog=ALVINOR_BOI"))

            ElseIf branch = "8" Then
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-a.example;persist security info=False;initial catalog=ALVINOR_AME"))

            ElseIf branch = "4" Then
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-n.example;persist security info=False;initial catalog=ALVINOR_BRIVAVIO"))

            ElseIf branch = "7" Then
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-n.example;persist security info=False;initial catalog=ALVINOR_NS"))


            ElseIf branch = "0" Then
                sqlconnList.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=dbsrv-s.example;persist security info=False;initial catalog=ALVINOR_SRI"))
            End If

            'process data
            Dim ErrorList As New ArrayList
            ' Each database is tried on its own: a failure is recorded and the loop moves on, so
            ' one unreachable server doesn't block the rest.
            For Each sqlcon As SqlConnection In sqlconnList
                Try
                    sqlcon.Open()
                    Dim sqlComm As SqlCommand = sqlcon.CreateCommand
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.CommandText = "CSR47_ALL"
                    sqlComm.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                    sqlComm.Parameters.AddWithValue("@BMONTH", tbxBMONTH.Text.Trim)
                    sqlComm.Parameters.AddWithValue("@EMONTH", tbxEMONTH.Text.Trim)
                    sqlComm.Parameters.AddWithValue("@USER_ID", LoginUser)
                    sqlComm.ExecuteNonQuery()
                Catch ex As Exception
                    ' Stores the database name and the message as a two-item array, read back
                    ' below as s(0) and s(1).
                    ErrorList.Add(New String() {sqlcon.Database, ex.Message})
                Finally
                    ' Closes each connection whether or not the procedure succeeded.
                    sqlcon.Close()
                End Try
            Next
            If ErrorList.Count > 0 Then
                Dim errText As String = "การข้อมูลดึงข้อมูลเสร็จสิ้น โดยมีข้อผิลพลาดทำให้ไม่ได้รับข้อมูลจากบางสาขาดังนี้ "
                For Each s() As String In ErrorList
                    ' Each failure gets its own line; two failed databases give the header plus
                    ' two "name - message" lines.
                    errText &= Chr(13) & Chr(10) & s(0) & " - " & s(1)
                Next
                MsgBox(errText)
            Else
                MsgBox("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว")
            End If

        Catch ex As Exception
            ' Catches failures outside the per-database loop, such as opening the form connection.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnViewReport_Click(sender As System.Object, e As System.EventArgs) Handles BtnViewReport.Click
        'get mc data
        'prepare report
        Try
            sqlconn.Open()
            Dim sqlcom As SqlCommand = sqlconn.CreateCommand
            ' Runs before gathering, so the table is emptied first; the four-part name is resolved
            ' through the account connection.
            sqlcom.CommandText = "delete from [dbsrv-w.example].[ALVINOR_WELLGROW].[dbo].CSR47_ALL_TEMP"
            sqlcom.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failed delete ends the handler, so no gathering runs and no report is shown.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' Runs to completion first, so the report is built only after every queued database has
        ' been tried, even if some failed.
        GetMCDataAllBranch()
        Dim branch As String = LueBRANCH.GetColumnValue("BRANCH_CODE")

        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ' The viewer is cleared and given a new report object on each click.
        ReportViewerMini1.InitReport(New CSR47_ALL_report)
        ReportViewerMini1.AddParameterWithValue("YEAR", TbxYEAR.Text.Trim)
        ' Passes the raw code, so the multi-database case reaches the report as "A"; the month
        ' range is not passed to the report.
        ReportViewerMini1.AddParameterWithValue("BRANCH", branch)
        ReportViewerMini1.ViewReport()
    End Sub

    Private Sub CSR47_ALL_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry on MainMenu once this form closes.
        MainMenu.mnuCSR47_ALL.Enabled = True
    End Sub

    Private Sub CSR47_ALL_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The year starts empty, so viewing without entering one sends an empty string to each
        ' procedure and the report.
        TbxYEAR.Text = ""
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        INITCONTROL()
    End Sub
End Class
