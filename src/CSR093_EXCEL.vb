''' <summary>
''' Loads rows from the CSR093_EXCEL stored procedure into DataTable1 using the year, month, consign
''' and type boxes, shows them in GridView1 with all groups expanded, and can export the grid to an
''' XLS file. Loading the form blanks the year and month boxes and clears DataSet1, and closing it
''' enables MainMenu's mnuCSR093_EXCEL again.
''' </summary>
Public Class CSR093_EXCEL
    Private sqlconn As New SqlClient.SqlConnection(Configuration.GetAccountSqlConnString)

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' The query runs only when month, year and consign are all non-blank; otherwise the click
        ' does nothing.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" And TbxCONSIGN.Text.Trim <> "" Then
            Try
                Dim SqlDa As New SqlClient.SqlDataAdapter
                SqlDa.SelectCommand = sqlconn.CreateCommand
                ' CommandTimeout is in seconds, so 60000 allows roughly 16.7 hours.
                SqlDa.SelectCommand.CommandTimeout = 60000
                SqlDa.SelectCommand.CommandType = CommandType.StoredProcedure
                SqlDa.SelectCommand.CommandText = "CSR093_EXCEL"
                SqlDa.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                SqlDa.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
                SqlDa.SelectCommand.Parameters.AddWithValue("@CONSIGN", TbxCONSIGN.Text.Trim)
                ' A blank type box sends "0"; for example "3" is passed unchanged.
                SqlDa.SelectCommand.Parameters.AddWithValue("@TYPE", IIf(TbxType.Text.Trim = "", "0", TbxType.Text.Trim))

                ' Clearing first stops Fill from adding the new rows onto the previous result.
                DataTable1.Clear()
                SqlDa.Fill(DataTable1)

                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub CSR093_EXCEL_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu.mnuCSR093_EXCEL.Enabled = True
    End Sub

    Private Sub CSR093_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CLEARCONTROL()
    End Sub

    Private Sub CLEARCONTROL()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""

        ' The consign and type boxes keep their values.
        DataSet1.Clear()
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub

End Class
