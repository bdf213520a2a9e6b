' Validates and saves an invoice built from the D/O rows in DataTable1, then picks which invoice
' report to show. ValidateSave stops at the first failed check. It checks the required header
' fields, that at least one row exists, and that the invoice month is not locked; for a new
' invoice it also checks the credit limit and the validity date. SaveData does none of these
' checks itself and writes everything in one transaction on the shared sqlconn. ViewReport reads
' the sale type back from the database and picks single-page or multi-item layouts by free-zone
' setting, customer line format and row count.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns

Partial Public Class CSP10D
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The checks run in a fixed order and return False at the first failure. The field checks also
    ''' move focus to the offending control; the row, lock, credit and validity checks only show a
    ''' message.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        ' Only an exactly empty string fails here, so a field holding just spaces passes.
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

        ' A lookup or radio group with nothing selected has EditValue Nothing, which is what these
        ' two checks catch.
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

        ' An invoice with no D/O rows cannot be saved, so SaveData never receives an empty table
        ' from a passing validation.
        If DataTable1.Rows.Count = 0 Then
            MsgBox("หากไม่มีข้อมูล D/O จะไม่สามารถบันทึกได้")
            Return False
        End If

        ' The lock check uses the trimmed invoice date, so a locked period blocks saving for new
        ' and existing invoices alike.
        If IS_YEARMONTH_LOCKED(TbxINV_DATE.Text.Trim) Then
            MsgBox("LOCK แล้วแก้ไขไม่ได้")
            Return False
        End If

        ' The credit and validity checks apply only to new invoices; editing an existing one skips
        ' both.
        If NewInvoice Then
            If Val(TbxCreditLine.EditValue.ToString) > 0 And Val(TbxCreditBalance.EditValue.ToString) + Val(GridView1.Columns("INV_AMT").SummaryItem.SummaryValue) + Val(TbxVAT_AMT.Text) > Val(TbxCreditLine.EditValue.ToString) Then
                MsgBox("ไม่สามารถบันทึกข้อมูลได้ เกินยอดเครดิตแล้ว")
                Return False
            End If

            ' check not over validity date
            Dim strDate As String
            Dim firstDay, month, year As Integer
            month = Date.Today.Month.ToString
            year = Date.Today.Year.ToString(New System.Globalization.CultureInfo("en-US"))
            firstDay = Date.Today.Day.ToString
            strDate = firstDay & "/" & month & "/" & year
            ' Both dates go through ThDate2DBDate and are parsed with the en-US culture. A text
            ' that does not parse makes Date.Parse throw out of this function, since there is no
            ' Try here.
            Dim thaiDateStart As DateTime = Date.Parse(ThDate2DBDate(TbxINV_DATE.Text), New System.Globalization.CultureInfo("en-US"))
            Dim thaiDateEnd As DateTime = Date.Parse(ThDate2DBDate(TbxValidityDate.Text), New System.Globalization.CultureInfo("en-US"))

            ' Only an invoice date strictly after the validity date is rejected; the same day
            ' passes.
            If thaiDateStart > thaiDateEnd Then
                MessageBox.Show("วันที่เกิน validity date ไม่สามารถออก invoice ได้")
                Return False
            End If
        End If

        Return True
    End Function

    Private Sub saveCSP10D()
        Dim dbb As Boolean = False
    End Sub

    Private Function SaveData() As Boolean
        ' Up to 12 rows are saved with one call whose parameters have 12 fixed row slots. From 13
        ' rows on, the code calls a header procedure and then a detail procedure once per row.
        Dim blnSaved As Boolean = False
        'Single Item
        If DataTable1.Rows.Count <= 12 Then
            Try

                ' The connection is opened here and closed in Finally on every path. Each command
                ' below must use sqlTrans, because a command on a connection with an open
                ' transaction has to be enlisted in it.
                sqlconn.Open()
                Dim sqlTrans As SqlTransaction = sqlconn.BeginTransaction()
                Dim sqlCommandLock As SqlCommand
                Dim sqlCommand As SqlCommand = sqlconn.CreateCommand()
                sqlCommand.CommandType = CommandType.StoredProcedure
                sqlCommand.CommandText = "[CSP10D_SAVE]"
                sqlCommand.Transaction = sqlTrans

                ' Header values come straight from the form. The quantity, weight and amount
                ' totals are GridView1 column summaries, so they are whatever the grid footer
                ' holds when this runs.
                sqlCommand.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
                sqlCommand.Parameters.AddWithValue("@P_INV_DATE", ThDate2DBDate(TbxINV_DATE.Text))
                sqlCommand.Parameters.AddWithValue("@P_M_CODE", ParamText(TbxMAT_CODE.Text))
                sqlCommand.Parameters.AddWithValue("@P_ORDER_NO", ParamText(TbxORDER_NO.Text))
                sqlCommand.Parameters.AddWithValue("@P_TERM", ParamText(TbxCREDIT.Text))
                sqlCommand.Parameters.AddWithValue("@P_DUE_DATE", ParamText(ThDate2DBDate(TbxDUE_DATE.Text)))
                sqlCommand.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
                sqlCommand.Parameters.AddWithValue("@P_CUST_NAME", ParamText(TbxCUST_NAME.Text.Trim))
                sqlCommand.Parameters.AddWithValue("@P_INV_RUNNING", ParamText(TbxRUNNING.Text))
                sqlCommand.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
                ' A ticked flag is sent as "*" and an unticked one as a database NULL.
                sqlCommand.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked, "*", DBNull.Value))
                sqlCommand.Parameters.AddWithValue("@P_SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked, "*", DBNull.Value))
                sqlCommand.Parameters.AddWithValue("@P_VAT_RATE", TbxVAT_RATE.EditValue)
                sqlCommand.Parameters.AddWithValue("@P_TOTAL_QTY", GridView1.Columns("OLD_QTY").SummaryItem.SummaryValue)
                sqlCommand.Parameters.AddWithValue("@P_TOTAL_WT", GridView1.Columns("OLD_WT").SummaryItem.SummaryValue)
                sqlCommand.Parameters.AddWithValue("@P_INV_AMT", GridView1.Columns("INV_AMT").SummaryItem.SummaryValue)
                ' CType throws on a VAT text that is not numeric. The Catch then shows the message
                ' and nothing is committed.
                sqlCommand.Parameters.AddWithValue("@P_VAT_AMT", CType(TbxVAT_AMT.Text, Decimal))


                ' This declares all 60 slot parameters, five per row for rows 01 to 12, named with
                ' a two-digit suffix that matches the format used when filling them.
                For iRow As Integer = 1 To 12
                    sqlCommand.Parameters.Add("@P_PACK_NO_" & iRow.ToString("00"), SqlDbType.VarChar, 50)
                    sqlCommand.Parameters.Add("@P_INV_QTY_" & iRow.ToString("00"), SqlDbType.Decimal)
                    sqlCommand.Parameters.Add("@P_INV_WT_" & iRow.ToString("00"), SqlDbType.Decimal)
                    sqlCommand.Parameters.Add("@P_PRICE_" & iRow.ToString("00"), SqlDbType.Decimal)
                    sqlCommand.Parameters.Add("@P_AMOUNT_" & iRow.ToString("00"), SqlDbType.Decimal)
                Next

                ' Every slot starts as DBNull so slots without a row reach the procedure as NULL.
                ' A parameter whose Value is left unset would not be sent at all.
                For iRow As Integer = 1 To 12
                    Dim strDataRow = iRow.ToString("00")
                    sqlCommand.Parameters("@P_PACK_NO_" & strDataRow).Value = DBNull.Value
                    sqlCommand.Parameters("@P_INV_QTY_" & strDataRow).Value = DBNull.Value
                    sqlCommand.Parameters("@P_INV_WT_" & strDataRow).Value = DBNull.Value
                    sqlCommand.Parameters("@P_PRICE_" & strDataRow).Value = DBNull.Value
                    sqlCommand.Parameters("@P_AMOUNT_" & strDataRow).Value = DBNull.Value
                Next

                ' Each row fills the slot chosen by its ITEM value, not by its position in the
                ' table. An ITEM outside 1 to 12 names a parameter that does not exist, so the
                ' lookup throws and the save fails without committing.
                For Each oRow As DataRow In DataTable1.Rows
                    ' Example: ITEM "3" gives Val 3, formatted "03", so that row fills
                    ' @P_PACK_NO_03 through @P_AMOUNT_03.
                    Dim strDataRow = Val(oRow.Item("ITEM")).ToString("00")
                    sqlCommand.Parameters("@P_PACK_NO_" & strDataRow).Value = oRow.Item("PACK_NO")
                    sqlCommand.Parameters("@P_INV_QTY_" & strDataRow).Value = oRow.Item("OLD_QTY")
                    sqlCommand.Parameters("@P_INV_WT_" & strDataRow).Value = oRow.Item("OLD_WT")
                    sqlCommand.Parameters("@P_PRICE_" & strDataRow).Value = oRow.Item("PRICE")
                    sqlCommand.Parameters("@P_AMOUNT_" & strDataRow).Value = oRow.Item("INV_AMT")
                Next

                sqlCommand.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                sqlCommand.Parameters.Add("@OUT_INV_RUNNING", SqlDbType.VarChar, 255)
                sqlCommand.Parameters("@OUT_INV_RUNNING").Direction = ParameterDirection.Output
                sqlCommand.ExecuteNonQuery()
                ' The procedure returns the running number through the output parameter, and it is
                ' shown back in TbxRUNNING.
                TbxRUNNING.Text = sqlCommand.Parameters("@OUT_INV_RUNNING").Value


                ' The lock record for this invoice, with type "1", is written in the same
                ' transaction, so the invoice and its lock entry commit together or not at all.
                sqlCommandLock = sqlconn.CreateCommand()
                sqlCommandLock.CommandType = CommandType.StoredProcedure
                sqlCommandLock.CommandText = "[LOCK1_SAVE]"
                sqlCommandLock.Transaction = sqlTrans
                sqlCommandLock.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
                sqlCommandLock.Parameters.AddWithValue("@P_INV_TYPE", "1")
                sqlCommandLock.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                sqlCommandLock.ExecuteNonQuery()
                ' If either procedure throws, Commit is never reached. Closing the connection in
                ' Finally then ends it with the transaction uncommitted.
                sqlTrans.Commit()

                blnSaved = True

                ' After a successful save the Save button is disabled, so the same invoice cannot
                ' be submitted again from this form until something re-enables it.
                BtnSave.Enabled = False

                MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                ' Any failure, from parameter conversion through the procedures, lands here;
                ' blnSaved stays False.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                sqlconn.Close()
            End Try
        Else
            'Multiple Item
            Try

                sqlconn.Open()
                Dim sqlTrans As SqlTransaction = sqlconn.BeginTransaction()
                Dim sqlCommandLock As SqlCommand

                Dim sqlCommand As SqlCommand = sqlconn.CreateCommand()
                sqlCommand.CommandType = CommandType.StoredProcedure
                ' The header procedure gets the same header values and totals as the single-call
                ' path but no row slots; rows follow through the detail procedure.
                sqlCommand.CommandText = "[CSP10D_MULTI_SAVE_HEADER]"
                sqlCommand.Transaction = sqlTrans

                sqlCommand.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
                sqlCommand.Parameters.AddWithValue("@P_INV_DATE", ThDate2DBDate(TbxINV_DATE.Text))
                sqlCommand.Parameters.AddWithValue("@P_M_CODE", ParamText(TbxMAT_CODE.Text))
                sqlCommand.Parameters.AddWithValue("@P_ORDER_NO", ParamText(TbxORDER_NO.Text))
                sqlCommand.Parameters.AddWithValue("@P_TERM", ParamText(TbxCREDIT.Text))
                sqlCommand.Parameters.AddWithValue("@P_DUE_DATE", ParamText(ThDate2DBDate(TbxDUE_DATE.Text)))
                sqlCommand.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
                sqlCommand.Parameters.AddWithValue("@P_CUST_NAME", ParamText(TbxCUST_NAME.Text.Trim))
                sqlCommand.Parameters.AddWithValue("@P_INV_RUNNING", ParamText(TbxRUNNING.Text))
                sqlCommand.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
                sqlCommand.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked, "*", DBNull.Value))
                sqlCommand.Parameters.AddWithValue("@P_SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked, "*", DBNull.Value))
                sqlCommand.Parameters.AddWithValue("@P_VAT_RATE", TbxVAT_RATE.EditValue)
                sqlCommand.Parameters.AddWithValue("@P_TOTAL_QTY", GridView1.Columns("OLD_QTY").SummaryItem.SummaryValue)
                sqlCommand.Parameters.AddWithValue("@P_TOTAL_WT", GridView1.Columns("OLD_WT").SummaryItem.SummaryValue)
                sqlCommand.Parameters.AddWithValue("@P_INV_AMT", GridView1.Columns("INV_AMT").SummaryItem.SummaryValue)
                sqlCommand.Parameters.AddWithValue("@P_VAT_AMT", CType(TbxVAT_AMT.Text, Decimal))

                sqlCommand.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                sqlCommand.Parameters.Add("@OUT_INV_RUNNING", SqlDbType.VarChar, 255)
                sqlCommand.Parameters("@OUT_INV_RUNNING").Direction = ParameterDirection.Output
                sqlCommand.ExecuteNonQuery()
                ' As in the single-call path, the returned running number replaces the text box
                ' value.
                TbxRUNNING.Text = sqlCommand.Parameters("@OUT_INV_RUNNING").Value


                sqlCommandLock = sqlconn.CreateCommand()
                sqlCommandLock.CommandType = CommandType.StoredProcedure
                sqlCommandLock.CommandText = "[LOCK1_SAVE]"
                sqlCommandLock.Transaction = sqlTrans
                sqlCommandLock.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
                sqlCommandLock.Parameters.AddWithValue("@P_INV_TYPE", "1")
                sqlCommandLock.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                ' Here the lock record is written after the header and before the rows, all under
                ' the same transaction.
                sqlCommandLock.ExecuteNonQuery()

                ' One detail command is built once and executed once per row, with only its row
                ' parameter values replaced each time.
                Dim sqlCommandDetail As SqlCommand = sqlconn.CreateCommand()
                sqlCommandDetail.CommandType = CommandType.StoredProcedure
                sqlCommandDetail.CommandText = "[CSP10D_MULTI_SAVE_DETAIL]"
                sqlCommandDetail.Transaction = sqlTrans

                sqlCommandDetail.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
                sqlCommandDetail.Parameters.AddWithValue("@P_INV_DATE", ThDate2DBDate(TbxINV_DATE.Text))
                sqlCommandDetail.Parameters.AddWithValue("@P_TERM", ParamText(TbxCREDIT.Text))
                sqlCommandDetail.Parameters.AddWithValue("@P_DUE_DATE", ParamText(ThDate2DBDate(TbxDUE_DATE.Text)))
                sqlCommandDetail.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
                sqlCommandDetail.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
                sqlCommandDetail.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked, "*", DBNull.Value))
                sqlCommandDetail.Parameters.AddWithValue("@P_SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked, "*", DBNull.Value))

                sqlCommandDetail.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                ' The row parameters are declared without values; the loop below assigns all six
                ' before every execution.
                sqlCommandDetail.Parameters.Add("@P_ITEM", SqlDbType.Decimal)
                sqlCommandDetail.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
                sqlCommandDetail.Parameters.Add("@P_INV_QTY", SqlDbType.Decimal)
                sqlCommandDetail.Parameters.Add("@P_INV_WT", SqlDbType.Decimal)
                sqlCommandDetail.Parameters.Add("@P_PRICE", SqlDbType.Decimal)
                sqlCommandDetail.Parameters.Add("@P_AMOUNT", SqlDbType.Decimal)

                ' Example: 15 rows lead to 15 detail calls, each carrying that row's ITEM, so rows
                ' beyond 12 are not limited by slot count.
                For Each oRow As DataRow In DataTable1.Rows
                    sqlCommandDetail.Parameters("@P_ITEM").Value = oRow.Item("ITEM")
                    sqlCommandDetail.Parameters("@P_PACK_NO").Value = oRow.Item("PACK_NO")
                    sqlCommandDetail.Parameters("@P_INV_QTY").Value = oRow.Item("OLD_QTY")
                    sqlCommandDetail.Parameters("@P_INV_WT").Value = oRow.Item("OLD_WT")
                    sqlCommandDetail.Parameters("@P_PRICE").Value = oRow.Item("PRICE")
                    sqlCommandDetail.Parameters("@P_AMOUNT").Value = oRow.Item("INV_AMT")
                    sqlCommandDetail.ExecuteNonQuery()
                Next

                ' The commit covers the header, the lock and every detail row; a failure on any
                ' row leaves all of them uncommitted.
                sqlTrans.Commit()

                blnSaved = True

                BtnSave.Enabled = False

                MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                sqlconn.Close()
            End Try

        End If
        ' True only when a commit was reached on either path.
        Return blnSaved
    End Function

    ''' <summary>
    ''' Shows the printed invoice for the current invoice number. It chooses the main report for
    ''' ReportViewerMini1 and, for multi-item layouts, an attachment report for ReportViewerMini2,
    ''' showing XtraTabPage3 only when that attachment exists.
    ''' </summary>
    Private Sub ViewReport()
        'Check ว่าเป็น Multiple Item หรือ ไม่

        Dim sqlCommand As SqlCommand
        Dim sqlDataReader As SqlDataReader
        Dim getSaleType As Integer
        ' Without an invoice number there is nothing to look up or pass to the reports.
        If TbxINV_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อน")
            Exit Sub
        End If

        Try
            sqlconn.Open()
            sqlCommand = sqlconn.CreateCommand
            ' The sale type comes from the CS_DO row whose DO_NO equals the invoice number. With
            ' the LEFT JOIN, an invoice with no such row still returns a row, but SALE_TYPE is
            ' NULL.
            sqlCommand.CommandText = " SELECT I.INV_NO,D.DO_NO,D.SALE_TYPE " & vbCrLf &
                " FROM CS_INVOICE I LEFT JOIN CS_DO D ON I.INV_NO = D.DO_NO  " & vbCrLf &
                " WHERE I.INV_NO = @INV_NO  "
            sqlCommand.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
            sqlDataReader = sqlCommand.ExecuteReader()
            ' Only the first row is read. A missing row or a NULL sale type leaves getSaleType at
            ' 0, which never matches the multi-item test below.
            If sqlDataReader.Read AndAlso Not IsDBNull(sqlDataReader("SALE_TYPE")) Then
                getSaleType = sqlDataReader("SALE_TYPE").ToString
            End If
        Catch ex As Exception
            ' A failed lookup only shows the message. The layout is then chosen with getSaleType
            ' still 0, that is by row count alone.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Free-zone mode is checked before the customer's line format and has its own set of
        ' report classes.
        If IS_FREEZONE Then
            ' Sale type 3 with the multi-item box ticked forces the multi-item layout and
            ' attachment, whatever the row count.
            If getSaleType = 3 And ChkMultipleItemFlag.Checked = True Then
                ReportViewerMini1.InitReport(New CSP10D_2L_FORM_BRIVAVIO_MULTIITEM)
                ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                ReportViewerMini1.ViewReport()
                XtraTabPage3.PageVisible = True
                ReportViewerMini2.InitReport(New CSP10D2L_MULTIITEM_ATTACH_BRIVAVIO)
                ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                ReportViewerMini2.ViewReport()
            Else
                ' The free-zone single-page layout takes up to 6 rows; 7 or more switch to the
                ' multi-item form with its attachment.
                If DataTable1.Rows.Count <= 6 Then
                    ReportViewerMini1.InitReport(New CSP10D_2L_FORM_BRIVAVIO)
                    ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini1.ViewReport()
                    ' This branch also sends the report to print straight after viewing it.
                    ReportViewerMini1.PrintReport()
                    ' Without an attachment report the second tab is hidden so an older attachment
                    ' is not left visible.
                    XtraTabPage3.PageVisible = False
                Else
                    ReportViewerMini1.InitReport(New CSP10D_2L_FORM_BRIVAVIO_MULTIITEM)
                    ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini1.ViewReport()
                    XtraTabPage3.PageVisible = True
                    ReportViewerMini2.InitReport(New CSP10D2L_MULTIITEM_ATTACH_BRIVAVIO)
                    ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini2.ViewReport()
                End If
            End If

        Else

            'ตรวจสอบลูกค้า 2 บรรทัด ถ้าใช่ให้เรียกคนละแบบฟอร์ม
            If LueCUST_CODE.GetColumnValue("SPC_TWOLINE") = "Y" Then
                ' Customers whose selected lookup row has SPC_TWOLINE equal to "Y" get the
                ' two-line forms, which fit fewer rows per page.
                If getSaleType = 3 And ChkMultipleItemFlag.Checked = True Then
                    ReportViewerMini1.InitReport(New CSP10D_2L_FORM_MULTIITEM)
                    ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini1.ViewReport()
                    ' In this branch the main multi-item report is also printed right away.
                    ReportViewerMini1.PrintReport()
                    XtraTabPage3.PageVisible = True
                    ReportViewerMini2.InitReport(New CSP10D2L_MULTIITEM_ATTACH)
                    ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini2.ViewReport()
                Else
                    ' The two-line single-page form holds up to 6 rows. Example: 8 rows go to
                    ' CSP10D_2L_FORM_MULTIITEM plus the attachment.
                    If DataTable1.Rows.Count <= 6 Then
                        ReportViewerMini1.InitReport(New CSP10D_2L_FORM)
                        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini1.ViewReport()
                        XtraTabPage3.PageVisible = False
                    Else
                        ReportViewerMini1.InitReport(New CSP10D_2L_FORM_MULTIITEM)
                        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini1.ViewReport()
                        XtraTabPage3.PageVisible = True
                        ReportViewerMini2.InitReport(New CSP10D2L_MULTIITEM_ATTACH)
                        ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini2.ViewReport()
                    End If
                End If

            Else
                'ตรวจสอบเอกสาร ตัวนี้เป็น multipleitem หรือไม่
                If getSaleType = 3 And ChkMultipleItemFlag.Checked = True Then
                    ' All other customers use the one-line forms; sale type 3 with the box ticked
                    ' again forces the multi-item layout.
                    ReportViewerMini1.InitReport(New CSP10D_1L_FORM_MULTIITEM)
                    ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini1.ViewReport()
                    XtraTabPage3.PageVisible = True
                    ReportViewerMini2.InitReport(New CSP10D1L_MULTIITEM_ATTACH)
                    ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                    ReportViewerMini2.ViewReport()
                Else
                    ' The one-line single-page form holds up to 12 rows, matching the slot limit
                    ' in SaveData. Example: the same 8 rows that need a multi-item layout for a
                    ' two-line customer fit CSP10D_1L_FORM here, with the tab hidden.
                    If DataTable1.Rows.Count <= 12 Then
                        ReportViewerMini1.InitReport(New CSP10D_1L_FORM)
                        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini1.ViewReport()
                        XtraTabPage3.PageVisible = False
                    Else
                        ReportViewerMini1.InitReport(New CSP10D_1L_FORM_MULTIITEM)
                        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini1.ViewReport()
                        XtraTabPage3.PageVisible = True
                        ReportViewerMini2.InitReport(New CSP10D1L_MULTIITEM_ATTACH)
                        ReportViewerMini2.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
                        ReportViewerMini2.ViewReport()
                    End If
                End If

            End If

        End If

    End Sub

End Class
