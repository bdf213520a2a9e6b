' Prepares and fills an invoice form from SQL Server. InitControl sets up the invoice number
' lookup, VAT rate, free-zone flag and customer list. TryLoadInvoice reads one invoice header into
' the controls, then calls LoadCreditLine and loads the item rows before recomputing VAT;
' ClearControl resets the same controls to a blank state. Every method shares the one sqlconn and
' opens it in a Try and closes it in Finally, so one method must finish before another opens the
' connection.
Imports System.Data.SqlClient

Partial Public Class CSP10D
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitControl()
        ' In trackage-only mode the lookup lists invoice numbers whose uncancelled DO items link
        ' to finished goods with OUT_MC '1'; otherwise it lists every CS_INVOICE row.
        If TRACKAGE_ONLY Then
            TbxINV_NO.InitControlCustomSimple(sqlconn, "INV_NO", "I.INV_NO", "I.INV_NO", "CS_INVOICE I, CS_DO_ITEM DI, CS_FINISH_GOODS FG", "DI.PACK_NO = FG.PACK_NO AND I.INV_NO = DI.DO_NO AND DI.CANCEL_FLAG IS NULL AND FG.OUT_MC = '1'")
        Else
            TbxINV_NO.InitControl(sqlconn, "INV_NO", "CS_INVOICE")
        End If

        TbxINV_NO.popupTextbox.BackColor = Color.Azure

        TbxINV_DATE.Text = THDateNow()

        Try
            sqlconn.Open()

            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand()
            ' Only the first row returned is used; if CS_VAT_RATE is empty the VAT text box keeps
            ' whatever it held.
            sqlCmd.CommandText = "SELECT TOP 1 VAT_RATE FROM CS_VAT_RATE"
            Dim dr As SqlDataReader = sqlCmd.ExecuteReader()
            If dr.Read() Then
                TbxVAT_RATE.Text = dr("VAT_RATE").ToString()
            End If
            ' The reader is closed before the command is reused, because a second ExecuteReader
            ' fails while a reader is still open on the same connection.
            dr.Close()

            sqlCmd.CommandText = " SELECT FREEZONE_FLAG FROM ALVINOR_BRANCH WHERE USE_FLAG = '*' "
            Dim dr2 As SqlDataReader = sqlCmd.ExecuteReader()
            If dr2.Read() Then
                ' IS_FREEZONE is only ever set to True here and never reset to False, and only the
                ' first branch row with USE_FLAG '*' is checked.
                If dr2("FREEZONE_FLAG").ToString() = "*" Then
                    IS_FREEZONE = True
                End If
            End If
            dr2.Close()

        Catch ex As Exception
            ' A failure shows the message and setup continues; Finally leaves the connection
            ' closed for the adapter below.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' CUST_CODE
        Try
            Dim dadapter As New SqlClient.SqlDataAdapter
            dadapter.SelectCommand = sqlconn.CreateCommand
            dadapter.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME, CPO_FLAG, SPC_TWOLINE FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim tableCust As New DataTable
            ' The connection is closed at this point, so Fill opens it and closes it again by
            ' itself.
            dadapter.Fill(tableCust)
            LueCUST_CODE.Properties.DataSource = tableCust
            ' Display and value members are both CUST_CODE, so EditValue and Text hold the
            ' customer code.
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ReportViewerMini1.CrystalReportViewer1.DisplayToolbar = False

        If TRACKAGE_ONLY Then
            LblHeaderName.Text = "CSP10D โปรแกรมกรอกพิมพ์ INVOICE เฉพาะค่ารถบรรทุก"
        End If

    End Sub

    Private Sub LoadCreditLine()
        ' A blank customer skips the query, and the credit boxes keep their previous values.
        If LueCUST_CODE.Text.Trim() <> "" Then

            Try
                sqlconn.Open()
                Dim sqlCmd As SqlCommand
                sqlCmd = sqlconn.CreateCommand()
                sqlCmd.CommandText = " select C.CUST_CODE, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CPO_FLAG, C.CREDIT " & _
                                    " 	, CASE C.SPC_TWOLINE WHEN 'Y' THEN 6 ELSE 12 END NUMRECORD " & _
                                    " 	, CB.CREDIT_LINE, CB.TOTAL_AMT, CB.VALIDITY_DATE " & _
                                    " from CS_CUSTOMER C, (select CUST_CODE, MAX(CREDIT_LINE) CREDIT_LINE, SUM(TOTAL_AMT) TOTAL_AMT, CONVERT(VARCHAR(10),MIN(VALIDITY_DATE), 103) VALIDITY_DATE " & _
                                    " 		from CS_CREDIT_BALANCE " & _
                                    " 		where CUST_CODE = @CUST_CODE " & _
                                    " 		group by CUST_CODE) CB " & _
                                    " where C.CANCEL_FLAG is null  " & _
                                    "   and C.CUST_CODE = @CUST_CODE "

                ' The one parameter feeds both @CUST_CODE references in the query.
                sqlCmd.Parameters.AddWithValue("@CUST_CODE", LueCUST_CODE.Text.Trim)
                Dim dr As SqlDataReader = sqlCmd.ExecuteReader()
                If dr.Read() Then
                    TbxCreditLine.Text = dr("CREDIT_LINE").ToString()
                    TbxCreditBalance.Text = dr("TOTAL_AMT").ToString()
                    TbxValidityDate.Text = dr("VALIDITY_DATE").ToString()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub LoadPrcType()


        '' PRC_TYPE
        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand()
            ' The price type comes from DO item 1 only. P3 (PRICE_REF_NO) wins over P (ORDER_NO),
            ' which wins over P2 (CONTRACT_NO), and 2 is used when all three are null. For
            ' example, P null, P2 = 1 and P3 null gives 1.
            sqlCmd.CommandText = " SELECT CASE WHEN P.PRC_TYPE IS NULL AND P2.PRC_TYPE IS NULL AND P3.PRC_TYPE IS NULL" & _
                                 " THEN 2" & _
                                 " ELSE ISNULL(P3.PRC_TYPE, ISNULL(P.PRC_TYPE, P2.PRC_TYPE))" & _
                                 " END PRC_TYPE " & _
                           " FROM CS_DO D LEFT JOIN CS_DO_ITEM I ON D.DO_NO = I.DO_NO" & _
                           "               LEFT JOIN CS_CUSTOMER_PO P ON P.CUST_CODE = D.CUST_CODE AND P.CPO_NO = D.ORDER_NO AND P.MAT_CODE = I.MAT_CODE AND P.SIZE = I.SIZE AND P.CANCEL_FLAG IS NULL" & _
                           "               LEFT JOIN CS_CUSTOMER_PO P2 ON P2.CUST_CODE = D.CUST_CODE AND P2.CPO_NO = D.CONTRACT_NO AND P2.MAT_CODE = I.MAT_CODE AND P2.SIZE = I.SIZE AND P2.CANCEL_FLAG IS NULL" & _
                           "               LEFT JOIN CS_CUSTOMER_PO P3 ON P3.CUST_CODE = D.CUST_CODE AND P3.CPO_NO = D.PRICE_REF_NO AND P3.MAT_CODE = I.MAT_CODE AND P3.SIZE = I.SIZE" & _
                           "  WHERE  P.CANCEL_FLAG IS NULL " & _
                           " AND P2.CANCEL_FLAG IS NULL " & _
                           " AND I.ITEM = 1" & _
                           "  AND D.DO_NO = @DO_NO "
            ' The DO number is read from the invoice number box, because invoices and DOs share
            ' the same number (I.INV_NO = D.DO_NO elsewhere).
            sqlCmd.Parameters.AddWithValue("@DO_NO", TbxINV_NO.Text.Trim())
            Dim dr As SqlDataReader = sqlCmd.ExecuteReader()
            If dr.Read() Then
                ' If no row comes back, the radio group keeps its current value.
                RdoPRC_TYPE.EditValue = dr("PRC_TYPE").ToString()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub ClearControl()
        TbxINV_DATE.Text = THDateNow()
        ' The mask takes days 01–09, 10–29, 30 and 31, months 01–12 and any four-digit year, so
        ' "00/05/2020" is refused. Day is not checked against month.
        TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        TbxMAT_CODE.Text = ""
        TbxORDER_NO.Text = ""
        TbxCREDIT.Text = ""
        TbxDUE_DATE.Text = ""
        LueCUST_CODE.EditValue = Nothing
        TbxCUST_NAME.Text = ""
        RdoPRC_TYPE.EditValue = Nothing
        TbxRUNNING.Text = ""
        ChkCONSIGN_FLAG.Checked = False
        ChkSERVICE_FLAG.Checked = False
        ChkCPO_FLAG.Checked = False
        TbxCreditBalance.Text = ""
        TbxCreditLine.Text = ""
        TbxValidityDate.Text = ""
        ChkMultipleItemFlag.Checked = False

        ' Clearing the data set empties every table in it, including the invoice item rows, so VAT
        ' is reset to match.
        DataSet1.Clear()
        TbxVAT_AMT.EditValue = 0

        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        BtnSave.Enabled = False

        ReportViewerMini1.Refresh()
        ReportViewerMini2.Refresh()

        ' The third tab stays hidden after a clear.
        XtraTabPage3.PageVisible = False
    End Sub

    ''' <summary>
    ''' Returns True only when the header row is found; errors while loading credit or item rows do
    ''' not change the result.
    ''' </summary>
    Private Function TryLoadInvoice(ByVal InvNo As String) As Boolean
        Dim IsFound As Boolean = False
        Try
            sqlconn.Open()

            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand()
            ' The inner joins to CS_DO and CS_CUSTOMER mean an invoice with no matching DO or
            ' active customer reads as not found. BILL_NO comes from a scalar subquery and is null
            ' when the invoice has not been billed.
            sqlCmd.CommandText = " SELECT I.INV_NO, CONVERT(VARCHAR(10),I.INV_DATE,103) INV_DATE, I.M_CODE " & _
                                 " 		, D.ORDER_NO, C.CREDIT, CONVERT(VARCHAR(10),I.DUE_DATE,103) DUE_DATE " & _
                                 " 		, D.CUST_CODE, C.CUST_NAME, I.BOI, I.PRC_TYPE " & _
                                 " 		, I.CONSIGN_FLAG, I.SERVICE_FLAG, I.CANCEL_FLAG " & _
                                 " 		, I.USER_ID, I.UPDATE_DATE " & _
                                 " 		, (SELECT IW.BILL_NO FROM CS_INVOICE_NEW IW WHERE IW.TRANS_TYPE='1' AND IW.TRANS_NO=I.INV_NO) BILL_NO " & _
                                 " 		FROM CS_INVOICE I, CS_DO D, CS_CUSTOMER C " & _
                                 " 		WHERE I.INV_NO = D.DO_NO " & _
                                 " 		AND D.CUST_CODE = C.CUST_CODE " & _
                                 " 		AND I.INV_NO = @INV_NO"
            sqlCmd.Parameters.AddWithValue("@INV_NO", InvNo)
            Dim dr As SqlDataReader = sqlCmd.ExecuteReader()
            If dr.Read() Then
                ' An invoice that already has a bill number still loads and still counts as found;
                ' only Save is disabled.
                If dr("BILL_NO").ToString <> "" Then
                    MsgBox("Invoice มีเลขที่ใบวางบิลแล้ว  ไม่สามารถ Print หรือ Save ได้")
                    BtnSave.Enabled = False
                End If
                TbxINV_NO.Text = dr("INV_NO").ToString()
                TbxINV_DATE.Text = dr("INV_DATE").ToString()
                TbxMAT_CODE.Text = dr("M_CODE").ToString()
                TbxORDER_NO.Text = dr("ORDER_NO").ToString()
                TbxCREDIT.Text = dr("CREDIT").ToString()
                TbxDUE_DATE.Text = dr("DUE_DATE").ToString()
                ' Tag reads "LOADING" only while EditValue is being assigned, so code that runs on
                ' that change can see the value comes from a load.
                LueCUST_CODE.Tag = "LOADING"
                LueCUST_CODE.EditValue = dr("CUST_CODE")
                LueCUST_CODE.Tag = Nothing
                RdoPRC_TYPE.EditValue = dr("PRC_TYPE")
                TbxRUNNING.Text = dr("BOI").ToString()
                ' A flag counts as set only when stored as "*"; any other value, including null,
                ' clears the box.
                ChkCONSIGN_FLAG.Checked = IIf(dr("CONSIGN_FLAG").ToString() = "*", True, False)
                ChkSERVICE_FLAG.Checked = IIf(dr("SERVICE_FLAG").ToString() = "*", True, False)
                TbxUserID.Text = dr("USER_ID").ToString()
                TbxUpdateTime.Text = dr("UPDATE_DATE").ToString()

                ' This is set only after every control is filled, so an exception partway through
                ' returns False with some controls already changed.
                IsFound = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If IsFound Then

            ' This runs after Finally has closed the connection, because LoadCreditLine opens it
            ' again and opening an already-open connection throws.
            LoadCreditLine()
            NewInvoice = False

            Try
                Dim da2 As New SqlClient.SqlDataAdapter
                da2.SelectCommand = sqlconn.CreateCommand
                ' Only rows where both the invoice item and its DO item are uncancelled are
                ' loaded, with weights rounded to whole numbers and price to two decimals.
                da2.SelectCommand.CommandText = " SELECT II.INV_NO, II.ITEM " & _
                                                " 		, II.PACK_NO, II.MAT_NO, II.DO_QTY, convert(decimal(19,0), II.DO_WT) DO_WT" & _
                                                " 		, II.OLD_QTY, CONVERT(DECIMAL(19,0),II.OLD_WT) OLD_WT, CONVERT(DECIMAL(19,2),II.PRICE) PRICE, II.INV_AMT " & _
                                                " 		FROM CS_INVOICE_ITEM II, CS_DO_ITEM DI " & _
                                                " WHERE II.INV_NO = DI.DO_NO " & _
                                                " 	AND II.ITEM = DI.ITEM " & _
                                                " 	AND II.INV_NO = @INV_NO" & _
                                                " 	AND II.CANCEL_FLAG IS NULL " & _
                                                " 	AND DI.CANCEL_FLAG IS NULL " & _
                                                " ORDER BY II.INV_NO, II.ITEM "
                da2.SelectCommand.Parameters.AddWithValue("@INV_NO", InvNo)
                ' The table is cleared first so that loading another invoice does not add its rows
                ' to the previous ones.
                DataTable1.Clear()
                da2.Fill(DataTable1)
                ' calculate VAT_AMT
                CalVATAmount()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        Return IsFound
    End Function

End Class
