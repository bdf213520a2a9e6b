' Loads a monthly report from the stored procedure ZENRATOR021_EXCEL_SELECT into a DevExpress grid
' and exports the grid to an Excel file. The year and month text boxes are required filters, and
' TbxConsign is an optional one. Loading the form clears the year and month boxes and DataSet1.
' Each View click refills DataTable1 through the one shared connection, and Export writes out
' whatever the grid currently displays.
Imports System.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views

Public Class ZENRATOR021_EXCEL
    ''' <summary>
    ''' One connection per form instance, reused by every View click; SqlDataAdapter.Fill opens it
    ''' when it is closed and closes it again afterwards.
    ''' </summary>
    Dim sqlconn As New System.Data.SqlClient.SqlConnection(CStr(Configuration.GetAccountSqlConnString()))
    Private Sub CLEARCONTROL()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""

        DataSet1.Clear()
    End Sub
    Private Sub ZENRATOR021_EXCEL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR021_EXCEL.Enabled = True
    End Sub
    Private Sub ZENRATOR021_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CLEARCONTROL()
    End Sub
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Both year and month must be non-blank, otherwise the click does nothing; a blank consign
        ' is still sent as an empty string.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then
            Try
                Dim adapter As New System.Data.SqlClient.SqlDataAdapter
                adapter.SelectCommand = sqlconn.CreateCommand
                ' The timeout is in seconds, so a long query is allowed to run for a very long
                ' time.
                adapter.SelectCommand.CommandTimeout = 60000
                adapter.SelectCommand.CommandType = CommandType.StoredProcedure
                adapter.SelectCommand.CommandText = "ZENRATOR021_EXCEL_SELECT"
                adapter.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                adapter.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
                adapter.SelectCommand.Parameters.AddWithValue("@P_CONSIGN", TbxConsign.Text.Trim)

                ' Fill adds rows to what the table already holds, so the table is cleared first to
                ' keep rows from an earlier query out of the grid.
                DataTable1.Clear()
                adapter.Fill(DataTable1)
                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()

            Catch ex As Exception
                ' Any failure, including an invalid year or month rejected by the server, is shown
                ' as a message and not rethrown.
                MsgBox(ex.Message)

            End Try
        End If

    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Exports the grid view with its grouping, not the raw table, in XLS format.
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub
End Class
