' Prints the invoice after saving and handles the form's events. Printing reads the sale type for
' the entered invoice number, then picks a report layout from the free-zone flag, the customer's
' two-line flag, the multiple-item checkbox and the number of lines in DataTable1. The event
' handlers load the delivery order and invoice when the invoice number is left, and check a
' customer P/O number against CS_CUSTOMER_PO whether the order number or the customer changes.
' They also recompute line amounts and VAT, and set the due date from the invoice date plus credit
' days. Every query opens the shared sqlconn and closes it in a Finally block. Saving runs
' ValidateSave, then SaveData, and prints only when the save succeeds.
Imports System.Data.SqlClient

Partial Public Class CSP10D
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Picks one of five report classes and sends the main one to ReportViewerMini1 with the
    ''' invoice number as "InvNo". Multi-item layouts also load an attachment report into
    ''' ReportViewerMini2 and show XtraTabPage3. That attachment is only viewed and never has
    ''' PrintReport called on it here. For example, a two-line customer who is not sale type 3 with
    ''' the box ticked gets CSP10D_2L_FORM at 6 lines, while 7 lines switch to
    ''' CSP10D_2L_FORM_MULTIITEM plus the attachment.
    ''' </summary>
    Private Sub PrintReport()
        Dim SaleType As Integer
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' The LEFT JOIN still returns the invoice row when no CS_DO row has the same number,
            ' with SALE_TYPE coming back NULL.
            cmd.CommandText = " SELECT I.INV_NO,D.DO_NO,D.SALE_TYPE " & vbCrLf & _
                " FROM CS_INVOICE I LEFT JOIN CS_DO D ON I.INV_NO = D.DO_NO  " & vbCrLf & _
                " WHERE I.INV_NO = @INV_NO  "
            cmd.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
            Dim rd As SqlDataReader = cmd.ExecuteReader
            ' A missing row or a NULL SALE_TYPE (no delivery order matched) leaves SaleType at 0,
            ' so printing goes on through the non-3 branches.
            If rd.Read AndAlso Not IsDBNull(rd("SALE_TYPE")) Then
                ' The column value goes through ToString before CInt, so a stored numeric or text
                ' code both become an Integer.
                SaleType = CInt(rd("SALE_TYPE").ToString)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed even after an error. SaleType then stays 0 and the layout
            ' choice below still runs.
            sqlconn.Close()
        End Try
        ' Free zone invoices always print the single two-line BRIVAVIO form. The customer's
        ' SPC_TWOLINE flag and the row count are not consulted.
        If IS_FREEZONE Then
            ReportViewerMini1.InitReport(New CSP10D_2L_FORM_BRIVAVIO)
            ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
            ReportViewerMini1.ViewReport()
            'Automatic Print -Start
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
            ' Each automatic print here is preceded by selecting pages 3, 2 and 1 in that order,
            ' which leaves the control on page 1.
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
            ReportViewerMini1.PrintReport()
            ' The single-form layout has no attachment, so the attachment page is hidden.
            XtraTabPage3.PageVisible = False
            'Automatic Print-End
        Else
            ' Only the exact value "Y" selects the two-line layouts. Any other value falls to the
            ' one-line branch.
            If LueCUST_CODE.GetColumnValue("SPC_TWOLINE") = "Y" Then
                ' Both conditions are evaluated because the operator is And. The multi-item layout
                ' is forced only when the sale type is 3 and the box is ticked, whatever the row
                ' count.
                If SaleType = 3 And ChkMultipleItemFlag.Checked Then
                    ReportViewerMini1.InitReport(New CSP10D_2L_FORM_MULTIITEM)
                    ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini1.SetPaperUSFanFold()
                    ReportViewerMini1.ViewReport()
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
                    ReportViewerMini1.PrintReport()

                    ' The attachment page is shown before its report is loaded into the second
                    ' viewer.
                    XtraTabPage3.PageVisible = True
                    ReportViewerMini2.InitReport(New CSP10D2L_MULTIITEM_ATTACH)
                    ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini2.ViewReport()
                Else
                    ' The two-line single form is used for at most 6 lines. For example, 6 rows
                    ' print CSP10D_2L_FORM, and 7 rows go to the multi-item form with an
                    ' attachment.
                    If DataTable1.Rows.Count <= 6 Then '***6>=Rows
                        ReportViewerMini1.InitReport(New CSP10D_2L_FORM)
                        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini1.SetPaperUSFanFold()
                        ReportViewerMini1.ViewReport()
                        'Automatic Print -Start
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
                        ReportViewerMini1.PrintReport()

                        XtraTabPage3.PageVisible = False
                        'Automatic Print-End
                    Else
                        ReportViewerMini1.InitReport(New CSP10D_2L_FORM_MULTIITEM)
                        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini1.SetPaperUSFanFold()
                        ReportViewerMini1.ViewReport()
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
                        ReportViewerMini1.PrintReport()

                        XtraTabPage3.PageVisible = True
                        ReportViewerMini2.InitReport(New CSP10D2L_MULTIITEM_ATTACH)
                        ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini2.ViewReport()
                        ' Reselects the pages after loading the attachment so the control ends on
                        ' page 1 again.
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
                    End If
                End If

            Else  '1 Line Form
                ' The one-line layouts repeat the two-line structure, using the 1L report classes
                ' and the 1L attachment.
                If SaleType = 3 And ChkMultipleItemFlag.Checked Then
                    ReportViewerMini1.InitReport(New CSP10D_1L_FORM_MULTIITEM)
                    ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini1.SetPaperUSFanFold()
                    ReportViewerMini1.ViewReport()
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
                    ReportViewerMini1.PrintReport()
                    XtraTabPage3.PageVisible = True
                    ReportViewerMini2.InitReport(New CSP10D1L_MULTIITEM_ATTACH)
                    ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini2.ViewReport()
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
                Else
                    ' The one-line single form holds up to 12 lines. For example, 12 rows print
                    ' CSP10D_1L_FORM, and 13 rows print the multi-item form with the attachment.
                    If DataTable1.Rows.Count <= 12 Then
                        ReportViewerMini1.InitReport(New CSP10D_1L_FORM)
                        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini1.SetPaperUSFanFold()
                        ReportViewerMini1.ViewReport()
                        'Automatic Print -Start
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
                        ReportViewerMini1.PrintReport()

                        XtraTabPage3.PageVisible = False

                        'Automatic Print-End
                    Else
                        ReportViewerMini1.InitReport(New CSP10D_1L_FORM_MULTIITEM)
                        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini1.SetPaperUSFanFold()
                        ReportViewerMini1.ViewReport()
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
                        ReportViewerMini1.PrintReport()

                        XtraTabPage3.PageVisible = True
                        ReportViewerMini2.InitReport(New CSP10D1L_MULTIITEM_ATTACH)
                        ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini2.ViewReport()
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
                        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns skinning off in the designer and on at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then Return False
        Return True
    End Function
    ''' <summary>
    ''' Re-enables the main-menu entry that opened this form, choosing between the two entries by
    ''' TRACKAGE_ONLY.
    ''' </summary>
    Private Sub CSP10D_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If TRACKAGE_ONLY Then
            MainMenu.mnuCSP10D2.Enabled = True
        Else
            MainMenu.mnuCSP10D.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' InitControl runs before ClearControl so the controls are set up before they are reset, and
    ''' focus then goes to the invoice number.
    ''' </summary>
    Private Sub CSP10D_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
        TbxINV_NO.Focus()
    End Sub
    ''' <summary>
    ''' Clears the form first, so a blank number leaves nothing loaded. The invoice is loaded only
    ''' when TryLoadDO returns True for the trimmed number.
    ''' </summary>
    Private Sub TbxINV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ClearControl()
        If TbxINV_NO.Text.Trim <> "" Then
            If TryLoadDO(TbxINV_NO.Text.Trim) Then
                TryLoadInvoice(TbxINV_NO.Text.Trim)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any change to the invoice number clears the loaded data, so nothing shown belongs to a
    ''' different number.
    ''' </summary>
    Private Sub TbxINV_NO_KeyChange(ByVal key As String) Handles TbxINV_NO.KeyChange
        ClearControl()
    End Sub

    ''' <summary>
    ''' Checks the order number only for customers whose CPO_FLAG is "Y" outside free zone. The
    ''' COUNT query always returns one row, and a match needs the same customer, the same P/O number
    ''' and a NULL CANCEL_FLAG. When the check fails, a warning is shown and focus returns to the
    ''' order number, but the text is left as typed.
    ''' </summary>
    Private Sub TbxORDER_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxORDER_NO.Leave
        If TbxORDER_NO.Text.Trim <> "" And LueCUST_CODE.Text.Trim <> "" Then
            If LueCUST_CODE.GetColumnValue("CPO_FLAG").ToString = "Y" And Not IS_FREEZONE And LueCUST_CODE.EditValue IsNot Nothing Then
                Try
                    sqlconn.Open()
                    Dim cmd As SqlCommand = sqlconn.CreateCommand
                    cmd.CommandText = " SELECT CASE WHEN COUNT(*)=0 THEN 'N' ELSE 'Y' END HAVE_CPO " &
                                      " FROM CS_CUSTOMER_PO " &
                                      " WHERE CUST_CODE = @CUST_CODE " &
                                      "   AND CPO_NO = @ORDER_NO " &
                                      " " & vbTab & "AND CANCEL_FLAG IS NULL "
                    cmd.Parameters.AddWithValue("@CUST_CODE", LueCUST_CODE.EditValue)
                    cmd.Parameters.AddWithValue("@ORDER_NO", TbxORDER_NO.Text.Trim)
                    Dim rd As SqlDataReader = cmd.ExecuteReader
                    If rd.Read Then
                        If rd("HAVE_CPO").ToString = "N" Then
                            MsgBox("เลขที่ CUSTOMER P/O นี้ไม่ใช่ สำหรับลูกค้านี้")
                            TbxORDER_NO.Focus()
                            Exit Sub
                        End If
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same P/O check before a new customer is accepted, using e.NewValue because
    ''' EditValue still holds the old customer. The check is skipped while the lookup's Tag is
    ''' "LOADING". On a failed check, e.Cancel keeps the previous customer.
    ''' </summary>
    Private Sub LueCUST_CODE_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles LueCUST_CODE.EditValueChanging
        If Not e.NewValue Is Nothing And LueCUST_CODE.Tag <> "LOADING" Then
            ' Reads the flag from the lookup's data-source row for the new key. An unknown key
            ' gives Nothing and skips the check.
            Dim drv As DataRowView = LueCUST_CODE.Properties.GetDataSourceRowByKeyValue(e.NewValue)
            If drv IsNot Nothing Then
                If drv.Row("CPO_FLAG").ToString = "Y" And Not IS_FREEZONE And TbxORDER_NO.Text.Trim <> "" Then
                    Try
                        sqlconn.Open()
                        Dim cmd As SqlCommand = sqlconn.CreateCommand
                        cmd.CommandText = " SELECT CASE WHEN COUNT(*)=0 THEN 'N' ELSE 'Y' END HAVE_CPO " &
                                          " FROM CS_CUSTOMER_PO " &
                                          " WHERE CUST_CODE = @CUST_CODE " &
                                          "   AND CPO_NO = @ORDER_NO " &
                                          " " & vbTab & "AND CANCEL_FLAG IS NULL "
                        cmd.Parameters.AddWithValue("@CUST_CODE", e.NewValue)
                        cmd.Parameters.AddWithValue("@ORDER_NO", TbxORDER_NO.Text.Trim)
                        Dim rd As SqlDataReader = cmd.ExecuteReader
                        If rd.Read Then
                            If rd("HAVE_CPO").ToString = "N" Then
                                MsgBox("ลูกค้านี้ไม่มีเลขที่ CUSTOMER P/O นี้")
                                LueCUST_CODE.Focus()
                                e.Cancel = True
                            End If
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        sqlconn.Close()
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the customer name and CPO flag. For CPO customers the PRICE column becomes read-only
    ''' and unfocusable with no cell colour. Otherwise it is editable and coloured MintCream.
    ''' </summary>
    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If LueCUST_CODE.EditValue IsNot Nothing AndAlso LueCUST_CODE.GetColumnValue("CUST_NAME") IsNot Nothing Then
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
            ChkCPO_FLAG.Checked = IIf(LueCUST_CODE.GetColumnValue("CPO_FLAG").ToString = "Y", True, False)
            If LueCUST_CODE.GetColumnValue("CPO_FLAG").ToString = "Y" Then
                GridView1.Columns("PRICE").OptionsColumn.AllowEdit = False
                GridView1.Columns("PRICE").OptionsColumn.AllowFocus = False
                GridView1.Columns("PRICE").AppearanceCell.BackColor = Nothing
            Else
                GridView1.Columns("PRICE").OptionsColumn.AllowEdit = True
                GridView1.Columns("PRICE").OptionsColumn.AllowFocus = True
                GridView1.Columns("PRICE").AppearanceCell.BackColor = Color.MintCream
            End If
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Recomputes every line amount when the price type changes. Type "1" multiplies price by
    ''' OLD_QTY, and any other type by OLD_WT. For example, price 10, quantity 5 and weight 2.5 give
    ''' 50 for type 1 and 25 otherwise. VAT is recalculated afterwards.
    ''' </summary>
    Private Sub RdoPRC_TYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdoPRC_TYPE.SelectedIndexChanged
        For Each Avdr As DataRow In DataTable1.Rows
            Avdr("INV_AMT") = Avdr("PRICE") * IIf(RdoPRC_TYPE.EditValue = "1", Avdr("OLD_QTY"), Avdr("OLD_WT"))
        Next
        CalVATAmount()
    End Sub

    ''' <summary>
    ''' The due date is the invoice date plus the credit days, written as dd/MM/yyyy. The typed date
    ''' is converted by DateFunction.ThDate2DBDate and parsed with en-US rules. Val turns
    ''' non-numeric credit text into 0, so the due date then equals the invoice date. For example,
    ''' an invoice date of 1 March with credit 30 gives 31/03.
    ''' </summary>
    Private Sub TbxINV_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_DATE.Leave
        If TbxCREDIT.Text.Trim <> "" And TbxINV_DATE.Text.Trim <> "" Then
            Dim InvDate As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = InvDate.AddDays(Val(TbxCREDIT.Text.Trim)).ToString("dd/MM/yyyy")
        End If
    End Sub

    ''' <summary>
    ''' Repeats the calculation from the credit field, so the due date is filled in whichever of the
    ''' two fields is left last.
    ''' </summary>
    Private Sub TbxCREDIT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCREDIT.Leave
        If TbxCREDIT.Text.Trim <> "" And TbxINV_DATE.Text.Trim <> "" Then
            Dim InvDate As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = InvDate.AddDays(Val(TbxCREDIT.Text.Trim)).ToString("dd/MM/yyyy")
        End If
    End Sub

    ''' <summary>
    ''' Only an edit to PRICE recomputes that row's amount, using the focused row and the same
    ''' quantity-or-weight rule as the price-type handler. VAT is recalculated after any cell
    ''' change.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is GridView1.Columns("PRICE") Then
            Dim Arow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            Dim INV_AMT As Decimal = Arow("PRICE") * IIf(RdoPRC_TYPE.EditValue = "1", Arow("OLD_QTY"), Arow("OLD_WT"))
            Arow("INV_AMT") = INV_AMT
        End If
        CalVATAmount()
    End Sub

    ''' <summary>
    ''' Recalculates VAT once a row's edits are committed.
    ''' </summary>
    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        CalVATAmount()
    End Sub

    ''' <summary>
    ''' Printing happens only after both validation and saving succeed, with page 1 selected first.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Not ValidateSave() Then Exit Sub
        If SaveData() Then
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
            PrintReport()
        End If
    End Sub

    ''' <summary>
    ''' Besides resetting the form, empties the invoice number so the next entry starts blank.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ViewReport()
    End Sub

    ''' <summary>
    ''' Reloads the delivery order for the current trimmed invoice number.
    ''' </summary>
    Private Sub btnReLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReLoad.Click
        ReLoadDO(TbxINV_NO.Text.Trim)
    End Sub

End Class
