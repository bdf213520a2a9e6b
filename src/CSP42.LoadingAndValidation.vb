' Drives an invoice form for incoming raw-material purchases, with separate handling for
' debit/credit-note invoices. ClearControl resets the form and locks its action buttons.
' LoadInvoiceData fills the header fields from a stored procedure, loads the account-payable
' lookup for the receive year, and loads the invoice's item rows into DataTable1 or DataTable4,
' depending on the debit/credit flag. SearchLC and SearchLC3 feed candidate rows from other tables
' into DataTable2, DataTable3 and DataTable5. ValidateSave checks the header and the item table
' that matches the flag before a save.
Imports System.Data.SqlClient

Partial Public Class CSP42
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Puts the form back to its empty state: amounts become 0.0, texts empty and lookups Nothing.
    ''' The action buttons stay disabled until LoadInvoiceData reads an invoice row.
    ''' </summary>
    Private Sub ClearControl()

        TbxRCV_DATE.Text = DateFunction.THDateNow()
        ChkDN_CN_FLAG.Checked = False

        TbxUS_AMT.EditValue = 0.0
        TbxEX_RATE.EditValue = 0.0
        TbxBAHT_AMT.EditValue = 0.0
        TbxINLAND_AMT.EditValue = 0.0
        TbxINLAND2_AMT.EditValue = 0.0
        TbxIMPORT_AMT.EditValue = 0.0
        TbxIMPORT2_AMT.EditValue = 0.0
        TbxTOTAL_AMT.EditValue = 0.0

        TbxINLAND_NO.Text = ""
        TbxIMPORT_NO.Text = ""
        TbxREPORT_NO.Text = ""
        TbxMAKER.Text = ""

        LueIMPORT_LOCAL.EditValue = Nothing
        LueLOCAL_COUNTRY.EditValue = Nothing
        TbxVESSEL_NAME.Text = ""
        TbxMARK_NOS.Text = ""
        LueACC_PAYABLE_NO.EditValue = Nothing
        TbxACC_NAME_ENG.Text = ""
        TbxLC_NO.Text = ""
        TbxCONTRACT_NO.Text = ""
        TbxWL_DATE.Text = ""
        CboMAT_ABV.Text = ""

        TbxINVNO3.Text = ""

        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""

        ' Clearing DataSet1 empties every table in it, so stale item, search and balance rows do
        ' not survive into the next invoice.
        DataSet1.Clear()

        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()

        ' The non-debit/credit item page is the default; LoadInvoiceData swaps the two pages when
        ' the loaded invoice carries the flag.
        XtraTabPage2.PageVisible = True
        XtraTabPage4.PageVisible = False

        BtnCancel.Enabled = False
        BtnSave.Enabled = False
        BtnViewReport.Enabled = False
    End Sub

    ''' <summary>
    ''' Fills the account-payable lookup with accounts of the given year. Both the display and value
    ''' members are ACC_NO, so the editor shows and stores the account number.
    ''' </summary>
    Private Sub GenLueAccPayable(ByVal [Year] As String)
        Try
            Dim da As New SqlDataAdapter
            Dim dt As DataTable

            da.SelectCommand = sqlconn.CreateCommand
            ' ACC_NO is compared as text, so the range keeps codes that sort between '213000' and
            ' '213999', such as '213500'.
            da.SelectCommand.CommandText = "SELECT ACC_NO, ACC_NAME_ENG from GL_CHART " & _
                                            "WHERE ACC_NO >= '213000' and ACC_NO <= '213999' " & _
                                            "and ACC_TYPE = '0' and ACC_YEAR = @YEAR " & _
                                            "order by ACC_NO"
            da.SelectCommand.Parameters.AddWithValue("@YEAR", [Year])

            dt = New DataTable
            ' Fill opens the connection itself if it is closed and restores its state afterwards,
            ' so callers need not open sqlconn first.
            da.Fill(dt)

            LueACC_PAYABLE_NO.Properties.DataSource = dt
            LueACC_PAYABLE_NO.Properties.DisplayMember = "ACC_NO"
            LueACC_PAYABLE_NO.Properties.ValueMember = "ACC_NO"
        Catch ex As Exception
            ' On any failure the error text is shown and the lookup keeps its previous data
            ' source.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Searches mother-coil receipts by the LC, contract, material and weight-list-date filters,
    ''' grouped per coil spec, into DataTable2.
    ''' </summary>
    Private Sub SearchLC()
        Try
            Dim da As SqlDataAdapter
            da = New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' MAT_TYPE turns the material abbreviation into a type code: CR gives '1', HR gives
            ' '2', both EG and GI give '3', OT gives '4', and any other gives ''. When the
            ' debit/credit flag is set, IN_QTY and IN_WT are summed as 0, so a note adds lines
            ' without quantity or weight.
            da.SelectCommand.CommandText = " SELECT distinct MC.LC_NO, MC.CONTRACT_NO " & _
                                             " 	, CONVERT(VARCHAR(10),MC.WL_DATE,103) WL_DATE, CONVERT(VARCHAR(10),MC.IN_DATE,103) RCV_DATE " & _
                                             " 	, CASE M.MAT_ABV  " & _
                                             " 		WHEN 'CR' THEN '1' " & _
                                             " 		WHEN 'HR' THEN '2' " & _
                                             " 		WHEN 'EG' THEN '3' " & _
                                             " 		WHEN 'GI' THEN '3' " & _
                                             " 		WHEN 'OT' THEN '4' " & _
                                             " 		ELSE '' END MAT_TYPE " & _
                                             " 	, M.MAT_ABV, M.MAT_SPEC, MC.[SIZE] " & _
                                             " 	, SUM(CASE WHEN @DN_CN_FLAG = '0' THEN MC.IN_QTY ELSE 0 END) IN_QTY " & _
                                             " 	, SUM(CASE WHEN @DN_CN_FLAG = '0' THEN MC.IN_WT ELSE 0 END) IN_WT " & _
                                             " FROM CS_MOTHER_COIL MC, CS_MATERIAL M " & _
                                             " WHERE MC.MAT_CODE = M.MAT_CODE " & _
                                             "   AND MC.CANCEL_FLAG IS NULL " & _
                                             "   AND M.CANCEL_FLAG IS NULL " & _
                                             "   AND MC.IN_TYPE = 1 " & _
                                             "   AND MC.IN_FLAG = '*' " & _
                                             "   AND MC.LC_NO like @LC_NO+'%' " & _
                                             "   AND MC.CONTRACT_NO like @CONTRACT_NO+'%' " & _
                                             "   AND (M.MAT_ABV = @MAT_ABV or @MAT_ABV = '') " & _
                                             "   AND (MC.WL_DATE = CONVERT(DATETIME, @WL_DATE, 20) or @WL_DATE = '') " & _
                                             " GROUP BY MC.LC_NO, MC.CONTRACT_NO, MC.WL_DATE, MC.IN_DATE, M.MAT_ABV, M.MAT_ABV, M.MAT_SPEC, MC.[SIZE] "

            ' The LC and contract filters use LIKE with a trailing '%', so an empty box matches
            ' every row and "AB" matches any value starting with AB.
            da.SelectCommand.Parameters.AddWithValue("@LC_NO", TbxLC_NO.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@CONTRACT_NO", TbxCONTRACT_NO.Text.Trim)
            ' An empty material text turns that filter off through the "or @MAT_ABV = ''" branch.
            da.SelectCommand.Parameters.AddWithValue("@MAT_ABV", CboMAT_ABV.Text)
            ' IIf yields 1 when the box is ticked and 0 otherwise, and the query compares this
            ' with '0'.
            da.SelectCommand.Parameters.AddWithValue("@DN_CN_FLAG", IIf(ChkDN_CN_FLAG.Checked = True, 1, 0))
            ' The converted date is parsed with style 20 (yyyy-mm-dd); an empty string turns the
            ' date filter off.
            da.SelectCommand.Parameters.AddWithValue("@WL_DATE", DateFunction.ThDate2DBDate(TbxWL_DATE.Text.Trim))

            ' The table is cleared first, so Fill replaces the earlier results instead of
            ' appending to them.
            DataTable2.Clear()

            da.Fill(DataTable2)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads two views of the invoice in TbxINVNO3: its saved item lines into DataTable3 and the
    ''' per-coil balances for the accounting period into DataTable5.
    ''' </summary>
    Private Sub SearchLC3()
        DataTable5.Clear()
        DataTable3.Clear()

        DataTable5.Clear()
        DataTable3.Clear()

        Try
            Dim da1 As SqlDataAdapter
            da1 = New SqlDataAdapter
            da1.SelectCommand = sqlconn.CreateCommand
            ' BDATE and EDATE are read from the period row with PROCESS_TYPE '1'; the item query
            ' here declares them but filters only on INVOICE_NO.
            da1.SelectCommand.CommandText = " DECLARE @BDATE VARCHAR(10) " & vbCrLf &
                                            " DECLARE @EDATE VARCHAR(10) " & vbCrLf &
                                            " SELECT @BDATE = CONVERT(VARCHAR(10), BDATE, 20), @EDATE = CONVERT(VARCHAR(10), EDATE, 20) FROM CS_ACDATE WHERE PROCESS_TYPE = '1' " & vbCrLf &
                                            " SELECT P.INVOICE_NO, P.LC_NO, P.CONTRACT_NO, CONVERT(VARCHAR(10), P.WL_DATE, 103) WL_DATE, CONVERT(VARCHAR(10), P.RCV_DATE, 103) RCV_DATE " & vbCrLf &
                                            " 	, P.MAT_TYPE, P.MAT_ABV , P.MAT_SPEC , P.SIZE , P.QTY IN_QTY, P.WT IN_WT " & vbCrLf &
                                            " FROM CS_PURCHASE_RM_DETAIL_ITEM P " & vbCrLf &
                                            " WHERE P.INVOICE_NO = @INVOICE_NO "

            da1.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxINVNO3.Text.Trim)
            DataTable3.Clear()

            da1.Fill(DataTable3)

            Dim da As SqlDataAdapter
            da = New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Derived table C picks the lowest ITEM per MAT_NO among TEMP03 rows active in the
            ' period: received on or before EDATE, and either received on or after BDATE, issued
            ' on or after BDATE, or not issued. Joining on MIN_ITEM keeps one row per coil. A coil
            ' counts as on hand (BAL_QTY 1, BAL_WT its BF_WT) when it has no OUT_DATE or left
            ' after EDATE; one issued on or before EDATE adds 0 to both.
            da.SelectCommand.CommandText = " DECLARE @BDATE VARCHAR(10) " & vbCrLf &
                                            " DECLARE @EDATE VARCHAR(10) " & vbCrLf &
                                            " SELECT @BDATE = CONVERT(VARCHAR(10), BDATE, 20), @EDATE = CONVERT(VARCHAR(10), EDATE, 20) FROM CS_ACDATE WHERE PROCESS_TYPE = '1' " & vbCrLf &
                                            " SELECT MC.CONTRACT_NO INVOICE_NO, A.MAT_NO, A.MAT_ABV, A.MAT_SPEC, A.[SIZE], A.MAT_CODE, CONVERT(VARCHAR(10), MC.IN_DATE, 103) IN_DATE " & vbCrLf &
                                            " 	,BAL_QTY = SUM(CASE " & vbCrLf &
                                            " 	   WHEN A.OUT_DATE IS NULL THEN 1 " & vbCrLf &
                                            " 	   ELSE CASE " & vbCrLf &
                                            " 		   WHEN A.OUT_DATE > CONVERT(DATETIME,@EDATE,20) THEN 1 " & vbCrLf &
                                            " 		   ELSE 0 " & vbCrLf &
                                            " 	   	END " & vbCrLf &
                                            " 	 END) " & vbCrLf &
                                            " 	,BAL_WT = SUM(CASE " & vbCrLf &
                                            " 	   WHEN A.OUT_DATE IS NULL THEN A.BF_WT " & vbCrLf &
                                            " 	   ELSE CASE " & vbCrLf &
                                            " 		   WHEN A.OUT_DATE > CONVERT(DATETIME,@EDATE,20) THEN A.BF_WT " & vbCrLf &
                                            " 		   ELSE 0 " & vbCrLf &
                                            " 	   	END " & vbCrLf &
                                            " 	 END)  " & vbCrLf &
                                            " FROM TEMP03 A,CS_Material B, CS_MOTHER_COIL MC " & vbCrLf &
                                            " , (SELECT MAT_NO , min(ITEM) MIN_ITEM FROM TEMP03 WHERE  " & vbCrLf &
                                            " TEMP03.IN_DATE IS NOT NULL " & vbCrLf &
                                            " AND   (TEMP03.IN_DATE >= CONVERT(DATETIME,@BDATE,20) OR TEMP03.OUT_DATE >= CONVERT(DATETIME,@BDATE,20) OR TEMP03.OUT_DATE IS NULL)  " & vbCrLf &
                                            " AND   TEMP03.IN_DATE <= CONVERT(DATETIME,@EDATE,20) group by MAT_NO) C " & vbCrLf &
                                            " WHERE A.MAT_CODE = B.MAT_CODE " & vbCrLf &
                                            " AND  A.MAT_NO = MC.MAT_NO " & vbCrLf &
                                            " AND   A.IN_DATE IS NOT NULL " & vbCrLf &
                                            " AND  (A.IN_DATE >= CONVERT(DATETIME,@BDATE,20) OR A.OUT_DATE >= CONVERT(DATETIME,@BDATE,20) OR A.OUT_DATE IS NULL)  " & vbCrLf &
                                            " AND  A.IN_DATE <= CONVERT(DATETIME,@EDATE,20) " & vbCrLf &
                                            " AND  A.CONSIGN_FLAG IS NULL " & vbCrLf &
                                            " AND  C.MAT_NO = A.MAT_NO  " & vbCrLf &
                                            " AND  C.MIN_ITEM = A.ITEM " & vbCrLf &
                                            " AND  MC.CONTRACT_NO = @INVOICE_NO " & vbCrLf &
                                            " GROUP BY MC.CONTRACT_NO, A.MAT_NO, A.SIZE,A.MAT_CODE,B.MAT_ABV,A.MAT_SPEC,A.MAKER_CODE, A.MAT_ABV, MC.IN_DATE " & vbCrLf &
                                            " ORDER BY A.MAT_NO "

            ' The invoice number is matched against the mother coil's CONTRACT_NO, which the query
            ' also returns under the name INVOICE_NO.
            da.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxINVNO3.Text.Trim)
            DataTable5.Clear()

            da.Fill(DataTable5)

            ' Collapsing the master rows keeps GridView3 from showing detail rows expanded for the
            ' previous data.
            GridView3.CollapseAllDetails()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the invoice in TbxINVOICE_NO. Only when a header row is found does it go on to the
    ''' lookup, the item rows and enabling the buttons; otherwise the form is left as it was.
    ''' </summary>
    Private Sub LoadInvoiceData()
        Dim bLoadFlag As Boolean = False
        Try
            ' The connection is opened here because ExecuteReader needs it open; the Finally block
            ' closes it before the adapters below, which manage it themselves.
            sqlconn.Open()

            Dim sqlComm As SqlCommand
            sqlComm = sqlconn.CreateCommand
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "CSP42_LOAD_INVOICE_DATA"
            sqlComm.Parameters.AddWithValue("@INVOICE_NO", TbxINVOICE_NO.Text.Trim)

            Dim MyReader As SqlDataReader
            MyReader = sqlComm.ExecuteReader()

            ' Only the first row returned by the procedure is used.
            If MyReader.Read Then
                TbxINVOICE_NO.Text = MyReader("INVOICE_NO").ToString
                ' ToString turns DBNull into "", and Val of "" is 0, so a null amount shows as 0;
                ' Val also reads only the leading number in the text.
                TbxUS_AMT.EditValue = Val(MyReader("US_AMT").ToString)
                TbxEX_RATE.EditValue = Val(MyReader("EXRATE_MD").ToString)
                TbxBAHT_AMT.EditValue = Val(MyReader("BAHT_AMT").ToString)
                TbxINLAND_AMT.EditValue = Val(MyReader("INLAND_AMT").ToString)
                TbxINLAND2_AMT.EditValue = Val(MyReader("INLAND2_AMT").ToString)
                TbxIMPORT_AMT.EditValue = Val(MyReader("IMPORT_AMT").ToString)
                TbxIMPORT2_AMT.EditValue = Val(MyReader("IMPORT2_AMT").ToString)
                TbxTOTAL_AMT.EditValue = Val(MyReader("TOTAL_AMT").ToString)

                TbxINLAND_NO.Text = MyReader("INLAND_NO").ToString
                TbxIMPORT_NO.Text = MyReader("IMPORT_NO").ToString
                TbxREPORT_NO.Text = MyReader("REPORT_NO").ToString
                TbxMAKER.Text = MyReader("MAKER").ToString
                LueIMPORT_LOCAL.EditValue = MyReader("IMPORT_LOCAL")
                LueLOCAL_COUNTRY.EditValue = MyReader("LOCAL_COUNTRY")
                TbxVESSEL_NAME.Text = MyReader("VESSEL_NAME").ToString
                TbxMARK_NOS.Text = MyReader("MARK_NOS").ToString
                TbxRCV_DATE.Text = MyReader("RCV_DATE").ToString
                ' Any non-null DN_CN_FLAG value, whatever it holds, ticks the box; only NULL
                ' leaves it clear.
                ChkDN_CN_FLAG.Checked = IIf(IsDBNull(MyReader("DN_CN_FLAG")) = True, False, True)
                ' A null account is mapped to Nothing so the lookup shows no selection instead of
                ' holding DBNull.
                LueACC_PAYABLE_NO.EditValue = IIf(IsDBNull(MyReader("ACC_PAYABLE_NO")) = True, Nothing, MyReader("ACC_PAYABLE_NO"))
                TbxUserID.Text = MyReader("USER_ID").ToString
                TbxUpdateTime.Text = MyReader("UPDATE_DATE").ToString

                bLoadFlag = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If bLoadFlag Then
            ' Characters 7 to 10 are taken as the year, so RCV_DATE must be at least 10 characters
            ' in dd/mm/yyyy layout, as produced by CONVERT style 103; a shorter text makes
            ' Substring throw.
            GenLueAccPayable(TbxRCV_DATE.Text.Substring(6, 4))

            ' Both branches run the same item query. The flag decides only the target table and
            ' the visible page: DataTable1 with page 2 for normal invoices, DataTable4 with page 4
            ' for debit/credit notes. ValidateSave checks the same table.
            If ChkDN_CN_FLAG.Checked = False Then
                Try
                    Dim da As SqlDataAdapter
                    da = New SqlDataAdapter
                    da.SelectCommand = sqlconn.CreateCommand
                    da.SelectCommand.CommandText = " select INVOICE_NO, ITEM, CONVERT(VARCHAR(10),RCV_DATE,103) RCV_DATE " & vbCrLf &
                                                   " 	, LC_NO, CONTRACT_NO, CONVERT(VARCHAR(10),WL_DATE,103) WL_DATE " & vbCrLf &
                                                   "    , MAT_TYPE, MAT_ABV, MAT_SPEC, SIZE, QTY IN_QTY, WT IN_WT" & vbCrLf &
                                                   "    , PRICE_PER_KGS AVG_COST, ISNULL(INLAND_AMT,0) INLAND_AMT, ISNULL(TAX_AMT,0) TAX_AMT, ISNULL(EX_RATE,0) EX_RATE" & vbCrLf &
                                                   "    , ISNULL(EX_AMT,0) EX_AMT, ISNULL(AMOUNT,0) AMOUNT, MAT_NO " & vbCrLf &
                                                   " from CS_PURCHASE_RM_DETAIL_ITEM " & vbCrLf &
                                                   " where INVOICE_NO = @INVOICE_NO " & vbCrLf &
                                                   " order by ITEM "

                    da.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxINVOICE_NO.Text.Trim)
                    DataTable1.Clear()

                    ' ISNULL in the query turns missing amounts and rates into 0, so the grid
                    ' columns always get numbers.
                    da.Fill(DataTable1)

                    XtraTabPage4.PageVisible = False
                    XtraTabPage2.PageVisible = True
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            ElseIf ChkDN_CN_FLAG.Checked = True Then
                Try
                    Dim da As SqlDataAdapter
                    da = New SqlDataAdapter
                    da.SelectCommand = sqlconn.CreateCommand
                    da.SelectCommand.CommandText = " select INVOICE_NO, ITEM, CONVERT(VARCHAR(10),RCV_DATE,103) RCV_DATE " & vbCrLf &
                                                   " 	, LC_NO, CONTRACT_NO, CONVERT(VARCHAR(10),WL_DATE,103) WL_DATE " & vbCrLf &
                                                   "    , MAT_TYPE, MAT_ABV, MAT_SPEC, SIZE, QTY IN_QTY, WT IN_WT" & vbCrLf &
                                                   "    , PRICE_PER_KGS AVG_COST, ISNULL(INLAND_AMT,0) INLAND_AMT, ISNULL(TAX_AMT,0) TAX_AMT, ISNULL(EX_RATE,0) EX_RATE" & vbCrLf &
                                                   "    , ISNULL(EX_AMT,0) EX_AMT, ISNULL(AMOUNT,0) AMOUNT, MAT_NO " & vbCrLf &
                                                   " from CS_PURCHASE_RM_DETAIL_ITEM " & vbCrLf &
                                                   " where INVOICE_NO = @INVOICE_NO " & vbCrLf &
                                                   " order by ITEM "

                    da.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxINVOICE_NO.Text.Trim)
                    DataTable4.Clear()

                    da.Fill(DataTable4)

                    ' Only one item page is visible at a time, so the user edits the table that
                    ' ValidateSave will check.
                    XtraTabPage2.PageVisible = False
                    XtraTabPage4.PageVisible = True


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

            ' These are enabled once a header row was read, even when the item query above failed
            ' and reported an error.
            BtnSave.Enabled = True
            BtnCancel.Enabled = True
            BtnViewReport.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs the checks in a fixed order. At the first failure it shows a message, moves focus to
    ''' the control to fix, and returns False; True means every check passed.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxINVOICE_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อนสั่งบันทึก")
            TbxINVOICE_NO.Focus()
            Return False
        End If

        If TbxRCV_DATE.Text.Trim = "" Then
            MsgBox("กรุณากรอก Receive Date ก่อนสั่งบันทึก")
            TbxRCV_DATE.Focus()
            Return False
        End If

        ' The check is on the total's text, but focus goes to the US amount field where entry
        ' begins.
        If TbxTOTAL_AMT.Text.Trim = "" Then
            MsgBox("กรุณากรอก ข้อมูลให้สมบูรณ์ ก่อนสั่งบันทึก")
            TbxUS_AMT.Focus()
            Return False
        End If

        ' Only the country lookup is required; the import/local lookup and the account may stay
        ' empty.
        If LueLOCAL_COUNTRY.EditValue Is Nothing Then
            MsgBox("กรุณากรอก Country ก่อนสั่งบันทึก")
            LueLOCAL_COUNTRY.Focus()
            Return False
        End If

        ' The item table required depends on the flag, matching where LoadInvoiceData put the
        ' rows: DataTable1 for normal invoices, DataTable4 for debit/credit notes.
        If ChkDN_CN_FLAG.Checked = False Then
            If DataTable1.Rows.Count = 0 Then
                MsgBox("กรุณาข้อมูลในตาราง ก่อนสั่งบันทึก")
                TbxLC_NO.Focus()
                Return False
            End If
        ElseIf ChkDN_CN_FLAG.Checked = True Then
            If DataTable4.Rows.Count = 0 Then
                MsgBox("กรุณาข้อมูลในตาราง ก่อนสั่งบันทึก")
                TbxINVNO3.Focus()
                Return False
            End If
        End If

        Return True
    End Function

End Class
