' Handles the invoice form's events. Typing or leaving the invoice number clears the form and
' reloads it. Picking a customer sets its name, credit days and whether PRICE can be edited.
' Changes to credit days or invoice date recompute the due date. Price or price-type changes
' recompute each row's INV_AMT and then refresh the VAT summary through CalVATAmount. The custom
' grid summary accumulates into the form-level vatamt and finishes as a rounded VAT figure. Saving
' prints the invoice form, and Add and Delete move whole DO numbers into or out of DataTable1.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils

Partial Public Class CSP10S
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the detail report for the typed invoice number in ReportViewerMini2. The free-zone,
    ''' two-line and other branches all use the same CSP10S_2L_DETAIL report and parameter, and only
    ''' the free-zone branch calls ClearReport first.
    ''' </summary>
    Private Sub ViewReportDetail()
        If TbxINV_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อน")
            Exit Sub
        ElseIf IS_FREEZONE = True Then
            ReportViewerMini2.ClearReport()
            ReportViewerMini2.InitReport(New CSP10S_2L_DETAIL)
            ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
            ReportViewerMini2.ViewReport()
        ElseIf LueCUST_CODE.GetColumnValue("SPC_TWOLINE") = "Y" Then
            ReportViewerMini2.InitReport(New CSP10S_2L_DETAIL)
            ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
            ReportViewerMini2.ViewReport()
        Else
            ReportViewerMini2.InitReport(New CSP10S_2L_DETAIL)
            ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
            ReportViewerMini2.ViewReport()
        End If
    End Sub


    ''' <summary>
    ''' Picks the print layout. Free zone uses CSP10S_2L_FORM. A customer with SPC_TWOLINE = "Y"
    ''' gets CSP10S_2L_TTAT_FORM when its code is TTAT, otherwise CSP10S_2L_FORM. Everyone else gets
    ''' CSP10S_1L_FORM. The TTAT layout takes its invoice number under the parameter name INVS_NO
    ''' instead of InvNo.
    ''' </summary>
    Private Sub PrintReport()
        If IS_FREEZONE = True Then
            ReportViewerMini1.InitReport(New CSP10S_2L_FORM)
            ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
            ReportViewerMini1.ViewReport()
            ' Each branch switches through tab pages 3, 2 and 1, so page 1 is selected when
            ' PrintReport is called.
            XtraTabControl1.SelectedTabPage = XtraTabPage3
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            ReportViewerMini1.PrintReport()
        ElseIf LueCUST_CODE.GetColumnValue("SPC_TWOLINE") = "Y" Then
            If LueCUST_CODE.EditValue = "TTAT" Then
                ReportViewerMini1.InitReport(New CSP10S_2L_TTAT_FORM)
                ReportViewerMini1.AddParameterWithValue("INVS_NO", TbxINV_NO.Text.Trim)
                ReportViewerMini1.ViewReport()
                XtraTabControl1.SelectedTabPage = XtraTabPage3
                XtraTabControl1.SelectedTabPage = XtraTabPage2
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                ReportViewerMini1.PrintReport()
            Else
                ReportViewerMini1.InitReport(New CSP10S_2L_FORM)
                ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                ReportViewerMini1.ViewReport()
                XtraTabControl1.SelectedTabPage = XtraTabPage3
                XtraTabControl1.SelectedTabPage = XtraTabPage2
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                ReportViewerMini1.PrintReport()
            End If
        Else
            ReportViewerMini1.InitReport(New CSP10S_1L_FORM)
            ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
            ReportViewerMini1.ViewReport()
            XtraTabControl1.SelectedTabPage = XtraTabPage3
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            ReportViewerMini1.PrintReport()
        End If
    End Sub

    Private Sub CSP10S_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry back on when the form closes.
        MainMenu.mnuCSP10S.Enabled = True
    End Sub

    Private Sub CSP10S_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
        TbxINV_NO.Focus()
    End Sub
    ''' <summary>
    ''' Leaving the number box always wipes the form first, so a blank number leaves an empty form
    ''' and a filled one is reloaded from scratch.
    ''' </summary>
    Private Sub TbxINV_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ClearControl()
        If TbxINV_NO.Text.Trim <> "" Then
            TryLoadInvoice(TbxINV_NO.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Any keystroke in the invoice number clears the loaded data, so what is shown never belongs
    ''' to a half-typed number.
    ''' </summary>
    Private Sub TbxINV_NO_KeyChange(ByVal key As String) Handles TbxINV_NO.KeyChange
        ClearControl()
    End Sub
    Private Sub LueCUST_CODE_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles LueCUST_CODE.EditValueChanging

    End Sub
    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged

        If LueCUST_CODE.EditValue IsNot Nothing AndAlso LueCUST_CODE.GetColumnValue("CUST_NAME") IsNot Nothing Then
            ' While an invoice is being loaded, the lookup's Tag holds "LOADINGINVOICE", which
            ' skips LoadCreditLine. The other fields below are still filled.
            If LueCUST_CODE.Tag <> "LOADINGINVOICE" Then
                LoadCreditLine()
            End If
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
            ChkCPO_FLAG.Checked = IIf(LueCUST_CODE.GetColumnValue("CPO_FLAG").ToString = "Y", True, False)
            TbxCREDIT.Text = LueCUST_CODE.GetColumnValue("CREDIT").ToString

            'SET COLOR FOR REQ_CPO
            If LueCUST_CODE.GetColumnValue("CPO_FLAG").ToString = "Y" Then
                Me.GridView1.Columns.Item("PRICE").OptionsColumn.AllowEdit = False
                Me.GridView1.Columns.Item("PRICE").OptionsColumn.AllowFocus = False
                Me.GridView1.Columns.Item("PRICE").AppearanceCell.BackColor = Color.Empty
            Else
                Me.GridView1.Columns.Item("PRICE").OptionsColumn.AllowEdit = True
                Me.GridView1.Columns.Item("PRICE").OptionsColumn.AllowFocus = True
                Me.GridView1.Columns.Item("PRICE").AppearanceCell.BackColor = Color.MintCream

            End If
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub

    Private Sub LueCUST_CODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.Leave
        ' Due date is the parsed invoice date plus the credit days. Val reads leading digits, so
        ' "30" adds 30 days and a non-numeric value adds 0. The date box is converted by
        ' ThDate2DBDate and parsed with en-US rules, and the result is written back as dd/MM/yyyy.
        ' The same logic repeats in the two Leave handlers below.
        If TbxCREDIT.Text.Trim <> "" And TbxINV_DATE.Text.Trim <> "" Then
            Dim inv_date As DateTime
            inv_date = DateTime.Parse(ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = inv_date.AddDays(Val(TbxCREDIT.Text.Trim)).ToString("dd/MM/yyyy")
        End If
    End Sub

    ''' <summary>
    ''' Recomputes every row's INV_AMT when the price type changes. Type "1" multiplies PRICE by
    ''' OLD_QTY and any other value uses OLD_WT. For example, price 12.5 with quantity 4 gives 50.
    ''' </summary>
    Private Sub RdoPRC_TYPE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoPRC_TYPE.SelectedIndexChanged
        Dim row As DataRow
        For Each row In DataTable1.Rows
            row("INV_AMT") = row("PRICE") * (IIf(RdoPRC_TYPE.EditValue = "1", row("OLD_QTY"), row("OLD_WT")))
        Next
        CalVATAmount()
    End Sub

    Private Sub TbxINV_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_DATE.Leave
        If TbxCREDIT.Text.Trim <> "" And TbxINV_DATE.Text.Trim <> "" Then
            Dim inv_date As DateTime
            inv_date = DateTime.Parse(ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = inv_date.AddDays(Val(TbxCREDIT.Text.Trim)).ToString("dd/MM/yyyy")
        End If
    End Sub

    Private Sub TbxCREDIT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCREDIT.Leave
        If TbxCREDIT.Text.Trim <> "" And TbxINV_DATE.Text.Trim <> "" Then
            Dim inv_date As DateTime
            inv_date = DateTime.Parse(ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = inv_date.AddDays(Val(TbxCREDIT.Text.Trim)).ToString("dd/MM/yyyy")
        End If
    End Sub
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is Me.GridView1.Columns.Item("PRICE") Then
            Dim row As DataRow
            Dim inv_amt As Decimal
            ' Uses the focused row rather than the event's row handle, so the edited price is
            ' assumed to be on the focused row. CalVATAmount runs after every cell change, not
            ' only PRICE.
            row = Me.GridView1.GetDataRow(Me.GridView1.FocusedRowHandle)
            inv_amt = row("PRICE") * (IIf(RdoPRC_TYPE.EditValue = "1", row("OLD_QTY"), row("OLD_WT")))
            row("INV_AMT") = inv_amt
        End If
        CalVATAmount()
    End Sub

    Private Sub GridView1_CustomSummaryCalculate(ByVal sender As Object, ByVal e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        ' Only summary items whose Tag converts to 3 are computed here. vatamt is a form field
        ' that is reset at Start, summed over each row's field value and used at Finalize.
        Dim summary_tag As Integer = Convert.ToInt32(CType(e.Item, DevExpress.XtraGrid.GridSummaryItem).Tag)
        Dim view As GridView = CType(sender, GridView)

        If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Start Then
            vatamt = 0
        End If

        If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Calculate Then
            Select Case summary_tag
                Case 3
                    vatamt += Convert.ToDecimal(e.FieldValue)
            End Select
        End If

        If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Finalize Then
            Select Case summary_tag
                Case 3
                    ' VAT is the summed amount times the VAT rate over 100, rounded to 2 places
                    ' with halves away from zero. For example, 1000.50 at 7 gives 70.035, which
                    ' becomes 70.04.
                    e.TotalValue = Math.Round(Decimal.Parse(vatamt * (TbxVAT_RATE.EditValue) / 100), 2, MidpointRounding.AwayFromZero)
            End Select
        End If
    End Sub

    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        CalVATAmount()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Printing happens only when validation and saving both return True, with the first tab
        ' page selected beforehand.
        If ValidateSave() = True Then
            If SaveData() = True Then
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                PrintReport()
            End If
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' Empties the invoice number as well as the loaded data, ready for a new entry.
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub


    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ViewReport()
    End Sub

    Private Sub BtnViewReportDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReportDetail.Click
        ViewReportDetail()
    End Sub

    Private Sub btnReLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReLoad.Click

    End Sub

    Private Sub ChkCONSIGN_FLAG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkCONSIGN_FLAG.CheckedChanged

    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        ' Adding needs a customer, a price type and a DO number. The month check and the duplicate
        ' check against DO_NO values already in DataTable1 must both pass before anything is
        ' loaded.
        If Not LueCUST_CODE.EditValue Is Nothing _
            And Not RdoPRC_TYPE.EditValue Is Nothing _
            And Not CboDONO.Text.Trim = "" Then


            If Not CheckMonthInv(CboDONO.Text.Trim) Then
                MessageBox.Show("กรอก INVOICE คนละเดือน", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            'check Dup INV no
            Dim Sort_DO As String
            For i = 0 To DataTable1.Rows.Count - 1
                Sort_DO = DataTable1.Rows(i).Item("DO_NO").ToString.Trim
                If Sort_DO = CboDONO.Text.Trim Then
                    MessageBox.Show("กรอก INVOICE ซ้ำ", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            Next

            ' For customer SMTL only, compares the earliest DO date with the earliest due date of
            ' the PO it references. An expired PO disables Save and stops the add. Exit Sub still
            ' runs Finally, which closes the connection. If no row comes back or the query throws,
            ' the DO is still loaded after the message.
            If LueCUST_CODE.Text = "SMTL" Then

                Try
                    sqlconn.Open()
                    Dim cmd As SqlCommand = sqlconn.CreateCommand
                    cmd.CommandText = " SELECT  MIN(D.DO_DATE), " & _
                                            " MIN(PO.DUE_DATE), " & _
                                            "CASE WHEN MIN(D.DO_DATE) > MIN(PO.DUE_DATE) THEN 'Y' ELSE 'N' END EXPIRE " & vbCrLf & _
                                        " FROM CS_DO D, CS_CUSTOMER_PO PO " & vbCrLf & _
                                        " WHERE D.PRICE_REF_NO = PO.CPO_NO" & _
                                        " AND D.DO_NO = @INV_NO "
                    cmd.Parameters.AddWithValue("@INV_NO", CboDONO.Text.Trim)
                    Dim dr As SqlDataReader = cmd.ExecuteReader

                    If dr.Read Then
                        If dr.Item("EXPIRE").ToString = "Y" Then
                            MsgBox("เลขที่ PO นี้ expire แล้ว ไม่สามารถออก Invoice ได้")
                            BtnSave.Enabled = False
                            Exit Sub
                        End If
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            End If

            ' Loads the DO's lines, then clears the box for the next DO number.
            TryLoadEachDO()
            CboDONO.Text = ""
        End If
    End Sub

    Private Sub CboLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboLine.SelectedIndexChanged
        ' Maps the line selection to a price type. Indexes 0, 1 and 7 select the first option and
        ' 2 to 4 select the second. Any other index leaves the price type as it was.
        If CboLine.SelectedIndex = 0 Then
            RdoPRC_TYPE.SelectedIndex = 0
        ElseIf CboLine.SelectedIndex = 1 Then
            RdoPRC_TYPE.SelectedIndex = 0
        ElseIf CboLine.SelectedIndex = 2 Then
            RdoPRC_TYPE.SelectedIndex = 1
        ElseIf CboLine.SelectedIndex = 3 Then
            RdoPRC_TYPE.SelectedIndex = 1
        ElseIf CboLine.SelectedIndex = 4 Then
            RdoPRC_TYPE.SelectedIndex = 1
        ElseIf CboLine.SelectedIndex = 7 Then
            RdoPRC_TYPE.SelectedIndex = 0
        End If
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The check for handles above -1 also excludes group rows, which have negative handles.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            If GridView1.FocusedRowHandle > -1 Then
                Dim RemoveAry As New ArrayList
                Dim RowIndex() As Integer = GridView1.GetSelectedRows
                Dim RowIdx1 As DataRow

                ' The focused grid handle is translated to its data-source index so the DataTable
                ' row is found even when the grid is sorted.
                RowIdx1 = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))

                Dim Cpt_Item As Int16 = 0
                If RowIdx1.RowState <> DataRowState.Deleted Then
                    ' Deletes every row with the same DO_NO as the focused row, so a DO is removed
                    ' as a whole. Each row is first copied into DataTable2 with ImportRow.
                    ' Matching rows are gathered in a list and removed afterwards, because
                    ' removing rows inside the For Each over DataTable1.Rows would break the
                    ' enumeration.
                    For Each row As DataRow In DataTable1.Rows()
                        If row.RowState <> DataRowState.Deleted Then
                            If row("DO_NO").ToString = RowIdx1("DO_NO").ToString Then
                                DataTable2.ImportRow(row)
                                RemoveAry.Add(row)
                            End If
                        End If
                    Next
                    For Each Rmrow As DataRow In RemoveAry
                        DataTable1.Rows.Remove(Rmrow)
                    Next

                    GridView1.RefreshData()
                End If
            End If
        End If
        '--เรียงลำดับข้อมูลใน DataTable1 ก่อนเอามา Show Grid Control--
        GlobalFunction.RearrangeItem(DataTable1, "INV_ITEM")
        CalVATAmount()
    End Sub

End Class
