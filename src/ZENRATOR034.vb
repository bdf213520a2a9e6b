''' <summary>
''' Runs a stored procedure that computes raw profit for all branches, then shows and exports the
''' results. Load fills the year and month boxes from today's date. Process sends both values to the
''' exec procedure; View sends only the year to the select procedure and rebuilds the grid from the
''' returned table. Export writes whatever the grid currently holds to a spreadsheet file. Both
''' database buttons share one connection field.
''' </summary>
Public Class ZENRATOR034
    Dim sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString)
    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off in the designer and on at run time.
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub ZENRATOR034_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form enables its main-menu entry again.
        MainMenu.mnuZENRATOR034.Enabled = True
    End Sub

    Private Sub ZENRATOR034_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxYEAR.Text = Date.Now.Year.ToString
        TbxMONTH.Text = Date.Now.Month.ToString
    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        Try
            With Me
                .Cursor = Cursors.WaitCursor

                sqlconn.Open()
                Dim sqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlComm.CommandType = CommandType.StoredProcedure
                ' The timeout is in seconds, so a long run may take up to one hour.
                sqlComm.CommandTimeout = 3600
                sqlComm.CommandText = "[CS_RAW_PROFIT_ALL_BRANCH_EXEC]"
                ' Year and month go to the procedure as the trimmed text, unchecked.
                sqlComm.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                sqlComm.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)

                sqlComm.ExecuteNonQuery()
                MsgBox("ประมวลผลเรียบร้อยแล้ว")
            End With
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            ' The connection is closed even after a failure, so a later click can open it again.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Dim da As New SqlClient.SqlDataAdapter
            ' Fill opens and closes the shared connection itself when it is closed.
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[CS_RAW_PROFIT_ALL_BRANCH_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)

            DataTable1 = New DataTable
            da.Fill(DataTable1)

            GridControl1.DataSource = DataTable1

            ' The columns are regenerated, so a changed result shape still shows.
            GridView1.PopulateColumns()
            GridView1.BestFitColumns()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' If View has not been run, the export has no data rows.
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub
End Class
