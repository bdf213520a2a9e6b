' Gathers a monthly summary from several branch databases into one grid and lets the user save it
' as a spreadsheet. The view button runs the same stored procedure against each branch connection
' in turn and appends every result into DataTable1, then reports which branches failed. Branch
' failures are collected rather than thrown, so one unreachable branch does not stop the others.
' Closing the form re-enables its main-menu entry.
Imports System.Data.SqlClient
Public Class ZENRATOR020A_SUM
    Dim sqlconn As SqlConnection = New SqlConnection(JALTETRA.Configuration.GetAccountSqlConnString)
    ''' <summary>
    ''' Resets the filter boxes and empties DataSet1 so the form opens with no rows shown.
    ''' </summary>
    Private Sub CLEARCONTROL()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""
        TbxConsign.Text = ""

        DataSet1.Clear()
    End Sub

    Private Sub ZENRATOR020A_SUM_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu item so the form can be opened again after it closes.
        MainMenu.mnuZENRATOR020A_SUM.Enabled = True
    End Sub

    Private Sub ZENRATOR020A_SUM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CLEARCONTROL()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Month and year are required, but the consign filter may be blank and is then passed as
        ' an empty string.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then
            Try
                sqlconn.Open()

                Dim sqlconnlist As New ArrayList
                ' Each entry targets one branch catalog with the shared CF credentials, and the
                ' list order sets the order in which branch rows are appended.
                sqlconnlist.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=branchdb1.example;persist security info=False;initial catalog=ALVINOR_WELLGROW"))
                sqlconnlist.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=branchdb2.example;persist security info=False;initial catalog=ALVINOR_BLANKING"))
                sqlconnlist.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=branchdb3.example;persist security info=False;initial catalog=ALVINOR_BRIVAVIO"))
                sqlconnlist.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=branchdb4.example;persist security info=False;initial catalog=ALVINOR_BOI"))
                sqlconnlist.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=branchdb5.example;persist security info=False;initial catalog=ALVINOR_AME"))
                sqlconnlist.Add(New SqlConnection("packet size=4096;user id=" + Configuration.CFUser + ";password=" + Configuration.CFPasswd + ";data source=branchdb6.example;persist security info=False;initial catalog=ALVINOR_SRI"))

                ' The table is cleared once before the loop so rows from every branch accumulate
                ' in the same table instead of replacing each other.
                DataTable1.Clear()
                Dim lstalertmsg As New ArrayList
                For Each sqlconnsr As SqlConnection In sqlconnlist
                    Try
                        sqlconnsr.Open()
                        Dim sqldadapter As New SqlDataAdapter
                        sqldadapter.SelectCommand = sqlconnsr.CreateCommand
                        ' CommandTimeout is in seconds, so 60000 lets a slow branch run for more
                        ' than sixteen hours.
                        sqldadapter.SelectCommand.CommandTimeout = 60000
                        sqldadapter.SelectCommand.CommandType = CommandType.StoredProcedure
                        sqldadapter.SelectCommand.CommandText = "ZENRATOR020A_SUMMARY_SELECT"
                        sqldadapter.SelectCommand.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text.Trim)
                        sqldadapter.SelectCommand.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text.Trim)
                        sqldadapter.SelectCommand.Parameters.AddWithValue("@P_CONSIGN", TbxConsign.Text.Trim)
                        ' Fill appends to DataTable1, so if six branches each return 10 rows, the
                        ' grid ends with 60.
                        sqldadapter.Fill(DataTable1)

                        GridView1.ExpandAllGroups()
                        GridView1.BestFitColumns()

                    Catch ex As Exception
                        ' Records the catalog name and error text as a pair, for example
                        ' ALVINOR_BOI with its message, for the summary shown after the loop.
                        lstalertmsg.Add(New String() {sqlconnsr.Database, ex.Message})
                    Finally
                        ' Closing in Finally releases each branch connection whether or not its
                        ' query succeeded.
                        sqlconnsr.Close()
                    End Try
                Next

                ' Any failures produce one message with a line per failed catalog, and otherwise a
                ' single message confirms that every branch was read.
                If lstalertmsg.Count > 0 Then
                    Dim strmsg As String = "การข้อมูลดึงข้อมูลเสร็จสิ้น โดยมีข้อผิลพลาดทำให้ไม่ได้รับข้อมูลจากบางสาขาดังนี้ "
                    For Each alertmsg As String() In lstalertmsg
                        strmsg += vbCrLf & alertmsg(0) & " - " & alertmsg(1)
                    Next
                    MsgBox(strmsg)
                Else
                    MsgBox("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว")
                End If

            Catch ex As Exception
                ' Only errors outside the per-branch loop reach here, such as sqlconn failing to
                ' open, which stops the view before any branch is queried.
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        End If
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Exports what GridControl1 displays to the chosen path, and cancelling the dialog
            ' skips the export.
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub
End Class
