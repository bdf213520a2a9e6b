' Loads the invoice form: the VAT rate and customer lookup at setup, then either an existing
' invoice or a delivery order (DO) into the header controls and the item grid. TryLoadInvoice and
' TryLoadDO follow the same path: read one header row, close the connection, call LoadCreditLine,
' set NewInvoice, refill DataTable1 with item lines and finish with CalVATAmount. ReLoadDO repeats
' only the DO item step, using the current price type. All methods share sqlconn; code that uses a
' reader opens it and closes it in Finally, while the adapter fills run against the closed
' connection. InitControl must run first, because CalVATAmount needs TbxVAT_RATE and the DO
' pricing choice reads CPO_FLAG from the customer lookup rows.
Imports System.Data.SqlClient
Imports JALTETRA.DateFunction

Partial Public Class CSP10J
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitControl()
        Me.TbxINV_NO.InitControl(Me.sqlconn, "INV_NO", "CS_INVOICE")
        Me.TbxINV_NO.popupTextbox.BackColor = Color.Azure

        Me.TbxINV_DATE.Text = DateFunction.THDateNow
        ' --------- Load VAT Rate ---------
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            ' TOP 1 has no ORDER BY, so any row may come back if the table holds several; an empty
            ' table leaves TbxVAT_RATE unchanged, and CalVATAmount then treats a zero rate as no
            ' VAT.
            sqlComm.CommandText = "SELECT TOP 1 VAT_RATE FROM CS_VAT_RATE"
            Dim reader As SqlDataReader = sqlComm.ExecuteReader
            If reader.Read Then
                Me.TbxVAT_RATE.Text = reader("VAT_RATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Load Cust lookup
        Try
            ' The connection is closed at this point, and SqlDataAdapter.Fill opens it and closes
            ' it again by itself, so no explicit Open is needed.
            Dim dscadp As New SqlDataAdapter
            dscadp.SelectCommand = Me.sqlconn.CreateCommand()
            ' CPO_FLAG must stay in this list: TryLoadDO and ReLoadDO read it from the selected
            ' lookup row to pick the pricing query.
            dscadp.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME, CPO_FLAG, SPC_TWOLINE FROM CS_CUSTOMER " _
                        & "WHERE CANCEL_FLAG IS NULL " _
                        & "ORDER BY CUST_CODE"
            Dim dt As New DataTable
            dscadp.Fill(dt)

            ' Display and value members are both CUST_CODE, so LoadCreditLine can take the code
            ' from the lookup's Text.
            Me.LueCUST_CODE.Properties.DataSource = dt
            Me.LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            Me.LueCUST_CODE.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Me.ReportViewerMini1.CrystalReportViewer1.DisplayToolbar = False
    End Sub

    ''' <summary>
    ''' Takes the customer code from the lookup's Text, so it must run after the lookup's EditValue
    ''' has been set. An empty code exits and leaves the three credit boxes as they were.
    ''' </summary>
    Private Sub LoadCreditLine()
        If Me.LueCUST_CODE.Text.Trim = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = " select C.CUST_CODE, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CPO_FLAG, C.CREDIT " _
            & " 	, CASE C.SPC_TWOLINE WHEN 'Y' THEN 6 ELSE 12 END NUMRECORD " _
            & " 	, CB.CREDIT_LINE, CB.TOTAL_AMT, CB.VALIDITY_DATE " _
            & " from CS_CUSTOMER C, (select CUST_CODE, MAX(CREDIT_LINE) CREDIT_LINE, SUM(TOTAL_AMT) TOTAL_AMT, CONVERT(VARCHAR(10),MIN(VALIDITY_DATE), 103) VALIDITY_DATE " _
            & " 		from CS_CREDIT_BALANCE " _
            & " 		where CUST_CODE = @CUST_CODE " _
            & " 		group by CUST_CODE) CB " _
            & " where C.CANCEL_FLAG is null   " _
            & " and C.CUST_CODE = @CUST_CODE "
            ' The query uses @CUST_CODE twice; this one parameter supplies both places.
            sqlComm.Parameters.AddWithValue("@CUST_CODE", Me.LueCUST_CODE.Text.Trim)

            Dim reader As SqlDataReader = sqlComm.ExecuteReader
            If reader.Read Then
                Me.TbxCreditLine.Text = reader("CREDIT_LINE").ToString
                Me.TbxCreditBalance.Text = reader("TOTAL_AMT").ToString
                Me.TbxValidityDate.Text = reader("VALIDITY_DATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new entry and disables Save. Only TryLoadDO enables Save again.
    ''' </summary>
    Private Sub ClearControl()
        Me.TbxINV_DATE.Text = DateFunction.THDateNow
        ' Restores the general date mask that TryLoadDO narrows to one month and year. The day
        ' pattern accepts 01–29 (excluding 10 and 20), 10, 20, 30 and 31, but not 00. Month must
        ' be 01–12 and the year four digits.
        Me.TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxMAT_CODE.Text = ""
        Me.TbxORDER_NO.Text = ""
        Me.TbxCREDIT.Text = ""
        Me.TbxDUE_DATE.Text = ""
        Me.LueCUST_CODE.EditValue = Nothing
        Me.TbxCUST_NAME.Text = ""
        Me.RdoPRC_TYPE.EditValue = Nothing
        Me.TbxRUNNING.Text = ""
        Me.ChkCONSIGN_FLAG.Checked = False
        Me.ChkSERVICE_FLAG.Checked = False
        Me.TbxCreditBalance.Text = ""
        Me.TbxCreditLine.Text = ""
        Me.TbxValidityDate.Text = ""
        Me.DataSet1.Clear()
        Me.TbxVAT_AMT.EditValue = 0
        Me.TbxUserID.Text = ""
        Me.TbxUpdateTime.Text = ""

        Me.BtnSave.Enabled = False
        Me.ReportViewerMini1.Refresh()
    End Sub

    ''' <summary>
    ''' Returns True only when the invoice header row is found; the item grid and VAT are loaded
    ''' only in that case. The join INV_NO = DO_NO means an invoice carries the number of the DO it
    ''' came from.
    ''' </summary>
    Private Function TryLoadInvoice(ByVal InvNo As String) As Boolean
        Dim Result As Boolean = False

        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = " SELECT I.INV_NO, CONVERT(VARCHAR(10),I.INV_DATE,103) INV_DATE, I.M_CODE " _
            & " 		, D.ORDER_NO, C.CREDIT, CONVERT(VARCHAR(10),I.DUE_DATE,103) DUE_DATE " _
            & " 		, D.CUST_CODE, C.CUST_NAME, I.BOI, I.PRC_TYPE " _
            & " 		, I.CONSIGN_FLAG, I.SERVICE_FLAG, I.CANCEL_FLAG " _
            & " 		, I.USER_ID, I.UPDATE_DATE " _
            & " 		, (SELECT IW.BILL_NO FROM CS_INVOICE_NEW IW WHERE IW.TRANS_TYPE='1' AND IW.TRANS_NO=I.INV_NO) BILL_NO " _
            & " 		FROM CS_INVOICE I, CS_DO D, CS_CUSTOMER C " _
            & " 		WHERE I.INV_NO = D.DO_NO " _
            & " 		AND D.CUST_CODE = C.CUST_CODE " _
            & " 		AND I.INV_NO = @INV_NO"
            sqlComm.Parameters.AddWithValue("@INV_NO", InvNo)

            Dim reader As SqlDataReader = sqlComm.ExecuteReader
            If reader.Read Then
                ' A billed invoice gets a warning and Save is disabled. This method never enables
                ' Save, so otherwise the button keeps the state set by ClearControl or an earlier
                ' load.
                If reader("BILL_NO").ToString <> "" Then
                    MsgBox("Invoice มีเลขที่ใบวางบิลแล้ว  ไม่สามารถ Print หรือ Save ได้")
                    Me.BtnSave.Enabled = False
                End If
                Me.TbxINV_NO.Text = reader("INV_NO").ToString
                Me.TbxINV_DATE.Text = reader("INV_DATE").ToString
                Me.TbxMAT_CODE.Text = reader("M_CODE").ToString
                Me.TbxORDER_NO.Text = reader("ORDER_NO").ToString
                Me.TbxCREDIT.Text = reader("CREDIT").ToString
                Me.TbxDUE_DATE.Text = reader("DUE_DATE").ToString
                ' Tag holds "LOADING" only while EditValue is assigned from the database, so code
                ' that reacts to the lookup's value change during that assignment can tell it
                ' apart from a user's choice.
                Me.LueCUST_CODE.Tag = "LOADING"
                Me.LueCUST_CODE.EditValue = reader("CUST_CODE")
                Me.LueCUST_CODE.Tag = Nothing
                Me.RdoPRC_TYPE.EditValue = reader("PRC_TYPE")
                Me.TbxRUNNING.Text = reader("BOI").ToString
                ' Flags are stored as "*". Any other value, NULL included (which gives ""), leaves
                ' the box unchecked.
                Me.ChkCONSIGN_FLAG.Checked = IIf(reader("CONSIGN_FLAG").ToString = "*", True, False)
                Me.ChkSERVICE_FLAG.Checked = IIf(reader("SERVICE_FLAG").ToString = "*", True, False)
                Me.TbxUserID.Text = reader("USER_ID").ToString
                Me.TbxUpdateTime.Text = reader("UPDATE_DATE").ToString

                Result = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' ----- Load Credit Line -----
        If Result Then
            ' Runs only after Finally has closed sqlconn, because LoadCreditLine opens the same
            ' connection itself. Opening a connection that is already open would throw.
            Me.LoadCreditLine()

            ' Marks the form as editing an existing invoice, as opposed to TryLoadDO, which sets
            ' True.
            Me.NewInvoice = False

            ' -------------- Load DataGridView ----------------
            Try
                Dim dscadp As New SqlDataAdapter
                dscadp.SelectCommand = Me.sqlconn.CreateCommand()
                ' Only item lines not cancelled in both the invoice and the DO are kept. Weights
                ' are rounded to whole units, and price and amount to two decimals.
                dscadp.SelectCommand.CommandText = " SELECT II.INV_NO, II.ITEM " _
                        & " 		, II.PACK_NO, II.MAT_NO, II.DO_QTY, convert(decimal(19,0), II.DO_WT) DO_WT " _
                        & " 		, II.OLD_QTY, CONVERT(DECIMAL(19,0),II.OLD_WT) OLD_WT " _
                        & "       , CONVERT(DECIMAL(19,2),II.PRICE) PRICE, CONVERT(DECIMAL(19,2),II.INV_AMT) INV_AMT " _
                        & " 		FROM CS_INVOICE_ITEM II, CS_DO_ITEM DI " _
                        & " WHERE II.INV_NO = DI.DO_NO " _
                        & " 	AND II.ITEM = DI.ITEM " _
                        & " 	AND II.INV_NO = @INV_NO " _
                        & "	AND II.CANCEL_FLAG IS NULL " _
                        & " 	AND DI.CANCEL_FLAG IS NULL " _
                        & " ORDER BY II.INV_NO, II.ITEM "
                dscadp.SelectCommand.Parameters.AddWithValue("@INV_NO", InvNo)
                ' Fill adds to existing rows, so the table is cleared first to avoid mixing items
                ' from a previous document.
                Me.DataTable1.Clear()
                dscadp.Fill(Me.DataTable1)

                ' ----- Calculate VAT Amount -----
                Me.CalVATAmount()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        Return Result
    End Function

    ''' <summary>
    ''' Builds a new invoice from a DO of type 1, 2 or 4. It returns False with a message when the
    ''' DO is cancelled or not found. The Return statements inside Try still pass through Finally,
    ''' so the connection is closed.
    ''' </summary>
    Private Function TryLoadDO(ByVal DONo As String) As Boolean
        Dim Result As Boolean = False

        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = " SELECT D.DO_NO, CONVERT(VARCHAR(10),D.DO_DATE,103) DO_DATE, CONVERT(VARCHAR(10),D.OUT_DATE,103) OUT_DATE " _
            & " 	, D.ORDER_NO, C.CREDIT, CONVERT(VARCHAR(10),D.DUE_DATE,103) DUE_DATE " _
            & " 	, D.CUST_CODE, C.CUST_NAME " _
            & " 	, D.CONSIGN_FLAG, D.SERVICE_FLAG, D.CANCEL_FLAG " _
            & " 	, D.USER_ID, CONVERT(VARCHAR(20),D.UPDATE_TIME,13) UPDATE_DATE " _
            & "   , (SELECT LOCK_FLAG FROM CS_INVOICE_NEW WHERE TRANS_NO = @DO_NO) LOCK_FLAG " _
            & " FROM CS_DO D, CS_CUSTOMER C " _
            & " WHERE D.CUST_CODE = C.CUST_CODE " _
            & " 	AND D.DO_TYPE IN ('1','2','4') " _
            & " 	AND D.DO_NO = @DO_NO "
            sqlComm.Parameters.AddWithValue("@DO_NO", DONo)

            Dim reader As SqlDataReader = sqlComm.ExecuteReader
            If reader.Read Then
                If Not IsDBNull(reader("CANCEL_FLAG")) Then
                    MsgBox("DO-NO นี้ได้ถูกยกเลิกแล้ว")
                    Return False
                End If

                Me.TbxINV_NO.Text = reader("DO_NO").ToString
                Me.TbxINV_DATE.Text = reader("OUT_DATE").ToString
                If reader("OUT_DATE").ToString <> "" Then
                    ' Restricts the date mask to the day only, fixing month and year to those of
                    ' OUT_DATE. In dd/mm/yyyy text, characters 3–4 are the month and 6–9 the year.
                    ' When OUT_DATE is empty, DO_DATE supplies them instead; if both are empty,
                    ' Substring throws and the Catch shows the message.
                    Me.TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & reader("OUT_DATE").ToString.Substring(3, 2) & "/" & reader("OUT_DATE").ToString.Substring(6, 4)
                Else
                    Me.TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & reader("DO_DATE").ToString.Substring(3, 2) & "/" & reader("DO_DATE").ToString.Substring(6, 4)
                End If
                Me.TbxORDER_NO.Text = reader("ORDER_NO").ToString
                Me.TbxCREDIT.Text = reader("CREDIT").ToString
                Me.TbxDUE_DATE.Text = reader("DUE_DATE").ToString
                Me.LueCUST_CODE.Tag = "LOADING"
                Me.LueCUST_CODE.EditValue = reader("CUST_CODE")
                Me.LueCUST_CODE.Tag = Nothing
                ' A new invoice from a DO always starts with price type "2", which prices by
                ' weight in the customer-PO query.
                Me.RdoPRC_TYPE.EditValue = "2"

                Me.ChkCONSIGN_FLAG.Checked = IIf(reader("CONSIGN_FLAG").ToString = "*", True, False)
                Me.ChkSERVICE_FLAG.Checked = IIf(reader("SERVICE_FLAG").ToString = "*", True, False)

                ' Save is enabled only when the invoice is neither locked nor in a locked
                ' processing month of DO_DATE; otherwise it stays as it was.
                If reader("LOCK_FLAG").ToString = "*" Then
                    MsgBox("Invoice Lock แล้ว ไม่สามารถ Print หรือ Save ได้")
                ElseIf DateFunction.IS_YEARMONTH_LOCKED(reader("DO_DATE").ToString) Then
                    MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                Else
                    Me.BtnSave.Enabled = True
                End If

                Result = True

            Else
                MsgBox("เลขที่ INVOICE-NO นี้ใช้ไม่ได้ ไม่มี D/O อ้างอิง")
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' ---- Load Credit Line -----
        If Result Then
            Me.LoadCreditLine()

            ' Marks the form as creating a new invoice from the DO.
            Me.NewInvoice = True

            ' -------------- Load DataGridView ----------------
            Try
                Dim dscadp As New SqlDataAdapter
                dscadp.SelectCommand = Me.sqlconn.CreateCommand()
                If Me.LueCUST_CODE.GetColumnValue("CPO_FLAG").ToString = "Y" Then  ' ลูกค้ากำหนดราคา PO
                    ' Takes the price from the customer PO row matching the customer, order
                    ' number, material and size; when there is no match, the price is 0. INV_AMT
                    ' is price × quantity for type "1" and price × weight for type "2". For
                    ' example, 25.50 × 1200 = 30600.00. Because the filter on CPO.CANCEL_FLAG is
                    ' also NULL when no PO row joined, unmatched items stay in with price 0.
                    ' OLD_QTY and OLD_WT start as copies of the DO values.
                    dscadp.SelectCommand.CommandText = " SELECT D.DO_NO, DI.ITEM, DI.PACK_NO, DI.MAT_NO, DI.DO_QTY, convert(decimal(19,0), DI.DO_WT) DO_WT " _
                            & " 	, DI.DO_QTY OLD_QTY, convert(decimal(19,0), DI.DO_WT) OLD_WT " _
                            & " 	, CONVERT(DECIMAL(19,2),ISNULL(CPO.PRICE,0)) PRICE " _
                            & " 	, CASE " _
                            & " WHEN @PRC_TYPE = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(CPO.PRICE,0) * DI.DO_QTY) " _
                            & " 		    WHEN @PRC_TYPE = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(CPO.PRICE,0) * DI.DO_WT) " _
                            & " 	  END INV_AMT " _
                            & " FROM CS_DO D LEFT JOIN CS_DO_ITEM DI ON D.DO_NO = DI.DO_NO " _
                            & "               LEFT JOIN CS_CUSTOMER_PO CPO ON CPO.CUST_CODE = D.CUST_CODE " _
                            & "                       AND CPO.CPO_NO = D.ORDER_NO " _
                            & "                       AND CPO.MAT_CODE = DI.MAT_CODE " _
                            & "                       AND CPO.SIZE = DI.SIZE " _
                            & " WHERE CPO.CANCEL_FLAG IS NULL " _
                            & "   AND DI.CANCEL_FLAG IS NULL " _
                            & "   AND D.DO_NO = @DO_NO " _
                            & " ORDER BY DI.ITEM "
                    dscadp.SelectCommand.Parameters.AddWithValue("@DO_NO", DONo)
                    dscadp.SelectCommand.Parameters.AddWithValue("@PRC_TYPE", Me.RdoPRC_TYPE.EditValue)
                Else                                               ' ลูกค้าไม่ได้กำหนดราคา PO
                    ' Customers without PO pricing get price and amount 0 for every line.
                    dscadp.SelectCommand.CommandText = " SELECT DO_NO, ITEM " _
                            & " 	, PACK_NO, MAT_NO, DO_QTY, convert(decimal(19,0), DO_WT) DO_WT " _
                            & " 	, DO_QTY OLD_QTY, convert(decimal(19,0), DO_WT) OLD_WT, 0 PRICE, 0 INV_AMT " _
                            & " FROM CS_DO_ITEM " _
                            & " WHERE DO_NO = @DO_NO " _
                            & "   AND CANCEL_FLAG IS NULL " _
                            & " ORDER BY DO_NO, ITEM "
                    dscadp.SelectCommand.Parameters.AddWithValue("@DO_NO", DONo)
                End If
                Me.DataTable1.Clear()
                dscadp.Fill(Me.DataTable1)

                ' ----- Calculate VAT Amount -----
                Me.CalVATAmount()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        Return Result
    End Function

    ''' <summary>
    ''' Rebuilds only the DO item lines and VAT, with no header reload, messages or lock checks. It
    ''' reads the current RdoPRC_TYPE and CPO_FLAG, so amounts are recomputed for the price type now
    ''' selected.
    ''' </summary>
    Private Sub ReLoadDO(ByVal doNo As String)
        Try
            Dim dscadp As New SqlDataAdapter
            dscadp.SelectCommand = Me.sqlconn.CreateCommand()
            If Me.LueCUST_CODE.GetColumnValue("CPO_FLAG").ToString = "Y" Then  ' ลูกค้ากำหนดราคา PO
                dscadp.SelectCommand.CommandText = " SELECT D.DO_NO, DI.ITEM, DI.PACK_NO, DI.MAT_NO, DI.DO_QTY, convert(decimal(19,0), DI.DO_WT) DO_WT " _
                        & " 	, DI.DO_QTY OLD_QTY, convert(decimal(19,0), DI.DO_WT) OLD_WT " _
                        & " 	, CONVERT(DECIMAL(19,2),ISNULL(CPO.PRICE,0)) PRICE " _
                        & " 	, CASE " _
                        & " WHEN @PRC_TYPE = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(CPO.PRICE,0) * DI.DO_QTY) " _
                        & " 		    WHEN @PRC_TYPE = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(CPO.PRICE,0) * DI.DO_WT) " _
                        & " 	  END INV_AMT " _
                        & " FROM CS_DO D LEFT JOIN CS_DO_ITEM DI ON D.DO_NO = DI.DO_NO " _
                        & "               LEFT JOIN CS_CUSTOMER_PO CPO ON CPO.CUST_CODE = D.CUST_CODE " _
                        & "                       AND CPO.CPO_NO = D.ORDER_NO " _
                        & "                       AND CPO.MAT_CODE = DI.MAT_CODE " _
                        & "                       AND CPO.SIZE = DI.SIZE " _
                        & " WHERE CPO.CANCEL_FLAG IS NULL " _
                        & "   AND DI.CANCEL_FLAG IS NULL " _
                        & "   AND D.DO_NO = @DO_NO " _
                        & " ORDER BY DI.ITEM "
                dscadp.SelectCommand.Parameters.AddWithValue("@DO_NO", doNo)
                dscadp.SelectCommand.Parameters.AddWithValue("@PRC_TYPE", Me.RdoPRC_TYPE.EditValue)
            Else                                               ' ลูกค้าไม่ได้กำหนดราคา PO
                dscadp.SelectCommand.CommandText = " SELECT DO_NO, ITEM " _
                        & " 	, PACK_NO, MAT_NO, DO_QTY, convert(decimal(19,0), DO_WT) DO_WT " _
                        & " 	, DO_QTY OLD_QTY, convert(decimal(19,0), DO_WT) OLD_WT, 0 PRICE, 0 INV_AMT " _
                        & " FROM CS_DO_ITEM " _
                        & " WHERE DO_NO = @DO_NO " _
                        & "   AND CANCEL_FLAG IS NULL " _
                        & " ORDER BY DO_NO, ITEM "
                dscadp.SelectCommand.Parameters.AddWithValue("@DO_NO", doNo)
            End If
            Me.DataTable1.Clear()
            dscadp.Fill(Me.DataTable1)

            ' ----- Calculate VAT Amount -----
            Me.CalVATAmount()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Updates the grid's total summary first, so the INV_AMT sum reflects rows just filled into
    ''' DataTable1. VAT is sum × rate / 100; for example, 30600 at rate 7 gives 2142. When there is
    ''' no summary value or the rate is 0, the VAT is set to 0.
    ''' </summary>
    Private Sub CalVATAmount()
        Me.GridView1.UpdateTotalSummary()

        If Not Me.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue Is Nothing _
            And Me.TbxVAT_RATE.EditValue <> 0 Then
            Me.TbxVAT_AMT.EditValue = Me.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue * Me.TbxVAT_RATE.EditValue / 100
        Else
            Me.TbxVAT_AMT.EditValue = 0
        End If
    End Sub

End Class
