' Loads a month's rows for the user's branch from a stored procedure into a grid, exports that
' grid to an XLS file, and opens a report for a chosen row. Picking a non-group row while the grid
' has focus stores its REPORT_NO and REPORT_TYPE in form fields. The report button reads those
' fields and picks one of two report classes by type. Closing the form re-enables its main-menu
' entry.
Imports System.Data.SqlClient
Public Class ZENRATOR020_CHECK
    ''' <summary>
    ''' The connection is never opened here, so the adapter's Fill opens and closes it around each
    ''' load.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
    Dim REPORT_NO As String = ""
    Dim REPORT_TYPE As String = ""

    Private Sub BtnView_Click(sender As Object, e As EventArgs) Handles BtnView.Click
        ' Both boxes must be non-blank, but nothing checks that they are numbers; the procedure
        ' receives the trimmed text as typed.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandType = CommandType.StoredProcedure
                ' CommandTimeout is in seconds, so 60000 lets the query run for about 16.7 hours
                ' before it fails.
                da.SelectCommand.CommandTimeout = 60000
                da.SelectCommand.CommandText = "ZENRATOR020_CHECK_MC"
                da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@BRANCH", GetIndividualBranchCode)
                ' Rows and the stored selection are reset before filling, so the report button
                ' cannot open a row from the previous load.
                DataTable1.Clear()
                REPORT_NO = ""
                REPORT_TYPE = ""
                da.Fill(DataTable1)
                ' Expanding every group shows all loaded rows at once, and BestFit then sizes the
                ' columns to the new data.
                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub ZENRATOR020_CHECK_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuZENRATOR020_CHECK.Enabled = True
    End Sub
    Private Sub ZENRATOR020_CHECK_Load(sender As Object, e As EventArgs) Handles Me.Load
        CLEARCONTROL()
    End Sub

    Private Sub CLEARCONTROL()
        ' Blank period boxes keep the view button inactive until the user fills in both.
        Me.TbxYEAR.Text = ""
        Me.TbxMONTH.Text = ""
        Me.DataSet1.Clear()
    End Sub

    Private Sub BtnExport_Click(sender As Object, e As EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub

    Private Sub GridView1_Click(sender As Object, e As EventArgs) Handles GridView1.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso Not GridView1.IsGroupRow(GridView1.FocusedRowHandle) Then
            ' Only focus changes made while the grid has focus update the selection; a reload
            ' clears REPORT_NO until the user picks a row again.
            If GridControl1.IsFocused = True Then
                If Me.DataTable1.Rows.Count > 0 Then
                    REPORT_NO = GridView1.GetFocusedRowCellValue("REPORT_NO").ToString
                    REPORT_TYPE = GridView1.GetFocusedRowCellValue("REPORT_TYPE").ToString
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same logic as the click handler, so keyboard navigation also updates the stored
    ''' report. The IsFocused check ignores focus changes that happen while another control has
    ''' focus.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso Not GridView1.IsGroupRow(GridView1.FocusedRowHandle) Then
            If GridControl1.IsFocused = True Then
                If Me.DataTable1.Rows.Count > 0 Then
                    REPORT_NO = GridView1.GetFocusedRowCellValue("REPORT_NO").ToString
                    REPORT_TYPE = GridView1.GetFocusedRowCellValue("REPORT_TYPE").ToString
                End If
            End If
        End If
    End Sub
    Private Sub btnViewReport2_Click(sender As Object, e As EventArgs) Handles btnViewReport2.Click
        ' Only types "N" and "O" open a report; any other type does nothing.
        If REPORT_NO <> "" Then
            If REPORT_TYPE = "N" Then
                Try
                    Me.ReportViewerMini2.ClearReport()
                    ' Type "N" uses CSR56rpt_1 and type "O" uses CSP42_FORM_1. REPORT_NO is the
                    ' only parameter for both, and the view then switches to the second tab.
                    Me.ReportViewerMini2.InitReport(New CSR56rpt_1())
                    Me.ReportViewerMini2.AddParameterWithValue("REPORT_NO", REPORT_NO)
                    Me.ReportViewerMini2.ViewReport()
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            ElseIf REPORT_TYPE = "O" Then
                Try
                    Me.ReportViewerMini2.ClearReport()
                    Me.ReportViewerMini2.InitReport(New CSP42_FORM_1())
                    Me.ReportViewerMini2.AddParameterWithValue("REPORT_NO", REPORT_NO)
                    Me.ReportViewerMini2.ViewReport()
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub
End Class
