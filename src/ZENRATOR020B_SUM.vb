' Gathers one monthly summary from six branch databases into a single grid. The view handler runs
' the same stored procedure against each branch connection in turn and adds every result to
' DataTable1. A failure in one branch is collected, not raised, and a message box then lists all
' failures or reports success. The export handler saves the grid to a file, and closing the form
' turns its main-menu entry back on.
Imports System.Data.SqlClient

Public Class ZENRATOR020B_SUM
    ''' <summary>
    ''' Opened and closed around a view run; inside the branch loop the name sqlconn refers to the
    ''' loop variable instead.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(CStr(GetAccountSqlConnString()))

    ''' <summary>
    ''' Empties the inputs and dataset1 so the form starts with no rows.
    ''' </summary>
    Private Sub CLEARCONTROL()
        TbxYEAR.Text = "" : TbxMONTH.Text = ""
        TbxConsign.Text = ""
        dataset1.Clear()
    End Sub
    Private Sub ZENRATOR020B_SUM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu.mnuZENRATOR020B_SUM.Enabled = True
    End Sub
    Private Sub ZENRATOR020B_SUM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CLEARCONTROL()
    End Sub
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Year and month are both required, and a blank one leaves the handler silently doing
        ' nothing; consign may be blank and is sent as an empty string.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then


            Try
                sqlconn.Open()

                Dim connstr_list As New ArrayList

                connstr_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch1.example;persist security info=False;initial catalog=ALVINOR_WELLGROW"))
                connstr_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch2.example;persist security info=False;initial catalog=ALVINOR_BLANKING"))
                connstr_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch3.example;persist security info=False;initial catalog=ALVINOR_BRIVAVIO"))
                connstr_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch4.example;persist security info=False;initial catalog=ALVINOR_BOI"))
                connstr_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch5.example;persist security info=False;initial catalog=ALVINOR_AME"))
                connstr_list.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branch6.example;persist security info=False;initial catalog=ALVINOR_SRI"))

                ' Cleared once before the loop so rows from all branches accumulate; clearing
                ' inside the loop would keep only the last branch.
                DataTable1.Clear()

                Dim error_list As New ArrayList

                ' Each branch has its own Try, so a failed open or query records the database name
                ' and message and moves on; Finally closes every branch connection.
                For Each sqlconn As SqlConnection In connstr_list
                    Try
                        sqlconn.Open()

                        Dim sqladp As New SqlDataAdapter

                        sqladp.SelectCommand = sqlconn.CreateCommand
                        ' CommandTimeout counts seconds, so 60000 allows about 16.7 hours.
                        sqladp.SelectCommand.CommandTimeout = 60000
                        sqladp.SelectCommand.CommandType = CommandType.StoredProcedure
                        sqladp.SelectCommand.CommandText = "ZENRATOR020B_SUMMARY_SELECT"

                        sqladp.SelectCommand.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text.Trim)
                        sqladp.SelectCommand.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text.Trim)
                        sqladp.SelectCommand.Parameters.AddWithValue("@P_CONSIGN", TbxConsign.Text.Trim)
                        sqladp.Fill(DataTable1)
                        GridView1.ExpandAllGroups()
                        GridView1.BestFitColumns()
                    Catch ex As Exception
                        error_list.Add(New String() {sqlconn.Database, ex.Message})
                    Finally
                        sqlconn.Close()
                    End Try
                Next

                ' With two failed branches, the message is the heading followed by two lines of
                ' the form database - error.
                If error_list.Count > 0 Then
                    Dim str_err As String = "การข้อมูลดึงข้อมูลเสร็จสิ้น โดยมีข้อผิลพลาดทำให้ไม่ได้รับข้อมูลจากบางสาขาดังนี้ "
                    For Each s As String() In error_list
                        str_err &= vbNewLine & s(0) & " - " & s(1)
                    Next
                    MsgBox(str_err)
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
        ' Cancelling the dialog skips both the export and the message.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub
End Class
