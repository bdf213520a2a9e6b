' Loads a monthly report from the account database for the typed year and month into a grouped
' grid, and can save that grid as an XLS file. Closing the form re-enables its main-menu entry.
Imports System.Data.SqlClient

Public Class ZENRATOR020
    ''' <summary>
    ''' The form keeps one connection and never opens it itself; Fill opens a closed connection and
    ''' closes it again afterwards.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' If either field is blank, the click does nothing and shows no message.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then
            Try
                Dim cmdx As New SqlDataAdapter
                cmdx.SelectCommand = sqlconn.CreateCommand
                ' The timeout is in seconds, so 60000 allows the procedure about 16.7 hours.
                cmdx.SelectCommand.CommandTimeout = 60000
                cmdx.SelectCommand.CommandType = CommandType.StoredProcedure
                cmdx.SelectCommand.CommandText = "ZENRATOR020_EXCEL"
                ' Both values are passed as trimmed text, not converted to numbers.
                cmdx.SelectCommand.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text.Trim)
                cmdx.SelectCommand.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text.Trim)

                ' Emptying the table first keeps rows from an earlier query from mixing with the
                ' new result.
                DataTable1.Clear()
                cmdx.Fill(DataTable1)
                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub ZENRATOR020_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR020_EXCEL.Enabled = True
    End Sub

    Private Sub ZENRATOR020_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call CLEARCONTROL()
    End Sub

    Private Sub CLEARCONTROL()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""
        DataSet1.Clear()
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub
End Class
