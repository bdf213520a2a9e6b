' Validates, saves and reports an invoice form, and wires the form's control events together.
' Saving runs ValidateSave, then SaveData, which executes a header procedure, a per-row detail
' procedure and a lock procedure in one transaction on the shared sqlconn, and then prints the
' invoice report. Leaving the invoice number box clears the form and loads data through TryLoadDO
' and then TryLoadInvoice. Price edits and price-type changes recompute each grid row's INV_AMT as
' PRICE times quantity or weight, then call CalVATAmount. When the chosen customer's CPO_FLAG is
' "Y", the customer and order number handlers check the pair against CS_CUSTOMER_PO, and every
' handler opens and closes sqlconn itself.
Imports System.Data.SqlClient

Partial Public Class CSP10J
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, which shows a message and, for
    ''' field checks, moves focus to that control before returning False. The grid must hold at
    ''' least one row, and the invoice date's year-month must not be locked. The credit-line and
    ''' validity-date checks apply only when NewInvoice is set.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxINV_NO.Text = "" Then
            MsgBox("กรุณากรอก INV-No. ก่อนสั่งบันทึก")
            TbxINV_NO.Focus()
            Return False
        End If
        If TbxINV_DATE.Text = "" Then
            MsgBox("กรุณากรอก INV-Date ก่อนสั่งบันทึก")
            TbxINV_DATE.Focus()
            Return False
        End If
        If TbxCREDIT.Text = "" Then
            MsgBox("กรุณากรอก Term ก่อนสั่งบันทึก")
            TbxCREDIT.Focus()
            Return False
        End If
        If TbxDUE_DATE.Text = "" Then
            MsgBox("กรุณากรอก Due-Date ก่อนสั่งบันทึก")
            TbxDUE_DATE.Focus()
            Return False
        End If
        If LueCUST_CODE.EditValue Is Nothing Then
            MsgBox("กรุณากรอก Cust Code ก่อนสั่งบันทึก")
            LueCUST_CODE.Focus()
            Return False
        End If
        If RdoPRC_TYPE.EditValue Is Nothing Then
            MsgBox("กรุณากรอก PRC Type ก่อนสั่งบันทึก")
            RdoPRC_TYPE.Focus()
            Return False
        End If
        If DataTable1.Rows.Count = 0 Then
            MsgBox("หากไม่มีข้อมูล D/O จะไม่สามารถบันทึกได้")
            Return False
        End If

        ' The lock check runs for new and existing invoices alike, so any invoice dated in a
        ' locked year-month cannot be saved from this form.
        If DateFunction.IS_YEARMONTH_LOCKED(TbxINV_DATE.Text.Trim()) Then
            MsgBox("LOCK แล้วแก้ไขไม่ได้")
            Return False
        End If

        If NewInvoice Then
            ' The credit check is skipped when the credit line is zero or less, and Val turns
            ' non-numeric text into 0. Example: a line of 100000 with a balance of 60000, a grid
            ' total of 35000 and a VAT of 2450 gives 97450 and passes, while a VAT of 5450 gives
            ' 100450 and is refused.
            If Val(TbxCreditLine.EditValue.ToString()) > 0 And (Val(TbxCreditBalance.EditValue.ToString()) + Val(GridView1.Columns("INV_AMT").SummaryItem.SummaryValue) + Val(TbxVAT_AMT.Text)) > Val(TbxCreditLine.EditValue.ToString()) Then
                MsgBox("ไม่สามารถบันทึกข้อมูลได้ เกินยอดเครดิตแล้ว")
                Return False
            End If

            Dim dy, my, yr As Integer
            Dim strDate As String
            Dim invDate, validityDate As DateTime
            my = CInt(DateTime.Today.Month.ToString())
            yr = CInt(DateTime.Today.Year.ToString(New System.Globalization.CultureInfo("en-US")))
            dy = CInt(DateTime.Today.Day.ToString())
            strDate = (dy & "/" & my & "/") & yr
            ' Both dates go through ThDate2DBDate and are parsed with en-US culture. Compare must
            ' be greater than 0 to refuse the save, so an invoice dated on the validity date
            ' itself still passes.
            invDate = DateTime.Parse(DateFunction.ThDate2DBDate(TbxINV_DATE.Text), New System.Globalization.CultureInfo("en-US"))
            validityDate = DateTime.Parse(DateFunction.ThDate2DBDate(TbxValidityDate.Text), New System.Globalization.CultureInfo("en-US"))
            If DateTime.Compare(invDate, validityDate) > 0 Then
                MessageBox.Show("วันที่เกิน validity date ไม่สามารถออก invoice ได้")
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns True only after the commit. Any exception shows its message and leaves the result
    ''' False. Finally closes the connection, and closing it ends any uncommitted transaction, so a
    ''' failure at any step commits none of the three steps.
    ''' </summary>
    Private Function SaveData() As Boolean
        SaveData = False

        Try
            sqlconn.Open()
            Dim SqlTran As SqlTransaction
            SqlTran = sqlconn.BeginTransaction
            Dim Cmd As SqlCommand

            'SAVE1
            Cmd = sqlconn.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[CSP10J_SAVE1]"
            Cmd.Transaction = SqlTran

            ' Header totals come from the grid footer summaries of OLD_QTY, OLD_WT and INV_AMT, so
            ' those summaries must be current when Save is pressed. Checked flags are sent as "*"
            ' and unchecked ones as DBNull.
            Cmd.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim())
            Cmd.Parameters.AddWithValue("@P_INV_DATE", DateFunction.ThDate2DBDate(TbxINV_DATE.Text))
            Cmd.Parameters.AddWithValue("@P_M_CODE", GlobalFunction.ParamText(TbxMAT_CODE.Text))
            Cmd.Parameters.AddWithValue("@P_ORDER_NO", GlobalFunction.ParamText(TbxORDER_NO.Text))
            Cmd.Parameters.AddWithValue("@P_TERM", GlobalFunction.ParamText(TbxCREDIT.Text))
            Cmd.Parameters.AddWithValue("@P_DUE_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxDUE_DATE.Text)))
            Cmd.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            Cmd.Parameters.AddWithValue("@P_CUST_NAME", GlobalFunction.ParamText(TbxCUST_NAME.Text.Trim()))
            Cmd.Parameters.AddWithValue("@P_INV_RUNNING", GlobalFunction.ParamText(TbxRUNNING.Text))
            Cmd.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
            Cmd.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked = True, "*", DBNull.Value))
            Cmd.Parameters.AddWithValue("@P_SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked = True, "*", DBNull.Value))
            Cmd.Parameters.AddWithValue("@P_VAT_RATE", TbxVAT_RATE.EditValue)
            Cmd.Parameters.AddWithValue("@P_TOTAL_QTY", GridView1.Columns("OLD_QTY").SummaryItem.SummaryValue)
            Cmd.Parameters.AddWithValue("@P_TOTAL_WT", GridView1.Columns("OLD_WT").SummaryItem.SummaryValue)
            Cmd.Parameters.AddWithValue("@P_INV_AMT", GridView1.Columns("INV_AMT").SummaryItem.SummaryValue)
            Cmd.Parameters.AddWithValue("@P_VAT_AMT", CDec(TbxVAT_AMT.Text))
            Cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            ' The procedure returns the running number through this output parameter. It is
            ' written back into TbxRUNNING, so SAVE2 below sends the value SAVE1 produced, which
            ' means SAVE1 must run first.
            Cmd.Parameters.Add("@OUT_INV_RUNNING", SqlDbType.VarChar, 255)
            Cmd.Parameters("@OUT_INV_RUNNING").Direction = ParameterDirection.Output
            Cmd.ExecuteNonQuery()
            TbxRUNNING.Text = Cmd.Parameters("@OUT_INV_RUNNING").Value

            'SAVE2
            Cmd = sqlconn.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[CSP10J_SAVE2]"
            Cmd.Transaction = SqlTran

            Cmd.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim())
            Cmd.Parameters.AddWithValue("@P_INV_DATE", DateFunction.ThDate2DBDate(TbxINV_DATE.Text))
            Cmd.Parameters.AddWithValue("@P_M_CODE", GlobalFunction.ParamText(TbxMAT_CODE.Text))
            Cmd.Parameters.AddWithValue("@P_ORDER_NO", GlobalFunction.ParamText(TbxORDER_NO.Text))
            Cmd.Parameters.AddWithValue("@P_TERM", GlobalFunction.ParamText(TbxCREDIT.Text))
            Cmd.Parameters.AddWithValue("@P_DUE_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxDUE_DATE.Text)))
            Cmd.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            Cmd.Parameters.AddWithValue("@P_CUST_NAME", GlobalFunction.ParamText(TbxCUST_NAME.Text.Trim()))
            Cmd.Parameters.AddWithValue("@P_INV_RUNNING", GlobalFunction.ParamText(TbxRUNNING.Text))
            Cmd.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
            Cmd.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked = True, "*", DBNull.Value))
            Cmd.Parameters.AddWithValue("@P_SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked = True, "*", DBNull.Value))
            Cmd.Parameters.AddWithValue("@P_VAT_RATE", TbxVAT_RATE.EditValue)
            Cmd.Parameters.AddWithValue("@P_TOTAL_QTY", GridView1.Columns("OLD_QTY").SummaryItem.SummaryValue)
            Cmd.Parameters.AddWithValue("@P_TOTAL_WT", GridView1.Columns("OLD_WT").SummaryItem.SummaryValue)
            Cmd.Parameters.AddWithValue("@P_INV_AMT", GridView1.Columns("INV_AMT").SummaryItem.SummaryValue)
            Cmd.Parameters.AddWithValue("@P_VAT_AMT", TbxVAT_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            ' The detail parameters are declared once without values and reassigned for each row
            ' of DataTable1. The same command therefore executes once per row, and every execution
            ' repeats all the header parameters.
            Cmd.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar, 50)
            Cmd.Parameters.Add("@P_INV_QTY", SqlDbType.Decimal)
            Cmd.Parameters.Add("@P_INV_WT", SqlDbType.Decimal)
            Cmd.Parameters.Add("@P_PRICE", SqlDbType.Decimal)
            Cmd.Parameters.Add("@P_AMOUNT", SqlDbType.Decimal)

            Dim objR As DataRow
            For Each objR In DataTable1.Rows
                Cmd.Parameters("@P_PACK_NO").Value = objR("PACK_NO")
                ' The detail quantity and weight are taken from the OLD_QTY and OLD_WT columns,
                ' the same columns the header totals sum.
                Cmd.Parameters("@P_INV_QTY").Value = objR("OLD_QTY")
                Cmd.Parameters("@P_INV_WT").Value = objR("OLD_WT")
                Cmd.Parameters("@P_PRICE").Value = objR("PRICE")
                Cmd.Parameters("@P_AMOUNT").Value = objR("INV_AMT")
                Cmd.ExecuteNonQuery()
            Next

            ''LOCK1
            Cmd = sqlconn.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            ' The lock record is written with invoice type "1" inside the same transaction, after
            ' all detail rows.
            Cmd.CommandText = "[LOCK1_SAVE]"
            Cmd.Transaction = SqlTran
            Cmd.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim())
            Cmd.Parameters.AddWithValue("@P_INV_TYPE", "1")
            Cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            Cmd.ExecuteNonQuery()

            SqlTran.Commit()
            SaveData = True
            ' The Save button is disabled only once the commit succeeds, so a failed save leaves
            ' it enabled for another attempt.
            BtnSave.Enabled = False
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()

        End Try
    End Function

    ''' <summary>
    ''' Refuses an empty invoice number. Otherwise it clears and rebuilds the report on each call,
    ''' passing the trimmed number as InvNo.
    ''' </summary>
    Private Sub ViewReport()
        If TbxINV_NO.Text.Trim() = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อน")
            Return
        End If
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini1.InitReport(New CSP10J_2L_FORM)
        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim())
        ReportViewerMini1.ViewReport()
    End Sub

    ''' <summary>
    ''' Builds the same report as ViewReport but without the empty-number check, since BtnSave_Click
    ''' calls it only after a successful save. It selects XtraTabPage2 and then XtraTabPage1 before
    ''' printing, so page 1 ends up selected.
    ''' </summary>
    Private Sub PrintReport()
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini1.InitReport(New CSP10J_2L_FORM)
        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim())
        ReportViewerMini1.ViewReport()

        XtraTabControl1.SelectedTabPage = XtraTabPage2
        XtraTabControl1.SelectedTabPage = XtraTabPage1

        ReportViewerMini1.PrintReport()
    End Sub

    ''' <summary>
    ''' Skinning is turned off in the designer and on at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then Return False
        Return True
    End Function
    ''' <summary>
    ''' Re-enables the main menu entry for this form when the form closes.
    ''' </summary>
    Private Sub CSP10J_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuCSP10J.Enabled = True
    End Sub

    ''' <summary>
    ''' InitControl runs before ClearControl, so the controls are set up before they are reset.
    ''' </summary>
    Private Sub CSP10J_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
        TbxINV_NO.Focus()
    End Sub

    ''' <summary>
    ''' The form is cleared on every leave, even when the number has not changed. The invoice is
    ''' loaded only when TryLoadDO returns True for the trimmed number.
    ''' </summary>
    Private Sub TbxINV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ClearControl()
        If Not TbxINV_NO.Text.Trim() = "" Then
            If TryLoadDO(TbxINV_NO.Text.Trim()) Then
                TryLoadInvoice(TbxINV_NO.Text.Trim())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any key change in the invoice number clears the form, so data loaded for the previous number
    ''' is never left on screen.
    ''' </summary>
    Private Sub TbxINV_NO_KeyChange(ByVal key As String) Handles TbxINV_NO.KeyChange
        ClearControl()
    End Sub

    ''' <summary>
    ''' The check runs only when both the order number and the customer text are filled in and the
    ''' customer's CPO_FLAG is "Y". The query always returns one row: "Y" if a non-cancelled PO
    ''' matches this customer and order number, otherwise "N".
    ''' </summary>
    Private Sub TbxORDER_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxORDER_NO.Leave
        If Not TbxORDER_NO.Text.Trim() = "" And Not LueCUST_CODE.Text.Trim() = "" Then
            If (LueCUST_CODE.GetColumnValue("CPO_FLAG")).ToString() = "Y" And Not LueCUST_CODE.EditValue Is Nothing Then
                Try
                    sqlconn.Open()
                    Dim Cmd As SqlCommand = sqlconn.CreateCommand
                    Cmd.CommandText = " SELECT CASE WHEN COUNT(*)=0 THEN 'N' ELSE 'Y' END HAVE_CPO " & _
                                      " FROM CS_CUSTOMER_PO " & _
                                      " WHERE CUST_CODE = @CUST_CODE    AND CPO_NO = @ORDER_NO  	AND CANCEL_FLAG IS NULL "
                    Cmd.Parameters.AddWithValue("@CUST_CODE", LueCUST_CODE.EditValue)
                    Cmd.Parameters.AddWithValue("@ORDER_NO", TbxORDER_NO.Text.Trim())
                    Dim resRead As SqlDataReader = Cmd.ExecuteReader()
                    If resRead.Read() Then
                        If resRead("HAVE_CPO").ToString() = "N" Then
                            MsgBox("เลขที่ CUSTOMER P/O นี้ไม่ใช่ สำหรับลูกค้านี้")
                            TbxORDER_NO.Focus()
                            ' Returning inside Try still runs Finally, so the connection is
                            ' closed. Focus goes back to the order number so the user can correct
                            ' it.
                            Return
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
    ''' Skipped when the new value is Nothing or while the lookup's Tag is "LOADING". The new key is
    ''' resolved to its data-source row, and the same PO query runs against the incoming customer. A
    ''' result of "N" sets e.Cancel, so the previous customer stays selected.
    ''' </summary>
    Private Sub LueCUST_CODE_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles LueCUST_CODE.EditValueChanging
        If Not e.NewValue Is Nothing And LueCUST_CODE.Tag <> "LOADING" Then
            Dim dr As DataRowView
            dr = LueCUST_CODE.Properties.GetDataSourceRowByKeyValue(e.NewValue)
            If Not dr Is Nothing Then
                If dr.Row("CPO_FLAG").ToString() = "Y" And Not TbxORDER_NO.Text.Trim() = "" Then
                    Try
                        sqlconn.Open()
                        Dim Cmd As SqlCommand = sqlconn.CreateCommand
                        Cmd.CommandText = " SELECT CASE WHEN COUNT(*)=0 THEN 'N' ELSE 'Y' END HAVE_CPO " & _
                                          " FROM CS_CUSTOMER_PO " & _
                                          " WHERE CUST_CODE = @CUST_CODE    AND CPO_NO = @ORDER_NO  	AND CANCEL_FLAG IS NULL "
                        Cmd.Parameters.AddWithValue("@CUST_CODE", e.NewValue)
                        Cmd.Parameters.AddWithValue("@ORDER_NO", TbxORDER_NO.Text.Trim())
                        Dim resRead As SqlDataReader = Cmd.ExecuteReader()
                        If resRead.Read() Then
                            If resRead("HAVE_CPO").ToString() = "N" Then
                                MsgBox("ลูกค้านี้ไม่มีเลขที่ CUSTOMER P/O นี้") : LueCUST_CODE.Focus() : e.Cancel = True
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
    ''' After a customer change the name is copied in and the PRICE column is toggled. Customers
    ''' with CPO_FLAG "Y" get a read-only, unfocusable price with the default back color, while all
    ''' others get an editable price shown in MintCream.
    ''' </summary>
    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If Not LueCUST_CODE.EditValue Is Nothing Then
            TbxCUST_NAME.Text = (LueCUST_CODE.GetColumnValue("CUST_NAME")).ToString()
            If (LueCUST_CODE.GetColumnValue("CPO_FLAG")).ToString() = "Y" Then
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
    ''' Every row is recomputed: an EditValue of "1" multiplies PRICE by OLD_QTY, and any other
    ''' value uses OLD_WT. Example: with a price of 12.5, a quantity of 4 and a weight of 100, type
    ''' "1" gives 50 and any other type gives 1250. VAT is recalculated afterwards.
    ''' </summary>
    Private Sub RdoPRC_TYPE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoPRC_TYPE.SelectedIndexChanged
        Dim objR As DataRow
        For Each objR In DataTable1.Rows
            objR("INV_AMT") = objR("PRICE") * IIf(RdoPRC_TYPE.EditValue = "1", objR("OLD_QTY"), objR("OLD_WT"))
        Next
        CalVATAmount()
    End Sub

    ''' <summary>
    ''' The due date is the invoice date plus Term days, written as dd/MM/yyyy. For example, a term
    ''' of 30 puts the due date 30 days after the invoice date, and a non-numeric term gives 0 days.
    ''' TbxCREDIT_Leave does the same calculation, so leaving either field refreshes the due date.
    ''' </summary>
    Private Sub TbxINV_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_DATE.Leave
        If Not TbxCREDIT.Text.Trim() = "" And Not TbxINV_DATE.Text.Trim() = "" Then
            Dim dt As DateTime
            dt = DateTime.Parse(DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim()), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = dt.AddDays(Val(TbxCREDIT.Text.Trim())).ToString("dd/MM/yyyy")
        End If
    End Sub

    Private Sub TbxCREDIT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCREDIT.Leave
        If Not TbxCREDIT.Text.Trim() = "" And Not TbxINV_DATE.Text.Trim() = "" Then
            Dim dt As DateTime
            dt = DateTime.Parse(DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim()), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = dt.AddDays(Val(TbxCREDIT.Text.Trim())).ToString("dd/MM/yyyy")
        End If
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' Only a PRICE edit recomputes INV_AMT, for the focused row and using the same quantity or
        ' weight rule as the price-type handler. VAT is recalculated after any cell change.
        If e.Column Is GridView1.Columns("PRICE") Then
            Dim objRW As DataRow
            objRW = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            Dim dcm As Decimal
            dcm = (objRW("PRICE")) * IIf(RdoPRC_TYPE.EditValue = "1", objRW("OLD_QTY"), objRW("OLD_WT"))
            objRW("INV_AMT") = dcm
        End If
        CalVATAmount()
    End Sub

    ''' <summary>
    ''' VAT is recalculated again when a row's edits are committed.
    ''' </summary>
    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        CalVATAmount()
    End Sub

    ''' <summary>
    ''' Printing happens only after both validation and the save succeed, with XtraTabPage1 selected
    ''' first.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            If SaveData() Then
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                PrintReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the leave and key-change handlers, this also empties the invoice number before
    ''' returning focus to it.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ViewReport()
    End Sub


End Class
