' Queries a monthly report by year, month and consign value and shows it in a grid that can be
' exported to an Excel file. The View button runs the stored procedure into DataTable1, which the
' grid displays, and Export writes the grid to a chosen file. Closing the form re-enables its main
' menu entry.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient

Public Class ZENRATOR020B
    ''' <summary>
    ''' One connection serves every query; the adapter's Fill opens it and closes it again when it
    ''' starts closed.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)

    ''' <summary>
    ''' Consign is left as it is.
    ''' </summary>
    Private Sub CLEARCONTROL()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""
        DataSet1.Clear()
    End Sub

    Private Sub ZENRATOR020B_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR020B.Enabled = True
    End Sub

    Private Sub ZENRATOR020B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CLEARCONTROL()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Nothing runs unless year and month are both non-blank; a blank consign is sent as an
        ' empty string.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then
            Try
                Dim adp As New SqlDataAdapter
                adp.SelectCommand = sqlconn.CreateCommand
                adp.SelectCommand.CommandTimeout = 60000
                adp.SelectCommand.CommandType = CommandType.StoredProcedure
                adp.SelectCommand.CommandText = "ZENRATOR020B_EXCEL"
                adp.SelectCommand.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text.Trim)
                adp.SelectCommand.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text.Trim)
                adp.SelectCommand.Parameters.AddWithValue("@P_CONSIGN", TbxConsign.Text.Trim)
                ' Fill adds rows to what the table already holds, so it is cleared first to avoid
                ' mixing in results from an earlier query.
                DataTable1.Clear()
                adp.Fill(DataTable1)
                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()

            Catch ex As Exception
                ' If Fill fails, the table stays empty and the error text is shown.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        ' Export writes only what the grid currently shows.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.GridControl1.ExportToXls(Me.SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub
End Class
