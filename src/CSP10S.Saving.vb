' Saves an invoice that covers several delivery orders and then shows or prints it, working from
' the grid rows in DataTable1. ValidateSave gates saving by checking required fields and the
' period lock, and for new invoices also the credit limit and the validity date. SaveData then
' runs a chain of stored procedures in one transaction. The header call returns the invoice and
' VAT numbers that every later call reuses; it is followed by per-delivery-order, per-row detail
' and lock calls, and a final VAT call. The two summing helpers skip deleted rows, and ViewReport
' picks a layout from the free-zone flag and the customer's two-line setting.
Imports JALTETRA.ReportFunction
Imports JALTETRA.GlobalFunction
Imports JALTETRA.Configuration
Imports JALTETRA.DateFunction
Imports System.Data.SqlClient


Partial Public Class CSP10S
    Inherits Form

    ''' <summary>
    ''' Sums a column over rows not marked deleted, reading each cell through Val on its text. Empty
    ''' or non-numeric cells therefore add 0, and "12.5kg" adds 12.5. Starting from Nothing gives 0
    ''' for a Decimal, so an empty table returns 0.
    ''' </summary>
    Private Function GetSummaryColumn(ByVal Dt As DataTable, ByVal ColumnName As String) As Decimal
        GetSummaryColumn = Nothing
        For Each dr As DataRow In Dt.Rows
            If dr.RowState <> DataRowState.Deleted Then
                GetSummaryColumn = GetSummaryColumn + Val(dr(ColumnName).ToString)
            End If
        Next
    End Function

    ''' <summary>
    ''' Works like GetSummaryColumn but counts only rows whose ColumnSummary text equals ColumnData,
    ''' ignoring case. Example: rows (DO_NO "a", INV_AMT 100), ("A", 50) and ("B", 30), summed for
    ''' "A", give 150.
    ''' </summary>
    Private Function GetGroupSummaryColumn(ByVal Dt As DataTable, ByVal ColumnName As String, ByVal ColumnSummary As String, ByVal ColumnData As String) As Decimal
        GetGroupSummaryColumn = Nothing
        For Each dr As DataRow In Dt.Rows
            If dr.RowState <> DataRowState.Deleted Then
                If dr(ColumnSummary).ToString.ToUpper = ColumnData.ToUpper Then
                    GetGroupSummaryColumn = GetGroupSummaryColumn + Val(dr(ColumnName).ToString)
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure. Each failure shows a message and,
    ''' for field checks, moves focus to that control; only a True result lets the caller save.
    ''' </summary>
    Private Function ValidateSave() As Boolean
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
        ' Counts current rows only, so a grid whose rows were all deleted counts as empty and
        ' blocks the save.
        If DataTable1.Select("", "", DataViewRowState.CurrentRows).Length = 0 Then
            MsgBox("หากไม่มีข้อมูล D/O จะไม่สามารถบันทึกได้")
            Return False
        End If
        ' When IS_YEARMONTH_LOCKED reports the invoice date's period as locked, saving is refused,
        ' whether the invoice is new or not.
        If IS_YEARMONTH_LOCKED(TbxINV_DATE.Text.Trim) Then
            MsgBox("LOCK แล้วแก้ไขไม่ได้")
            Return False
        End If
        ' The credit and validity checks apply only to new invoices, so saving an existing one
        ' skips them.
        If NewInvoice Then
            ' A credit line of 0 or less turns this check off. Otherwise the balance plus the
            ' grid's amount total plus VAT must not exceed the line. With a line of 100000 and a
            ' balance of 90000, an amount of 8000 with VAT 560 totals 98560 and passes. An amount
            ' of 10000 with VAT 700 totals 100700 and fails.
            If Val(TbxCreditLine.EditValue.ToString) > 0 And Val(TbxCreditBalance.EditValue.ToString) + Val(GridView1.Columns("INV_AMT").SummaryItem.SummaryValue) + Val(TbxVAT_AMT.Text) > Val(TbxCreditLine.EditValue.ToString) Then
                MsgBox("ไม่สามารถบันทึกข้อมูลได้ เกินยอดเครดิตแล้ว")
                Return False
            End If

            Dim aToday As String
            Dim nDay, nMonth, nYear As Integer
            nMonth = Date.Today.Month.ToString
            nYear = Date.Today.Year.ToString(New Globalization.CultureInfo("en-US"))
            nDay = Date.Today.Day.ToString
            aToday = nDay & "/" & nMonth & "/" & nYear

            ' Both dates pass through ThDate2DBDate and are parsed with en-US rules; text that
            ' cannot be parsed throws here instead of returning False.
            Dim dInvoiceDate As Date = Date.Parse(ThDate2DBDate(TbxINV_DATE.Text), New Globalization.CultureInfo("en-US"))
            Dim ValidityDate As Date = Date.Parse(ThDate2DBDate(TbxValidityDate.Text), New Globalization.CultureInfo("en-US"))

            ' An invoice dated exactly on the validity date is still accepted; only a later date
            ' is refused.
            If dInvoiceDate > ValidityDate Then
                MessageBox.Show("วันที่เกิน validity date ไม่สามารถออก invoice ได้")
                Return False
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Writes the whole invoice in one transaction on the shared sqlconn and returns True only
    ''' after the commit. Any exception shows its message, skips the commit and returns False. The
    ''' Finally close runs on both paths, and closing with the transaction still open rolls it back.
    ''' </summary>
    Private Function SaveData() As Boolean
        Dim nResult As Boolean = False
        Try
            sqlconn.Open()

            Dim cmd As SqlCommand
            Dim sqlTransaction As SqlTransaction
            ' Every command below is bound to this transaction, since a command on this connection
            ' without it is refused while the transaction is open.
            sqlTransaction = sqlconn.BeginTransaction()
            Dim command As SqlCommand = sqlconn.CreateCommand()
            command.CommandType = CommandType.StoredProcedure
            command.CommandText = "[CSP10S_HEADER]"
            command.Transaction = sqlTransaction
            command.Parameters.AddWithValue("@P_INVS_NO", TbxINV_NO.Text.Trim)
            command.Parameters.AddWithValue("@P_INV_DATE", ThDate2DBDate(TbxINV_DATE.Text))
            command.Parameters.AddWithValue("@P_CONTRACT_NO", "")
            command.Parameters.AddWithValue("@P_ORDER_NO", "")
            command.Parameters.AddWithValue("@P_DUE_DATE", ParamText(ThDate2DBDate(TbxDUE_DATE.Text)))
            command.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            command.Parameters.AddWithValue("@P_CREDIT", IIf(TbxCREDIT.Text.Trim = "", 0, TbxCREDIT.Text.Trim))
            command.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked = True, "*", DBNull.Value))
            command.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
            command.Parameters.AddWithValue("@P_MC_LINE", CboLine.Text.ToString)
            command.Parameters.AddWithValue("@P_VAT_NO", IIf(TbxVat_NO.Text.Trim = "", DBNull.Value, TbxVat_NO.Text.Trim))
            command.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
            command.Parameters.AddWithValue("@P_TOTAL_WT", GridView1.Columns("OLD_WT").SummaryItem.SummaryValue)
            command.Parameters.AddWithValue("@P_TOTAL_QTY", GridView1.Columns("OLD_QTY").SummaryItem.SummaryValue)
            command.Parameters.AddWithValue("@P_TOTAL_AMT", GridView1.Columns("INV_AMT").SummaryItem.SummaryValue)
            command.Parameters.AddWithValue("@P_VAT_AMT", CDec(TbxVAT_AMT.Text))
            command.Parameters.AddWithValue("@USER_ID", LoginUser)
            ' The header procedure hands back the assigned invoice number and VAT number through
            ' these outputs. They are written into the text boxes, so every later call in this
            ' transaction, and the report, use them. For this reason the header call must run
            ' first.
            command.Parameters.Add("@OUT_INVS_NO", SqlDbType.VarChar, 255)
            command.Parameters("@OUT_INVS_NO").Direction = ParameterDirection.Output
            command.Parameters.Add("@OUT_VAT_NO", SqlDbType.VarChar, 255)
            command.Parameters("@OUT_VAT_NO").Direction = ParameterDirection.Output
            command.ExecuteNonQuery()
            TbxINV_NO.Text = command.Parameters("@OUT_INVS_NO").Value
            TbxVat_NO.Text = command.Parameters("@OUT_VAT_NO").Value
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSP10S_INV]"
            cmd.Transaction = sqlTransaction
            cmd.Parameters.AddWithValue("@P_INVS_NO", TbxINV_NO.Text.Trim)
            cmd.Parameters.AddWithValue("@P_INV_DATE", ThDate2DBDate(TbxINV_DATE.Text))
            cmd.Parameters.AddWithValue("@P_CREDIT", IIf(TbxCREDIT.Text.Trim = "", 0, TbxCREDIT.Text.Trim))
            cmd.Parameters.AddWithValue("@P_DUE_DATE", ParamText(ThDate2DBDate(TbxDUE_DATE.Text)))
            cmd.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            cmd.Parameters.AddWithValue("@P_CUST_NAME", ParamText(TbxCUST_NAME.Text.Trim))
            cmd.Parameters.AddWithValue("@P_VAT_NO", IIf(TbxVat_NO.Text.Trim = "", DBNull.Value, TbxVat_NO.Text.Trim))
            cmd.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
            cmd.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked = True, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@P_VAT_RATE", TbxVAT_RATE.EditValue)
            ' These per-group parameters are declared once and filled inside the loop, so one
            ' command object is reused for each delivery order.
            cmd.Parameters.Add("@P_INV_NO", SqlDbType.VarChar, 50)
            cmd.Parameters.Add("@P_M_CODE", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@P_ITEM", SqlDbType.Int)
            cmd.Parameters.Add("@P_TOTAL_QTY", SqlDbType.VarChar, 50)
            cmd.Parameters.Add("@P_TOTAL_WT", SqlDbType.VarChar, 50)
            cmd.Parameters.Add("@P_INV_AMT", SqlDbType.VarChar, 50)
            cmd.Parameters.Add("@P_VAT_AMT", SqlDbType.VarChar, 50)
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            Dim TMP_INV As String = ""
            For Each ROW As DataRow In DataTable1.Rows
                If ROW.RowState = DataRowState.Deleted Then Continue For
                ' A call is made only when DO_NO differs from the previous non-deleted row, giving
                ' one call per run of equal DO_NO values. Rows of one delivery order must
                ' therefore sit next to each other, or that order is sent once per run. The group
                ' totals themselves are summed over the whole table.
                If TMP_INV <> ROW("DO_NO").ToString Then ' INV เวียน
                    cmd.Parameters("@P_INV_NO").Value = IIf(ROW("DO_NO").ToString = "", DBNull.Value, ROW("DO_NO"))
                    cmd.Parameters("@P_M_CODE").Value = IIf(ROW("MAT_CODE").ToString = "", DBNull.Value, ROW("MAT_CODE"))
                    cmd.Parameters("@P_ITEM").Value = IIf(ROW("INV_ITEM").ToString = "", DBNull.Value, ROW("INV_ITEM"))
                    cmd.Parameters("@P_TOTAL_QTY").Value = GetGroupSummaryColumn(DataTable1, "DO_QTY", "DO_NO", ROW("DO_NO").ToString)
                    cmd.Parameters("@P_TOTAL_WT").Value = GetGroupSummaryColumn(DataTable1, "DO_WT", "DO_NO", ROW("DO_NO").ToString)
                    cmd.Parameters("@P_INV_AMT").Value = IIf(ROW("INV_AMT").ToString = "", DBNull.Value, ROW("INV_AMT"))
                    cmd.Parameters("@P_INV_AMT").Value = GetGroupSummaryColumn(DataTable1, "INV_AMT", "DO_NO", ROW("DO_NO").ToString)
                    ' The group's VAT is 7 percent of its amount, formatted as text with two
                    ' decimals. For example, an amount of 150 gives 10.5, sent as "10.50".
                    cmd.Parameters("@P_VAT_AMT").Value = Format((Convert.ToDouble(GetGroupSummaryColumn(DataTable1, "INV_AMT", "DO_NO", ROW("DO_NO").ToString)) / 100) * 7, "0.00")
                    cmd.ExecuteNonQuery()

                    TMP_INV = ROW("DO_NO").ToString
                End If
            Next

            ' The detail procedure runs once per non-deleted row. Each call carries the header
            ' totals along with that row's item, pack, material, quantity, weight, price and
            ' amount, and empty cells are sent as DBNull.
            Dim command_DT As SqlCommand
            command_DT = sqlconn.CreateCommand
            command_DT.CommandType = CommandType.StoredProcedure
            command_DT.CommandText = "[CSP10S_DETAIL]"
            command_DT.Transaction = sqlTransaction
            command_DT.Parameters.AddWithValue("@P_INVS_NO", TbxINV_NO.Text.Trim)
            command_DT.Parameters.Add("@P_INV_NO", SqlDbType.VarChar, 50)
            command_DT.Parameters.AddWithValue("@P_INV_DATE", ThDate2DBDate(TbxINV_DATE.Text))
            command_DT.Parameters.AddWithValue("@P_CREDIT", IIf(TbxCREDIT.Text.Trim = "", 0, TbxCREDIT.Text.Trim))
            command_DT.Parameters.AddWithValue("@P_DUE_DATE", ParamText(ThDate2DBDate(TbxDUE_DATE.Text)))
            command_DT.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            command_DT.Parameters.AddWithValue("@P_CUST_NAME", ParamText(TbxCUST_NAME.Text.Trim))
            command_DT.Parameters.AddWithValue("@P_VAT_NO", IIf(TbxVat_NO.Text.Trim = "", DBNull.Value, TbxVat_NO.Text.Trim))
            command_DT.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
            command_DT.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked = True, "*", DBNull.Value))
            command_DT.Parameters.AddWithValue("@P_VAT_RATE", TbxVAT_RATE.EditValue)
            command_DT.Parameters.AddWithValue("@P_TOTAL_QTY", GridView1.Columns("OLD_QTY").SummaryItem.SummaryValue)
            command_DT.Parameters.AddWithValue("@P_TOTAL_WT", GridView1.Columns("OLD_WT").SummaryItem.SummaryValue)
            command_DT.Parameters.AddWithValue("@P_INV_AMT", GridView1.Columns("INV_AMT").SummaryItem.SummaryValue)
            command_DT.Parameters.AddWithValue("@P_VAT_AMT", CDec(TbxVAT_AMT.Text))
            command_DT.Parameters.Add("@P_ITEM", SqlDbType.Int)
            command_DT.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar, 255)
            command_DT.Parameters.Add("@P_M_CODE", SqlDbType.VarChar, 255)
            command_DT.Parameters.Add("@P_INV_QTY", SqlDbType.Decimal)
            command_DT.Parameters.Add("@P_INV_WT", SqlDbType.Decimal)
            command_DT.Parameters.Add("@P_PRICE", SqlDbType.Decimal)
            command_DT.Parameters.Add("@P_AMOUNT", SqlDbType.Decimal)
            command_DT.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            For Each ROW As DataRow In DataTable1.Rows
                If ROW.RowState = DataRowState.Deleted Then Continue For
                command_DT.Parameters("@P_ITEM").Value = ROW("ITEM")
                command_DT.Parameters("@P_INV_NO").Value = IIf(ROW("DO_NO").ToString = "", DBNull.Value, ROW("DO_NO"))
                command_DT.Parameters("@P_PACK_NO").Value = IIf(ROW("PACK_NO").ToString = "", DBNull.Value, ROW("PACK_NO"))
                command_DT.Parameters("@P_M_CODE").Value = IIf(ROW("MAT_CODE").ToString = "", DBNull.Value, ROW("MAT_CODE"))
                command_DT.Parameters("@P_INV_QTY").Value = IIf(ROW("OLD_QTY").ToString = "", DBNull.Value, ROW("OLD_QTY"))
                command_DT.Parameters("@P_INV_WT").Value = IIf(ROW("OLD_WT").ToString = "", DBNull.Value, ROW("OLD_WT"))
                command_DT.Parameters("@P_PRICE").Value = IIf(ROW("PRICE").ToString = "", DBNull.Value, ROW("PRICE"))
                command_DT.Parameters("@P_AMOUNT").Value = IIf(ROW("INV_AMT").ToString = "", DBNull.Value, ROW("INV_AMT"))
                command_DT.ExecuteNonQuery()
            Next

            ' LOCK1_SAVE is called once per non-deleted row with its DO_NO and type "1", so a
            ' delivery order spanning several rows is sent once per row.
            Dim command_LOCK As SqlCommand
            command_LOCK = sqlconn.CreateCommand
            command_LOCK.CommandType = CommandType.StoredProcedure
            command_LOCK.CommandText = "[LOCK1_SAVE]"
            command_LOCK.Transaction = sqlTransaction
            command_LOCK.Parameters.Add("@P_INV_NO", SqlDbType.VarChar, 50)
            command_LOCK.Parameters.AddWithValue("@P_INV_TYPE", "1")
            command_LOCK.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            For Each ROW As DataRow In DataTable1.Rows
                If ROW.RowState = DataRowState.Deleted Then Continue For
                command_LOCK.Parameters("@P_INV_NO").Value = ROW("DO_NO")
                command_LOCK.ExecuteNonQuery()
            Next

            ' The VAT procedure runs last, after all group and detail rows for this invoice number
            ' have been written in the same transaction.
            Dim sql As SqlCommand
            sql = sqlconn.CreateCommand
            sql.CommandType = CommandType.StoredProcedure
            sql.CommandText = "[CSP10S_FIX_VAT]"
            sql.Transaction = sqlTransaction
            sql.Parameters.AddWithValue("@P_INVS_NO", TbxINV_NO.Text.Trim)
            sql.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sql.ExecuteNonQuery()

            sqlTransaction.Commit()
            nResult = True
            ' Disabling the save button after a successful commit stops the same form from being
            ' saved a second time.
            BtnSave.Enabled = False
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
        Return nResult
    End Function

    ''' <summary>
    ''' Needs an invoice number, which SaveData fills in after a save. Free-zone invoices use the
    ''' two-line form with parameter InvNo and are only shown. Other invoices use the same form
    ''' unless the customer's SPC_TWOLINE column is "Y", in which case the report is also printed.
    ''' </summary>
    Private Sub ViewReport()
        If TbxINV_NO.Text.Trim() = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อน")
            Return
        End If

        If IS_FREEZONE Then
            ' Only this branch clears and refreshes the viewer before a new report is loaded.
            ReportViewerMini1.ClearReport()
            ReportViewerMini1.Refresh()
            ReportViewerMini1.InitReport(New CSP10S_2L_FORM)
            ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim())
            ReportViewerMini1.ViewReport()
        Else
            If LueCUST_CODE.GetColumnValue("SPC_TWOLINE") = "Y" Then
                ' One specific customer code selects a separate layout, whose parameter is named
                ' INVS_NO rather than InvNo.
                If LueCUST_CODE.EditValue = "TTAT" Then
                    ReportViewerMini1.InitReport(New CSP10S_2L_TTAT_FORM)
                    ReportViewerMini1.AddParameterWithValue("INVS_NO", TbxINV_NO.Text.Trim())
                    ReportViewerMini1.ViewReport()
                    ReportViewerMini1.PrintReport()
                Else
                    ReportViewerMini1.InitReport(New CSP10S_2L_FORM)
                    ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim())
                    ReportViewerMini1.ViewReport()
                    ReportViewerMini1.PrintReport()
                End If

            Else
                ReportViewerMini1.InitReport(New CSP10S_2L_FORM)
                ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim())
                ReportViewerMini1.ViewReport()

            End If
        End If
    End Sub

End Class
