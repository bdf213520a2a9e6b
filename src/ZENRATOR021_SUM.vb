''' <summary>
''' Loads a monthly summary from four branch databases into one grid and lets the user save it as a
''' spreadsheet. The view button runs the same stored procedure with year, month and consign filters
''' on each connection in turn. Every result set is appended to the shared DataTable1 that feeds the
''' grid. A database that fails is recorded and skipped, and a closing message lists the failures or
''' confirms success.
''' </summary>
Public Class ZENRATOR021_SUM
    Dim sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString)
    ''' <summary>
    ''' Empties the filters and the whole data set, so a newly loaded form shows no leftover rows.
    ''' </summary>
    Private Sub CLEARCONTROL()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""
        TbxConsign.Text = ""
        DataSet1.Clear()
    End Sub

    Private Sub ZENRATOR021_SUM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Closing the form re-enables its main menu entry.
        MainMenu.mnuZENRATOR021_SUM.Enabled = True

    End Sub

    Private Sub ZENRATOR021_SUM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CLEARCONTROL()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click

        ' Year and month are both required, and the click does nothing if either is blank; consign
        ' may be empty and is then passed as an empty string.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then


            Try
                sqlconn.Open()
                Dim conAry As New ArrayList
                conAry.Add(New SqlClient.SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=sqlsrv1.example;persist security info=False;initial catalog=ALVINOR_WELLGROW"))
                conAry.Add(New SqlClient.SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=sqlsrv2.example;persist security info=False;initial catalog=ALVINOR_BRIVAVIO"))
                conAry.Add(New SqlClient.SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=sqlsrv3.example;persist security info=False;initial catalog=ALVINOR_AME"))
                conAry.Add(New SqlClient.SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=sqlsrv4.example;persist security info=False;initial catalog=ALVINOR_SRI"))
                ' Cleared once before the loop, so rows from all databases build up instead of
                ' each one replacing the last.
                DataTable1.Clear()
                Dim tErrors As New ArrayList
                For Each tConnection As SqlClient.SqlConnection In conAry
                    ' This inner Try stops one database's failure from halting the rest, and keeps
                    ' its database name with the error message.
                    Try
                        tConnection.Open()
                        Dim DataAdapter As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter()
                        DataAdapter.SelectCommand = tConnection.CreateCommand
                        DataAdapter.SelectCommand.CommandTimeout = 60000
                        DataAdapter.SelectCommand.CommandType = CommandType.StoredProcedure
                        DataAdapter.SelectCommand.CommandText = "ZENRATOR021_SUMMARY_SELECT"
                        DataAdapter.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                        DataAdapter.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
                        DataAdapter.SelectCommand.Parameters.AddWithValue("@P_CONSIGN", TbxConsign.Text.Trim)
                        ' Fill appends to DataTable1; the grid is regrouped and refit after each
                        ' database, so the columns fit all rows fetched so far.
                        DataAdapter.Fill(DataTable1)
                        GridView1.ExpandAllGroups()
                        GridView1.BestFitColumns()

                    Catch ex As Exception
                        tErrors.Add(New String() {tConnection.Database, ex.Message})
                    Finally
                        ' The connection is closed whether or not its fill succeeded.
                        tConnection.Close()
                    End Try
                Next
                ' Failures are reported one line per database as "name - error".
                If tErrors.Count > 0 Then
                    Dim tMessage As String = "การข้อมูลดึงข้อมูลเสร็จสิ้น โดยมีข้อผิลพลาดทำให้ไม่ได้รับข้อมูลจากบางสาขาดังนี้ "
                    For Each tSt() As String In tErrors
                        tMessage = tMessage & vbNewLine & tSt(0) & " - " & tSt(1)
                    Next
                    MsgBox(tMessage)
                Else
                    MsgBox("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try


        End If

    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        ' The export runs only if the dialog is confirmed, and writes the grid's current rows as
        ' an XLS file.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub
End Class
