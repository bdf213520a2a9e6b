' Loads one month's check rows for the current branch from a stored procedure into a grouped grid,
' lets the user pick a detail row, and opens a report for that row on a second tab. The picked row
' is held in REPORT_NO and REPORT_TYPE, which are set by grid clicks or focus changes and emptied
' on every reload. The report button reads those fields, so a row has to be picked after each load
' before a report can show. The grid can also be exported to an Excel file.
Imports System.Data.SqlClient
Public Class ZENRATOR020A_CHECK
    ''' <summary>
    ''' One connection serves the form; the adapter opens and closes it around each Fill.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(Configuration.GetAccountSqlConnString)

    ''' <summary>
    ''' An empty value means no row is picked, and the report button then does nothing.
    ''' </summary>
    Dim REPORT_NO As String = ""
    Dim REPORT_TYPE As String = ""

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Both year and month must be non-blank, or the click does nothing.
        If TbxMONTH.Text.Trim <> "" And TbxYEAR.Text.Trim <> "" Then

            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand

                da.SelectCommand.CommandType = CommandType.StoredProcedure
                ' The timeout is in seconds, so a slow procedure runs for a long time before it
                ' fails.
                da.SelectCommand.CommandTimeout = 60000
                da.SelectCommand.CommandText = "ZENRATOR020_CHECK_FG"
                da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@BRANCH", GlobalFunction.GetIndividualBranchCode)

                ' Old rows and the previous pick are dropped first, so a report can't open for a
                ' row from an earlier query.
                DataTable1.Clear()
                REPORT_NO = ""
                REPORT_TYPE = ""
                da.Fill(DataTable1)

                ' Groups are expanded so the detail rows can be seen and clicked.
                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()

            Catch ex As Exception
                ' Any failure is shown in a message box and the handler ends.
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub ZENRATOR020A_CHECK_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enabling the menu entry lets the form be opened again.
        MainMenu.mnuZENRATOR020A_CHECK.Enabled = True
    End Sub

    Private Sub ZENRATOR020A_CHECK_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CLEARCONTROL()
    End Sub

    Private Sub CLEARCONTROL()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""

        ' This clears every table in the dataset, DataTable1 included.
        DataSet1.Clear()

    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Invalid handles and group rows are skipped because they carry no REPORT_NO cell.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso Not GridView1.IsGroupRow(GridView1.FocusedRowHandle) Then
            If GridControl1.IsFocused = True Then
                If DataTable1.Rows.Count > 0 Then
                    ' A DBNull cell becomes an empty string, which the report button treats as no
                    ' selection.
                    REPORT_NO = GridView1.GetFocusedRowCellValue("REPORT_NO").ToString
                    REPORT_TYPE = GridView1.GetFocusedRowCellValue("REPORT_TYPE").ToString
                End If
            End If
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso Not GridView1.IsGroupRow(GridView1.FocusedRowHandle) Then

            ' Only focus changes made while the grid has focus update the selection; a reload
            ' clears REPORT_NO until a row is picked again.
            If GridControl1.IsFocused = True Then
                If DataTable1.Rows.Count > 0 Then
                    REPORT_NO = GridView1.GetFocusedRowCellValue("REPORT_NO").ToString
                    REPORT_TYPE = GridView1.GetFocusedRowCellValue("REPORT_TYPE").ToString
                End If
            End If
        End If
    End Sub

    Private Sub btnViewReport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewReport2.Click
        If REPORT_NO <> "" Then

            ' Type "N" and type "O" each pick a different report class; any other type shows
            ' nothing.
            If REPORT_TYPE = "N" Then
                Try
                    ReportViewerMini2.ClearReport()
                    ' Each click gives the viewer a new report instance with REPORT_NO as its only
                    ' parameter.
                    ReportViewerMini2.InitReport(New CSR56rpt_1)

                    ReportViewerMini2.AddParameterWithValue("REPORT_NO", REPORT_NO)
                    ReportViewerMini2.ViewReport()
                    ' Switching tabs brings the rendered report into view.
                    XtraTabControl1.SelectedTabPage = XtraTabPage2
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            ElseIf REPORT_TYPE = "O" Then
                Try
                    ReportViewerMini2.ClearReport()
                    ReportViewerMini2.InitReport(New CSP42_FORM_1)

                    ReportViewerMini2.AddParameterWithValue("REPORT_NO", REPORT_NO)
                    ReportViewerMini2.ViewReport()
                    XtraTabControl1.SelectedTabPage = XtraTabPage2
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If

    End Sub
End Class
