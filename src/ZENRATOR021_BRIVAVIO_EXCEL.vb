' Runs a stored procedure for a chosen year and month, with an optional consignee filter, and
' shows the rows in a grid that can be saved as an Excel file. Viewing fills the data table behind
' the grid, and exporting writes whatever the grid currently shows.
Imports System.Data.SqlClient

Public Class ZENRATOR021_BRIVAVIO_EXCEL

    ''' <summary>
    ''' One connection is shared by every View click; the adapter opens it for Fill and closes it
    ''' afterwards.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)

    Private Sub CLEARCONTROL()
        Me.TbxYEAR.Text = ""
        Me.TbxMONTH.Text = ""
        Me.DataSet1.Clear()
    End Sub

    Private Sub ZENRATOR021_BRIVAVIO_EXCEL_FormClosed(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR021_BRIVAVIO_EXCEL.Enabled = True
    End Sub

    Private Sub ZENRATOR021_BRIVAVIO_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call CLEARCONTROL()

    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' No query runs unless both year and month are filled, but a blank consignee is still sent
        ' as an empty string.
        If Me.TbxMONTH.Text.Trim <> "" And Me.TbxYEAR.Text.Trim <> "" Then
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandTimeout = 60000
                da.SelectCommand.CommandType = CommandType.StoredProcedure
                da.SelectCommand.CommandText = "ZENRATOR021_BRIVAVIO_EXCEL_SELECT"
                da.SelectCommand.Parameters.AddWithValue("@YEAR", Me.TbxYEAR.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@MONTH", Me.TbxMONTH.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@P_CONSIGN", Me.TbxConsign.Text.Trim)

                ' Clearing first makes each view replace the earlier rows instead of appending to
                ' them.
                Me.DataTable1.Clear()
                da.Fill(Me.DataTable1)
                Me.GridView1.ExpandAllGroups()
                Me.GridView1.BestFitColumns()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The export takes the grid as currently displayed, including its grouping.
            Me.GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If

    End Sub
End Class
