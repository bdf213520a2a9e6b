' Lets the user pull a monthly report from six branch databases into one grid and save it as an
' Excel file. The view button runs the same stored procedure on each branch in turn, passing year,
' month and consignee. All results are appended to DataTable1, which the grid shows. A branch that
' fails is noted and skipped, so one bad branch does not stop the rest. The export button then
' writes the grid's contents to a file the user picks.
Imports System.Data.SqlClient
Public Class ZENRATOR020A_ALL_EXCEL
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString())
    ''' <summary>
    ''' Empties the three filter boxes and clears every table in DataSet1, so the form starts with
    ''' no rows and no filters.
    ''' </summary>
    Private Sub CLEARCONTROL()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""
        TbxConsign.Text = ""
        Me.DataSet1.Clear()
    End Sub

    Private Sub ZENRATOR020A_ALL_EXCEL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR020A_ALL_EXCEL.Enabled = True
    End Sub

    Private Sub ZENRATOR020A_ALL_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CLEARCONTROL()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then
            Try

                sqlconn.Open()

                Dim sqlconn_list As New ArrayList
                ' Each branch has its own server and catalog, and all of them use the same
                ' CFUser/CFPasswd credentials.
                sqlconn_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch-db1.example;persist security info=False;initial catalog=ALVINOR_WELLGROW"))
                sqlconn_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch-db2.example;persist security info=False;initial catalog=ALVINOR_BLANKING"))
                sqlconn_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch-db3.example;persist security info=False;initial catalog=ALVINOR_BRIVAVIO"))
                sqlconn_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch-db4.example;persist security info=False;initial catalog=ALVINOR_BOI"))
                sqlconn_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch-db5.example;persist security info=False;initial catalog=ALVINOR_AME"))
                sqlconn_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch-db6.example;persist security info=False;initial catalog=ALVINOR_SRI"))

                ' The table is cleared once, before the loop, so rows from every branch collect
                ' together instead of each branch replacing the last.
                DataTable1.Clear()
                Dim errList As New ArrayList

                For Each branchConn As SqlConnection In sqlconn_list
                    Try
                        branchConn.Open()
                        Dim sqladp As New SqlDataAdapter
                        sqladp.SelectCommand = branchConn.CreateCommand
                        ' ADO.NET measures CommandTimeout in seconds.
                        sqladp.SelectCommand.CommandTimeout = 60000
                        sqladp.SelectCommand.CommandType = CommandType.StoredProcedure
                        sqladp.SelectCommand.CommandText = "ZENRATOR020A_EXCEL"

                        sqladp.SelectCommand.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text.Trim)
                        sqladp.SelectCommand.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text.Trim)
                        sqladp.SelectCommand.Parameters.AddWithValue("@P_CONSIGN", TbxConsign.Text.Trim)

                        sqladp.Fill(DataTable1)
                        ' The grid is regrouped and its columns refitted after each branch, so the
                        ' layout matches the rows loaded so far.
                        GridView1.ExpandAllGroups()
                        GridView1.BestFitColumns()
                    Catch err As Exception
                        ' A failed connection or query is recorded by database name and message, and
                        ' the loop moves on to the next branch.
                        errList.Add(New String() {branchConn.Database, err.Message})
                    Finally
                        ' The branch connection is closed whether the query worked or failed,
                        ' before the next branch is opened.
                        branchConn.Close()
                    End Try

                Next
                ' If any branch failed, one message lists each failed database name and its error,
                ' one per line. If none failed, a single all-branches-done message is shown
                ' instead.
                If errList.Count > 0 Then
                    Dim errText As String = "การข้อมูลดึงข้อมูลเสร็จสิ้น โดยมีข้อผิลพลาดทำให้ไม่ได้รับข้อมูลจากบางสาขาดังนี้ " : Dim row_err As String()
                    For Each row_err In errList : errText &= vbCrLf & row_err(0) & " - " & row_err(1) : Next
                    MsgBox(errText)
                Else
                    MsgBox("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว")
                End If

            Catch ex As Exception
                ' Reached mainly when opening sqlconn fails; in that case no branch is queried at
                ' all.
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes the grid as currently shown to the chosen file. Cancelling the dialog exports
    ''' nothing.
    ''' </summary>
    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If Me.SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub

End Class
