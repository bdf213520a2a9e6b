' Runs a monthly report. View passes the entered year, month and optional consign value to a
' stored procedure, fills DataTable1 with the result and shows it in a grouped grid. Export saves
' the grid to an Excel file.
Imports System.Data.SqlClient
Public Class ZENRATOR020A

    ''' <summary>
    ''' This one connection serves every query; Fill opens it when closed and closes it again.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
    Private Sub CLEARCONTROL()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""
        DataSet1.Clear()
    End Sub

 
    Private Sub ZENRATOR020A_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR020A_EXCEL.Enabled = True
    End Sub

    Private Sub ZENRATOR020A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CLEARCONTROL()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Year and month must both be non-blank, otherwise the click does nothing; consign may be
        ' empty.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then
            Try

                Dim myCommand As New SqlDataAdapter


                myCommand.SelectCommand = sqlconn.CreateCommand
                ' The timeout is in seconds, so 60000 allows a very long-running procedure.
                myCommand.SelectCommand.CommandTimeout = 60000
                myCommand.SelectCommand.CommandType = CommandType.StoredProcedure
                myCommand.SelectCommand.CommandText = "ZENRATOR020A_EXCEL"

                myCommand.SelectCommand.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text.Trim)
                myCommand.SelectCommand.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text.Trim)
                myCommand.SelectCommand.Parameters.AddWithValue("@P_CONSIGN", TbxConsign.Text.Trim)
                ' Fill appends, so clearing first stops earlier results from mixing in.
                DataTable1.Clear()
                myCommand.Fill(DataTable1)
                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Cancelling the dialog skips both the export and the message.
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub


End Class
