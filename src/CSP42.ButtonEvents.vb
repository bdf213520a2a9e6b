' Event handlers for the CSP42 invoice form. They gather line items into two editable tables:
' DataTable1, filled from rows selected in GridView2 and from a mother-coil database lookup, and
' DataTable4, filled from GridView3 selections, shown on the tab page picked by ChkDN_CN_FLAG.
' Every added line starts with zero amounts and the rate from TbxEX_RATE, and the CellValueChanged
' handlers derive AMOUNT once the user types EX_AMT. The add handlers enable BtnSave, and saving
' runs only after ValidateSave passes. The invoice number text box drives loading, deleting and
' the two reports.
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class CSP42
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds one credit-note line to DataTable1 for each row selected in GridView2. The literal "CN"
    ''' goes in LC_NO, and the FocusedRowChanged handler uses that marker to make the line's
    ''' descriptive columns editable.
    ''' </summary>
    Private Sub BtnAddCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddCN.Click
        'เพิ่มรายการ CREDIT NOTE
        If TbxWL_DATE.Text.Trim = "" Then
            MsgBox("กรุณากรอก WL Date ก่อน")
            Exit Sub
        End If

        Dim NewRow As DataRow

        ' The focused-row check only confirms that GridView2 has a current row. The loop then
        ' copies every selected row, so several rows picked at once each become their own line.
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            For Each r As Integer In GridView2.GetSelectedRows()
                NewRow = DataTable1.NewRow
                NewRow("LC_NO") = "CN"
                NewRow("CONTRACT_NO") = GridView2.GetRowCellValue(r, "CONTRACT_NO")
                NewRow("WL_DATE") = TbxWL_DATE.Text.Trim
                NewRow("RCV_DATE") = GridView2.GetRowCellValue(r, "RCV_DATE")
                NewRow("MAT_TYPE") = GridView2.GetRowCellValue(r, "MAT_TYPE")
                NewRow("MAT_ABV") = GridView2.GetRowCellValue(r, "MAT_ABV")
                NewRow("MAT_SPEC") = GridView2.GetRowCellValue(r, "MAT_SPEC")
                NewRow("SIZE") = GridView2.GetRowCellValue(r, "SIZE")
                NewRow("IN_QTY") = GridView2.GetRowCellValue(r, "IN_QTY")
                NewRow("IN_WT") = GridView2.GetRowCellValue(r, "IN_WT")
                ' The rate is stored as the trimmed text of TbxEX_RATE. The money columns are
                ' zeroed so the user can type EX_AMT, which GridView1_CellValueChanged turns into
                ' AMOUNT.
                NewRow("EX_RATE") = TbxEX_RATE.Text.Trim
                NewRow("INLAND_AMT") = 0.0
                NewRow("TAX_AMT") = 0.0
                NewRow("EX_AMT") = 0.0
                NewRow("AMOUNT") = 0.0

                DataTable1.Rows.Add(NewRow)
            Next

            BtnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Copies mother-coil detail lines into DataTable1 for the L/C, contract and WL date of the row
    ''' focused in GridView2. It refuses the add when DataTable1 already holds that same triple.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        'เพิ่มรายการใน ( Grid 1 )
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            For Each r As DataRow In DataTable1.Rows
                If r("LC_NO") = GridView2.GetFocusedRowCellValue("LC_NO") And _
                   r("CONTRACT_NO") = GridView2.GetFocusedRowCellValue("CONTRACT_NO") And _
                   r("WL_DATE") = GridView2.GetFocusedRowCellValue("WL_DATE") Then
                    MsgBox("L/C No. - Contract No. - WL Date มีการกรอกในตารางแล้ว")
                    Exit Sub
                End If
            Next
            ' Each row of DataTable2 matching the focused triple triggers a separate database
            ' query. If no row matches, nothing is added, although BtnSave is still enabled below.
            For Each r As DataRow In DataTable2.Rows
                If r("LC_NO") = GridView2.GetFocusedRowCellValue("LC_NO") And _
                    r("CONTRACT_NO") = GridView2.GetFocusedRowCellValue("CONTRACT_NO") And _
                    r("WL_DATE") = GridView2.GetFocusedRowCellValue("WL_DATE") Then

                    Try
                        Dim dtAdapter As New SqlDataAdapter
                        dtAdapter.SelectCommand = sqlconn.CreateCommand
                        ' MAT_TYPE is derived from the material abbreviation. CR gives '1', HR
                        ' gives '2', EG and GI both give '3', OT gives '4', and any other value
                        ' gives an empty string. Dates come back as dd/mm/yyyy text (style 103),
                        ' and all money columns come back as 0.
                        dtAdapter.SelectCommand.CommandText = " SELECT MC.MAT_NO, MC.LC_NO, MC.CONTRACT_NO  " & vbCrLf _
                                                            & " , CONVERT(VARCHAR(10),MC.WL_DATE,103) WL_DATE, CONVERT(VARCHAR(10),MC.IN_DATE,103) RCV_DATE  " & vbCrLf _
                                                            & " , CASE M.MAT_ABV   " & vbCrLf _
                                                            & " 	WHEN 'CR' THEN '1'  " & vbCrLf _
                                                            & " 	WHEN 'HR' THEN '2'  " & vbCrLf _
                                                            & " 	WHEN 'EG' THEN '3'  " & vbCrLf _
                                                            & " 	WHEN 'GI' THEN '3'  " & vbCrLf _
                                                            & " 	WHEN 'OT' THEN '4'  " & vbCrLf _
                                                            & " 	ELSE '' END MAT_TYPE  " & vbCrLf _
                                                            & " , M.MAT_ABV, M.MAT_SPEC, MC.[SIZE]  " & vbCrLf _
                                                            & " , MC.IN_QTY, MC.IN_WT, @EX_RATE EX_RATE, 0 INLAND_AMT, 0 TAX_AMT, 0 EX_AMT, 0 AMOUNT " & vbCrLf _
                                                            & " FROM CS_MOTHER_COIL MC, CS_MATERIAL M  " & vbCrLf _
                                                            & " WHERE MC.MAT_CODE = M.MAT_CODE  " & vbCrLf _
                                                            & "   AND MC.CANCEL_FLAG IS NULL  " & vbCrLf _
                                                            & "   AND M.CANCEL_FLAG IS NULL  " & vbCrLf _
                                                            & "   AND MC.IN_TYPE = 1  " & vbCrLf _
                                                            & "   AND MC.IN_FLAG IS NOT NULL " & vbCrLf _
                                                            & "   AND MC.LC_NO = @LC_NO  " & vbCrLf _
                                                            & "   AND MC.CONTRACT_NO = @CONTRACT_NO " & vbCrLf _
                                                            & "   AND M.MAT_SPEC = @MAT_SPEC " & vbCrLf _
                                                            & "   AND MC.[SIZE] = @SIZE " & vbCrLf _
                                                            & "   AND MC.IN_DATE = CONVERT(DATETIME, @RCV_DATE, 20) "
                        ' The filters come from the matching DataTable2 row, so MAT_SPEC, SIZE and
                        ' RCV_DATE narrow the lookup beyond the triple checked above.
                        dtAdapter.SelectCommand.Parameters.AddWithValue("@LC_NO", r("LC_NO"))
                        dtAdapter.SelectCommand.Parameters.AddWithValue("@CONTRACT_NO", r("CONTRACT_NO"))
                        dtAdapter.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", r("MAT_SPEC"))
                        dtAdapter.SelectCommand.Parameters.AddWithValue("@SIZE", r("SIZE"))
                        ' The query parses @RCV_DATE with CONVERT style 20, so the converted value
                        ' must be in yyyy-mm-dd form for the comparison with IN_DATE to match.
                        dtAdapter.SelectCommand.Parameters.AddWithValue("@RCV_DATE", DateFunction.ThDate2DBDate(r("RCV_DATE")))
                        dtAdapter.SelectCommand.Parameters.AddWithValue("@EX_RATE", TbxEX_RATE.Text.Trim())
                        ' Fill appends the result rows to DataTable1. The adapter opens and closes
                        ' sqlconn itself because the connection is not opened here.
                        dtAdapter.Fill(DataTable1)

                    Catch ex As Exception
                        ' A failed query only shows its message, and the loop goes on to the next
                        ' matching DataTable2 row.
                        MsgBox(ex.Message)
                    End Try

                End If
            Next

            BtnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ClearControl runs every time focus leaves the box, even when it is blank. Data is reloaded
    ''' only when an invoice number was entered.
    ''' </summary>
    Private Sub TbxINVOICE_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINVOICE_NO.Leave
        ClearControl()

        If TbxINVOICE_NO.Text.Trim <> "" Then
            LoadInvoiceData()
        End If
    End Sub

    ''' <summary>
    ''' The LC_NO value marks a line's origin. Lines added as "DN" or "CN" may have their material
    ''' fields edited, while other lines keep the values loaded from the database.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' Column options apply to the whole column, not one cell, so they must be reset on
            ' every focus change to match the newly focused line.
            If GridView1.GetFocusedRowCellValue("LC_NO").ToString = "DN" Or GridView1.GetFocusedRowCellValue("LC_NO").ToString = "CN" Then
                'ถ้าเป็น "DN" หรือ "CN" ให้สามารถกรอกรายละเอียดได้
                GridView1.Columns("RCV_DATE").OptionsColumn.AllowEdit = True
                GridView1.Columns("MAT_TYPE").OptionsColumn.AllowEdit = True
                GridView1.Columns("MAT_ABV").OptionsColumn.AllowEdit = True
                GridView1.Columns("MAT_SPEC").OptionsColumn.AllowEdit = True
                GridView1.Columns("SIZE").OptionsColumn.AllowEdit = True
                GridView1.Columns("IN_QTY").OptionsColumn.AllowEdit = True
                GridView1.Columns("IN_WT").OptionsColumn.AllowEdit = True

                GridView1.Columns("RCV_DATE").OptionsColumn.AllowFocus = True
                GridView1.Columns("MAT_TYPE").OptionsColumn.AllowFocus = True
                GridView1.Columns("MAT_ABV").OptionsColumn.AllowFocus = True
                GridView1.Columns("MAT_SPEC").OptionsColumn.AllowFocus = True
                GridView1.Columns("SIZE").OptionsColumn.AllowFocus = True
                GridView1.Columns("IN_QTY").OptionsColumn.AllowFocus = True
                GridView1.Columns("IN_WT").OptionsColumn.AllowFocus = True
            Else
                'ถ้าเป็นอย่างอื่นห้ามแก้ไข
                GridView1.Columns("RCV_DATE").OptionsColumn.AllowEdit = False
                GridView1.Columns("MAT_TYPE").OptionsColumn.AllowEdit = False
                GridView1.Columns("MAT_ABV").OptionsColumn.AllowEdit = False
                GridView1.Columns("MAT_SPEC").OptionsColumn.AllowEdit = False
                GridView1.Columns("SIZE").OptionsColumn.AllowEdit = False
                GridView1.Columns("IN_QTY").OptionsColumn.AllowEdit = False
                GridView1.Columns("IN_WT").OptionsColumn.AllowEdit = False

                ' Turning off AllowFocus as well as AllowEdit keeps keyboard navigation from
                ' landing on locked cells.
                GridView1.Columns("RCV_DATE").OptionsColumn.AllowFocus = False
                GridView1.Columns("MAT_TYPE").OptionsColumn.AllowFocus = False
                GridView1.Columns("MAT_ABV").OptionsColumn.AllowFocus = False
                GridView1.Columns("MAT_SPEC").OptionsColumn.AllowFocus = False
                GridView1.Columns("SIZE").OptionsColumn.AllowFocus = False
                GridView1.Columns("IN_QTY").OptionsColumn.AllowFocus = False
                GridView1.Columns("IN_WT").OptionsColumn.AllowFocus = False
            End If
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' ClearControl alone leaves the invoice number in place, so it is blanked here to start a
        ' fresh search.
        TbxINVOICE_NO.Text = "" 'ล้างเลขที่ Invoice
        TbxINVOICE_NO.Focus() 'เริ่มต้นการ Search ด้วย Invoice No.
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            SaveData()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the invoice shown in TbxINVOICE_NO through the CSP42_DELETE stored procedure, after
    ''' the user confirms.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        If TbxINVOICE_NO.Text.Trim = "" Then
            MsgBox("ยังไม่ได้ระบุ Invoice No. ที่ต้องการลบ")
            TbxINVOICE_NO.Focus()
            Exit Sub
        End If

        Dim answer As Integer

        ' Button2, which is No, is the default, so pressing Enter does not delete. DialogResult
        ' and MsgBoxResult give Yes the same value, which makes the comparison below work.
        answer = MessageBox.Show("ต้องการลบข้อมูล " & TbxINVOICE_NO.Text & " หรือไม่?", "ยืนยันการลบข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If answer = MsgBoxResult.Yes Then
            Try
                ' Unlike the adapter calls, the command needs an explicitly opened connection. The
                ' Finally block closes it whether the delete succeeds or fails.
                sqlconn.Open()

                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CSP42_DELETE]"
                sqlcmd.Parameters.AddWithValue("@P_INVOICE_NO", TbxINVOICE_NO.Text) 'Invoice No.
                ' The logged-in user is passed along with the invoice number to the procedure.
                sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser) 'User ID
                sqlcmd.ExecuteNonQuery()

                ' The form is cleared only after ExecuteNonQuery returns. A failure leaves the
                ' screen as it was and shows the error.
                ClearControl()
                TbxINVOICE_NO.Text = "" 'ล้างเลขที่ Invoice
                TbxINVOICE_NO.Focus() 'เริ่มต้นการ Search ด้วย Invoice No.

                MsgBox("ลบข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            Exit Sub
        End If
    End Sub

    Private Sub TbxRCV_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRCV_DATE.Leave
        If TbxRCV_DATE.Text.Trim() <> "" Then
            ' Expects d/m/yyyy form. The part after the second slash is the year.
            Dim DateParts() As String = TbxRCV_DATE.Text.Trim().Split("/"c)
            ' Only text with exactly two slashes is handled. Text like "a/b/c" passes "c" to
            ' GenLueAccPayable, and any other shape skips the call.
            If DateParts.Length = 3 Then
                GenLueAccPayable(DateParts(2))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each click builds a new CSP42_FORM report, so the viewer never shows a stale invoice. The
    ''' report gets the trimmed invoice number as its INVOICE_NO parameter.
    ''' </summary>
    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        Try
            ReportViewerMini1.ClearReport()
            ReportViewerMini1.Refresh()

            ReportViewerMini1.InitReport(New CSP42_FORM)
            ReportViewerMini1.AddParameterWithValue("INVOICE_NO", TbxINVOICE_NO.Text.Trim)

            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes AMOUNT in DataTable1 whenever the EX_AMT cell of GridView1 is edited. Edits to
    ''' other columns are ignored.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Dim EX_AMT As Decimal
        If e.Column Is GridView1.Columns("EX_AMT") Then
            Dim row As DataRow = Nothing
            ' The new-item row has no data-source index yet, so its DataRow is fetched through the
            ' view. Other rows are mapped to their DataTable1 position, which stays correct while
            ' the grid is sorted or filtered.
            If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                row = GridView1.GetDataRow(e.RowHandle)
            Else
                row = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' Val reads the leading number of each text value and gives 0 for blank text. For
            ' example, a rate of 35.25 and an EX_AMT of 100.333 give 3536.73825. Round to two
            ' places makes that 3536.74, and it is stored as text.
            EX_AMT = Val(row("EX_RATE").ToString) * Val(row("EX_AMT").ToString)
            row("AMOUNT") = Round(EX_AMT, 2).ToString

        End If
    End Sub

    ''' <summary>
    ''' Same pattern as BtnViewReport_Click, but it shows the CSR56rpt report in the second viewer
    ''' for the same invoice number.
    ''' </summary>
    Private Sub btnViewReport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewReport2.Click
        Try
            ReportViewerMini2.ClearReport()
            ReportViewerMini2.Refresh()

            ReportViewerMini2.InitReport(New CSR56rpt)
            ReportViewerMini2.AddParameterWithValue("INVOICE_NO", TbxINVOICE_NO.Text.Trim)

            ReportViewerMini2.ViewReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnSearch3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch3.Click
        SearchLC3()
    End Sub

    ''' <summary>
    ''' Adds one debit-note line to DataTable4 for each row selected in GridView3. It keeps the
    ''' source row's WL_DATE and INVOICE_NO.
    ''' </summary>
    Private Sub BtnAddDN3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddDN3.Click
        'เพิ่มรายการใน Debit Note
        Dim NewRow As DataRow

        Dim G As DevExpress.XtraGrid.Views.Grid.GridView
        ' G is whichever view of GridControl3 currently has focus, which may be a detail view
        ' rather than GridView3.
        G = GridControl3.FocusedView

        If GridView3.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            For Each r As Integer In GridView3.GetSelectedRows()
                NewRow = DataTable4.NewRow
                NewRow("LC_NO") = "DN"
                NewRow("CONTRACT_NO") = GridView3.GetRowCellValue(r, "CONTRACT_NO")
                NewRow("WL_DATE") = GridView3.GetRowCellValue(r, "WL_DATE")
                NewRow("RCV_DATE") = GridView3.GetRowCellValue(r, "RCV_DATE")
                NewRow("MAT_TYPE") = GridView3.GetRowCellValue(r, "MAT_TYPE")
                NewRow("MAT_ABV") = GridView3.GetRowCellValue(r, "MAT_ABV")
                NewRow("MAT_SPEC") = GridView3.GetRowCellValue(r, "MAT_SPEC")
                NewRow("SIZE") = GridView3.GetRowCellValue(r, "SIZE")
                NewRow("IN_QTY") = GridView3.GetRowCellValue(r, "IN_QTY")
                NewRow("IN_WT") = GridView3.GetRowCellValue(r, "IN_WT")
                NewRow("EX_RATE") = TbxEX_RATE.Text.Trim
                NewRow("INVOICE_NO") = GridView3.GetRowCellValue(r, "INVOICE_NO")

                'Add Mat_no
                NewRow("MAT_NO") = G.GetDataRow(G.FocusedRowHandle).Item("MAT_NO").ToString
                NewRow("INLAND_AMT") = 0.0
                NewRow("TAX_AMT") = 0.0
                NewRow("EX_AMT") = 0.0
                NewRow("AMOUNT") = 0.0

                DataTable4.Rows.Add(NewRow)
            Next
            BtnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors BtnAddDN3_Click. The only difference is that the new lines are marked "CN" in LC_NO.
    ''' </summary>
    Private Sub BtnAddCN3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddCN3.Click
        'เพิ่มรายการใน Credit Note
        Dim NewRow As DataRow

        Dim G As DevExpress.XtraGrid.Views.Grid.GridView
        G = GridControl3.FocusedView

        If GridView3.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            For Each r As Integer In GridView3.GetSelectedRows()
                NewRow = DataTable4.NewRow
                NewRow("LC_NO") = "CN"
                NewRow("CONTRACT_NO") = GridView3.GetRowCellValue(r, "CONTRACT_NO")
                NewRow("WL_DATE") = GridView3.GetRowCellValue(r, "WL_DATE")
                NewRow("RCV_DATE") = GridView3.GetRowCellValue(r, "RCV_DATE")
                NewRow("MAT_TYPE") = GridView3.GetRowCellValue(r, "MAT_TYPE")
                NewRow("MAT_ABV") = GridView3.GetRowCellValue(r, "MAT_ABV")
                NewRow("MAT_SPEC") = GridView3.GetRowCellValue(r, "MAT_SPEC")
                NewRow("SIZE") = GridView3.GetRowCellValue(r, "SIZE")
                NewRow("IN_QTY") = GridView3.GetRowCellValue(r, "IN_QTY")
                NewRow("IN_WT") = GridView3.GetRowCellValue(r, "IN_WT")
                NewRow("EX_RATE") = TbxEX_RATE.Text.Trim
                NewRow("INVOICE_NO") = GridView3.GetRowCellValue(r, "INVOICE_NO")

                'Add Mat_no
                NewRow("MAT_NO") = G.GetDataRow(G.FocusedRowHandle).Item("MAT_NO").ToString
                NewRow("INLAND_AMT") = 0.0
                NewRow("TAX_AMT") = 0.0
                NewRow("EX_AMT") = 0.0
                NewRow("AMOUNT") = 0.0

                DataTable4.Rows.Add(NewRow)
            Next
            BtnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Copies every DataTable3 row belonging to the invoice focused in GridView3 into DataTable4.
    ''' It refuses the copy when that invoice number is already present in DataTable4.
    ''' </summary>
    Private Sub BtnAdd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd3.Click
        'เพิ่มรายการ Invoice เข้าไปยัง Grid 4
        If GridView3.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            For Each r As DataRow In DataTable4.Rows
                If r("INVOICE_NO") = GridView3.GetFocusedRowCellValue("INVOICE_NO") Then
                    MsgBox("INVOICE No. มีการกรอกในตารางแล้ว")
                    Exit Sub
                End If
            Next

            For Each r As DataRow In DataTable3.Rows
                If r("INVOICE_NO") = GridView3.GetFocusedRowCellValue("INVOICE_NO") Then
                    ' The rate and zeroed amounts are written into the DataTable3 rows themselves
                    ' before copying. Grid 3 therefore also shows the reset values.
                    r("EX_RATE") = TbxEX_RATE.Text.Trim

                    r("INLAND_AMT") = 0.0
                    r("TAX_AMT") = 0.0
                    r("EX_AMT") = 0.0
                    r("AMOUNT") = 0.0

                    ' ImportRow adds a copy of the row, with its values and row state, to
                    ' DataTable4. The DataTable3 row stays in its own table.
                    DataTable4.ImportRow(r)
                End If
            Next

            BtnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Exactly one of the two entry tabs is visible at a time. Checking the box shows tab page 4
    ''' (the DataTable4 entry) and hides tab page 2, and unchecking reverses this.
    ''' </summary>
    Private Sub ChkDN_CN_FLAG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkDN_CN_FLAG.CheckedChanged
        If ChkDN_CN_FLAG.Checked = True Then
            XtraTabPage2.PageVisible = False
            XtraTabPage4.PageVisible = True
        Else
            XtraTabPage4.PageVisible = False
            XtraTabPage2.PageVisible = True
        End If
    End Sub

    ''' <summary>
    ''' Same calculation as GridView1_CellValueChanged, applied to DataTable4. Here the product of
    ''' EX_RATE and EX_AMT is stored as a Decimal without rounding to two places.
    ''' </summary>
    Private Sub GridView4_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView4.CellValueChanged
        Dim EX_AMT As Decimal
        If e.Column Is GridView4.Columns("EX_AMT") Then
            Dim row As DataRow = Nothing
            ' The new-item row is fetched through the view because it has no DataTable4 index.
            ' Other rows are mapped through GetDataSourceRowIndex so that sorting does not pick
            ' the wrong row.
            If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                row = GridView4.GetDataRow(e.RowHandle)
            Else
                row = DataTable4.Rows(GridView4.GetDataSourceRowIndex(e.RowHandle))
            End If
            EX_AMT = Val(row("EX_RATE").ToString) * Val(row("EX_AMT").ToString)
            row("AMOUNT") = EX_AMT
        End If
    End Sub

End Class
