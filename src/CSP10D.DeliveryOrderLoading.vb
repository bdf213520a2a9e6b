Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class CSP10D
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checks run in a fixed order, each on the shared sqlconn opened and closed around it:
    ''' trackage mode, D/O header and locks, PO expiry for SMTL, then unapproved prices. Items load
    ''' only if all of them pass. An early Return still runs the Finally block, so the connection is
    ''' closed on every exit path.
    ''' </summary>
    Private Function TryLoadDO(ByVal DONo As String) As Boolean

        Try
            ' If this check throws, the message is shown and the method goes on to load the
            ' header, so a failed mode check does not block loading.
            sqlconn.Open()

            Dim sqlcomm1 As SqlClient.SqlCommand = sqlconn.CreateCommand()
            ' COUNT(*) always yields one row. TRACKAGE is 'Y' when at least one non-cancelled item
            ' of the D/O has a finished-goods pack with OUT_MC = '1', otherwise 'N'. An unknown
            ' D/O number therefore gives 'N', not an empty result.
            sqlcomm1.CommandText = " SELECT CASE WHEN COUNT(*)>0 THEN 'Y' ELSE 'N' END TRACKAGE " & _
                                     " FROM CS_DO_ITEM DI, CS_FINISH_GOODS FG " & _
                                     " WHERE DI.PACK_NO = FG.PACK_NO " & _
                                     " 	AND DI.DO_NO = @DO_NO " & _
                                     " 	AND DI.CANCEL_FLAG IS NULL " & _
                                     " 	AND FG.OUT_MC = '1' "
            sqlcomm1.Parameters.AddWithValue("@DO_NO", DONo)
            Dim DR1 As SqlClient.SqlDataReader = sqlcomm1.ExecuteReader
            If DR1.Read Then
                ' The form's TRACKAGE_ONLY mode must match the D/O. In trackage mode a D/O with no
                ' OUT_MC = '1' pack is rejected. In normal mode a D/O with even one such pack is
                ' rejected.
                If DR1("TRACKAGE") = "N" And TRACKAGE_ONLY Then
                    MsgBox("ต้องเรียกเฉพาะ D/O ค่า TRACKAGE เท่านั้น")
                    Return False
                ElseIf DR1("TRACKAGE") = "Y" And Not TRACKAGE_ONLY Then
                    MsgBox("ต้องเรียกเฉพาะ D/O ธรรมดาเท่านั้น")
                    Return False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Set to True only after the header is read and accepted. The SMTL and price-approval
        ' checks below can clear it, and only a True value lets the items load.
        Dim LOAD_DO_COMPLETE As Boolean = False
        Try
            sqlconn.Open()
            'Retrieve D/O
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand()
            ' Only DO_TYPE '1' or '2' is accepted, and the customer must exist in CS_CUSTOMER.
            ' Dates come back as dd/mm/yyyy text (style 103), which the Substring calls below rely
            ' on. LOCK_FLAG is a scalar subquery on the invoice with the same number and is NULL
            ' when no invoice row exists.
            sqlcomm.CommandText = " SELECT D.DO_NO, CONVERT(VARCHAR(10),D.DO_DATE,103) DO_DATE, CONVERT(VARCHAR(10),D.OUT_DATE,103) OUT_DATE " & _
                                  " 	, D.ORDER_NO, C.CREDIT, CONVERT(VARCHAR(10),D.DUE_DATE,103) DUE_DATE " & _
                                  " 	, D.CUST_CODE, C.CUST_NAME " & _
                                  " 	, D.CONSIGN_FLAG, D.SERVICE_FLAG, D.CANCEL_FLAG " & _
                                  " 	, D.USER_ID, CONVERT(VARCHAR(20),D.UPDATE_TIME,13) UPDATE_DATE  " & _
                                  "  , (SELECT LOCK_FLAG FROM CS_INVOICE_NEW WHERE TRANS_NO = @DO_NO) LOCK_FLAG  " & _
                                  "  , C.MULTIPLE_ITEM_FLAG " & _
                                  " FROM CS_DO D, CS_CUSTOMER C " & _
                                  " WHERE D.CUST_CODE = C.CUST_CODE " & _
                                  " 	AND D.DO_TYPE IN ('1','2') " & _
                                  " 	AND D.DO_NO = @DO_NO "
            sqlcomm.Parameters.AddWithValue("@DO_NO", DONo)
            Dim DR As SqlClient.SqlDataReader = sqlcomm.ExecuteReader
            If DR.Read Then
                ' A cancelled D/O is rejected before any control is filled, so the form keeps
                ' whatever it showed before.
                If Not IsDBNull(DR("CANCEL_FLAG")) Then
                    MsgBox("DO-NO นี้ได้ถูกยกเลิกแล้ว")
                    Return False
                End If
                TbxINV_NO.Text = DR("DO_NO").ToString
                TbxINV_DATE.Text = DR("OUT_DATE").ToString 'BUG_20091020 แก้ไขให้ใช้ OUT_DATE
                If DR("OUT_DATE").ToString <> "" Then
                    ' Substring(3, 2) takes the month and Substring(6, 4) the year from the
                    ' dd/mm/yyyy text. For OUT_DATE "15/03/2011" the mask becomes
                    ' "([012][1-9]|[123]0|31)/03/2011", so only the day can be changed. If both
                    ' dates are empty the Substring throws, and the Catch below leaves loading
                    ' incomplete.
                    TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & DR("OUT_DATE").ToString.Substring(3, 2) & "/" & DR("OUT_DATE").ToString.Substring(6, 4)
                Else 'BUG_20091130
                    TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & DR("DO_DATE").ToString.Substring(3, 2) & "/" & DR("DO_DATE").ToString.Substring(6, 4)
                End If
                TbxORDER_NO.Text = DR("ORDER_NO").ToString
                TbxCREDIT.Text = DR("CREDIT").ToString
                TbxDUE_DATE.Text = DR("DUE_DATE").ToString

                ' The Tag reads "LOADING" only while EditValue is being assigned and is cleared
                ' two lines later. Anything that inspects the Tag during that change can tell a
                ' load from a user edit.
                LueCUST_CODE.Tag = "LOADING"
                LueCUST_CODE.EditValue = DR("CUST_CODE").ToString
                ' GetColumnValue returns Nothing when the lookup has no row for this code. The
                ' name from the D/O query is then shown instead.
                If LueCUST_CODE.GetColumnValue("CUST_NAME") Is Nothing Then TbxCUST_NAME.Text = DR("CUST_NAME").ToString
                LueCUST_CODE.Tag = Nothing
                ' The price type is forced to "2" here. LoadPrcType runs later, and the free-zone
                ' item query reads whatever value the control holds at that point.
                RdoPRC_TYPE.EditValue = "2"
                ' A flag counts as set only when the column is exactly "*". NULL or any other text
                ' leaves the box unchecked.
                ChkCONSIGN_FLAG.Checked = IIf(DR("CONSIGN_FLAG").ToString = "*", True, False)
                ChkSERVICE_FLAG.Checked = IIf(DR("SERVICE_FLAG").ToString = "*", True, False)
                ChkMultipleItemFlag.Checked = IIf(DR("MULTIPLE_ITEM_FLAG").ToString = "*", True, False) 'BUG_20110121

                ' Neither lock branch disables Save. It only becomes enabled when no lock applies,
                ' yet the load still counts as complete, so a locked invoice is shown with its
                ' items.
                If DR("LOCK_FLAG").ToString = "*" Then
                    MsgBox("Invoice Lock แล้ว ไม่สามารถ Print หรือ Save ได้")
                ElseIf DateFunction.IS_YEARMONTH_LOCKED(DR("DO_DATE").ToString) Then
                    MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                Else 'Enable Save Button
                    BtnSave.Enabled = True
                End If
                LOAD_DO_COMPLETE = True
            Else
                ' The number matched no D/O of type '1' or '2' joined to a customer.
                MsgBox("เลขที่ INVOICE-NO นี้ใช้ไม่ได้ ไม่มี D/O อ้างอิง")
                Return False
            End If

        Catch ex As Exception
            ' An exception here leaves LOAD_DO_COMPLETE False. The later checks still run, and the
            ' method ends by returning False.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The PO-expiry check applies only when the customer lookup's display text is "SMTL".
        If LueCUST_CODE.Text = "SMTL" Then
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand()
                ' The aggregates always return one row. EXPIRE is 'Y' when the earliest D/O date
                ' is after the earliest due date of the PO named by PRICE_REF_NO. For example, a
                ' D/O on 10/05 against a PO due 30/04 is rejected. With no matching PO both
                ' minimums are NULL, the comparison is not true, and EXPIRE is 'N'.
                sqlcomm.CommandText = " SELECT  MIN(D.DO_DATE),  MIN(PO.DUE_DATE), CASE WHEN MIN(D.DO_DATE) > MIN(PO.DUE_DATE) THEN 'Y' ELSE 'N' END EXPIRE " & vbCrLf & _
                                      " FROM CS_DO D, CS_CUSTOMER_PO PO " & vbCrLf & _
                                      " WHERE D.PRICE_REF_NO = PO.CPO_NO AND D.DO_NO = @INV_NO "
                ' TbxINV_NO was filled from the header's DO_NO, so this is the same D/O number as
                ' the parameter.
                sqlcomm.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
                Dim dr As SqlClient.SqlDataReader = sqlcomm.ExecuteReader
                If dr.Read Then
                    If dr("EXPIRE").ToString = "Y" Then
                        MsgBox("เลขที่ PO นี้ expire แล้ว ไม่สามารถออก Invoice ได้")
                        BtnSave.Enabled = False
                        ' Clearing the flag keeps the item load from running if this code path is
                        ' ever changed not to return immediately.
                        LOAD_DO_COMPLETE = False 'Prevent Load DO Item
                        Return False
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand()
            ' A non-cancelled PO matched by ORDER_NO, CONTRACT_NO or PRICE_REF_NO, for the item's
            ' material and size, that still has a NEW_PRICE blocks the invoice. CANCEL_FLAG IS
            ' NULL also holds when a join finds no PO, so missing matches do not filter rows out.
            ' The message names the first row's PO, preferring the ORDER_NO match, then
            ' CONTRACT_NO, then PRICE_REF_NO.
            sqlcomm.CommandText = " SELECT DISTINCT D.DO_NO, ISNULL(CPO.CPO_NO, ISNULL(CPO2.CPO_NO, CPO3.CPO_NO)) CPO_NO " & _
                                  " FROM CS_DO D LEFT JOIN CS_DO_ITEM DI ON D.DO_NO = DI.DO_NO  " & _
                                  " 		LEFT JOIN CS_CUSTOMER_PO CPO ON D.CUST_CODE = CPO.CUST_CODE AND CPO.CPO_NO = D.ORDER_NO AND CPO.MAT_CODE = DI.MAT_CODE AND CPO.SIZE = DI.SIZE  " & _
                                  " 	    LEFT JOIN CS_CUSTOMER_PO CPO2 ON D.CUST_CODE = CPO2.CUST_CODE AND CPO2.CPO_NO = D.CONTRACT_NO AND CPO2.MAT_CODE = DI.MAT_CODE AND CPO2.SIZE = DI.SIZE " & _
                                  " 		LEFT JOIN CS_CUSTOMER_PO CPO3 ON D.CUST_CODE = CPO3.CUST_CODE AND CPO3.CPO_NO = D.PRICE_REF_NO AND CPO3.MAT_CODE = DI.MAT_CODE AND CPO3.SIZE = DI.SIZE   " & _
                                  " WHERE CPO.CANCEL_FLAG IS NULL AND CPO2.CANCEL_FLAG IS NULL AND CPO3.CANCEL_FLAG IS NULL  " & _
                                  " 	   AND (CPO.NEW_PRICE IS NOT NULL OR CPO2.NEW_PRICE IS NOT NULL OR CPO3.NEW_PRICE IS NOT NULL)     " & _
                                  " AND D.DO_NO = @DO_NO   "
            sqlcomm.Parameters.AddWithValue("@DO_NO", TbxINV_NO.Text.Trim)
            Dim dr As SqlClient.SqlDataReader = sqlcomm.ExecuteReader
            ' One row is enough to reject the D/O and disable Save.
            If dr.Read Then
                MsgBox("เลขที่ PO " & dr("CPO_NO").ToString & " ยังไม่ได้ approve price ไม่สามารถออก Invoice ได้")
                BtnSave.Enabled = False
                LOAD_DO_COMPLETE = False 'Prevent Load DO Item
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Reached with True only when the header loaded and neither the SMTL expiry check nor the
        ' approval check rejected it.
        If LOAD_DO_COMPLETE Then
            LoadCreditLine() 'BUG_20100617
            LoadPrcType() 'BUG_20101221
            ' Marks the loaded data as a new invoice for the rest of the form.
            NewInvoice = True

            Try
                'Select Item ของ DO นั้น
                Dim adapter As New SqlDataAdapter
                adapter.SelectCommand = sqlconn.CreateCommand()

                ' Convert.ToString turns a missing lookup value into an empty string, so a
                ' customer with no CPO_FLAG takes the stored-procedure branch.
                If Convert.ToString(LueCUST_CODE.GetColumnValue("CPO_FLAG")) = "Y" Then
                    'BUG_20100427
                    If IS_FREEZONE Then
                        ' Free-zone items use the price stored on each D/O item, with NULL read as
                        ' 0. Amount is price × DO_QTY for type '1' and price × DO_WT for type '2';
                        ' any other type leaves INV_AMT NULL. The CASE uses the raw DO_WT, not the
                        ' whole-number DO_WT column, so 12.50 × 1000.4 gives 12505.00. OLD_QTY and
                        ' OLD_WT keep the loaded values beside the editable ones.
                        adapter.SelectCommand.CommandText = " SELECT DO_NO, ITEM " & _
                            " 	, PACK_NO, MAT_NO, DO_QTY, convert(decimal(19,0), DO_WT) DO_WT " & _
                            " 	, DO_QTY OLD_QTY, convert(decimal(19,0), DO_WT) OLD_WT " & _
                            " 	, ISNULL(PRICE,0) PRICE " & _
                            " 	, CASE  WHEN @PRC_TYPE = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(PRICE,0) * DO_QTY) " & _
                            " 		    WHEN @PRC_TYPE = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(PRICE,0) * DO_WT) " & _
                            " 	  END INV_AMT " & _
                            " FROM CS_DO_ITEM  " & _
                            " WHERE DO_NO = @DO_NO   " & _
                            " AND CANCEL_FLAG IS NULL " & _
                            " ORDER BY DO_NO, ITEM "
                        adapter.SelectCommand.Parameters.AddWithValue("@DO_NO", DONo)
                        adapter.SelectCommand.Parameters.AddWithValue("@PRC_TYPE", RdoPRC_TYPE.EditValue)
                    Else
                        ' The price is taken from the PO matched by PRICE_REF_NO first, then
                        ' ORDER_NO, then CONTRACT_NO, and defaults to 0. With no matched PO the
                        ' type defaults to 2 and the amount to 0. For example, no PRICE_REF_NO
                        ' match and an ORDER_NO PO at 30 with type '1' and quantity 4 gives
                        ' INV_AMT 120.00.
                        adapter.SelectCommand.CommandText = " SELECT D.DO_NO, DI.ITEM, DI.PACK_NO, DI.MAT_NO, DI.DO_QTY, convert(decimal(19,0), DI.DO_WT) DO_WT " & _
                                                            " 	, DI.DO_QTY OLD_QTY, convert(decimal(19,0), DI.DO_WT) OLD_WT " & _
                                                            " 	, CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0)) PRICE " & _
                                                            " 	, CASE WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL AND CPO3.PRC_TYPE IS NULL THEN 2 ELSE ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) END PRC_TYPE " & _
                                                            " 	, CASE  WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL AND CPO3.PRC_TYPE IS NULL THEN 0 " & _
                                                            " 	        WHEN ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0) * DI.DO_QTY) " & _
                                                            " 		    WHEN ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0) * DI.DO_WT) " & _
                                                            " 	  END INV_AMT  " & _
                                                            "  FROM CS_DO D LEFT JOIN CS_DO_ITEM DI ON D.DO_NO = DI.DO_NO " & _
                                                            "					LEFT JOIN CS_CUSTOMER_PO CPO ON D.CUST_CODE = CPO.CUST_CODE AND CPO.CPO_NO = D.ORDER_NO AND CPO.MAT_CODE = DI.MAT_CODE AND CPO.SIZE = DI.SIZE  " & _
                                                            "					LEFT JOIN CS_CUSTOMER_PO CPO2 ON D.CUST_CODE = CPO2.CUST_CODE AND CPO2.CPO_NO = D.CONTRACT_NO AND CPO2.MAT_CODE = DI.MAT_CODE AND CPO2.SIZE = DI.SIZE  " & _
                                                            "					LEFT JOIN CS_CUSTOMER_PO CPO3 ON D.CUST_CODE = CPO3.CUST_CODE AND CPO3.CPO_NO = D.PRICE_REF_NO AND CPO3.MAT_CODE = DI.MAT_CODE AND CPO3.SIZE = DI.SIZE   " & _
                                                            "  WHERE CPO.CANCEL_FLAG IS NULL " & _
                                                            "	  AND CPO2.CANCEL_FLAG IS NULL  " & _
                                                            "	  AND CPO3.CANCEL_FLAG IS NULL  " & _
                                                            "	  AND DI.CANCEL_FLAG IS NULL  " & _
                                                            "     AND D.DO_NO = @DO_NO   " & _
                                                            "  ORDER BY DI.ITEM "
                        adapter.SelectCommand.Parameters.AddWithValue("@DO_NO", DONo)
                    End If
                Else
                    adapter.SelectCommand.CommandText = " SELECT D.DO_NO, DI.ITEM, DI.PACK_NO, DI.MAT_NO, DI.DO_QTY, convert(decimal(19,0), DI.DO_WT) DO_WT " & _
                                                        " 	, DI.DO_QTY OLD_QTY, convert(decimal(19,0), DI.DO_WT) OLD_WT " & _
                                                        " 	, CONVERT(DECIMAL(19,2),ISNULL(T.PRICE, ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0))) PRICE " & _
                                                        " 	, CASE WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL AND CPO3.PRC_TYPE IS NULL THEN 2 ELSE ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) END PRC_TYPE " & _
                                                        " 	, CASE  WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL AND CPO3.PRC_TYPE IS NULL AND T.PRICE IS NULL THEN 0 " & _
                                                        "           WHEN T.PRICE IS NOT NULL THEN CONVERT(DECIMAL(18, 2), T.PRICE*DI.DO_WT)  " & _
                                                        " 	        WHEN ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0) * DI.DO_QTY) " & _
                                                        " 		    WHEN ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0) * DI.DO_WT) " & _
                                                        " 	  END INV_AMT  " & _
                                                        "  FROM CS_DO D LEFT JOIN CS_DO_ITEM DI ON D.DO_NO = DI.DO_NO " & _
                                                        "					LEFT JOIN CS_TRANSFER_ITEM T ON DI.PACK_NO = T.PACK_NO  " & _
                                                        "					LEFT JOIN CS_CUSTOMER_PO CPO ON D.CUST_CODE = CPO.CUST_CODE AND CPO.CPO_NO = D.ORDER_NO AND CPO.MAT_CODE = DI.MAT_CODE AND CPO.SIZE = DI.SIZE  " & _
                                                        "					LEFT JOIN CS_CUSTOMER_PO CPO2 ON D.CUST_CODE = CPO2.CUST_CODE AND CPO2.CPO_NO = D.CONTRACT_NO AND CPO2.MAT_CODE = DI.MAT_CODE AND CPO2.SIZE = DI.SIZE  " & _
                                                        "					LEFT JOIN CS_CUSTOMER_PO CPO3 ON D.CUST_CODE = CPO3.CUST_CODE AND CPO3.CPO_NO = D.PRICE_REF_NO AND CPO3.MAT_CODE = DI.MAT_CODE AND CPO3.SIZE = DI.SIZE   " & _
                                                        "  WHERE CPO.CANCEL_FLAG IS NULL " & _
                                                        "	  AND CPO2.CANCEL_FLAG IS NULL  " & _
                                                        "	  AND CPO3.CANCEL_FLAG IS NULL  " & _
                                                        "     AND D.DO_NO = @DO_NO   " & _
                                                        "  ORDER BY DI.ITEM "
                    ' For these customers the rows come from the stored procedure CSP10D_LOADDO,
                    ' called with @DO_NO only.
                    adapter.SelectCommand.CommandType = CommandType.StoredProcedure
                    adapter.SelectCommand.CommandText = "[CSP10D_LOADDO]"
                    adapter.SelectCommand.Parameters.AddWithValue("@DO_NO", DONo)

                End If
                ' Fill adds rows to what the table already holds, so clearing first leaves only
                ' this D/O's items in the grid.
                DataTable1.Clear()
                adapter.Fill(DataTable1)
                ' VAT is recomputed from the freshly filled grid so the total and the VAT amount
                ' agree.
                CalVATAmount()
            Catch ex As Exception
                ' A failure while loading items only shows the message; the method still returns
                ' True with whatever rows were filled.
                MsgBox(ex.Message)
            End Try
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Refills the item grid for a D/O without repeating any mode, lock, expiry or approval check.
    ''' The header fields and the Save button are left unchanged.
    ''' </summary>
    Private Sub ReLoadDO(ByVal doNo As String)

        Try
            'Select Item ของ DO นั้น
            Dim adapter As New SqlDataAdapter
            adapter.SelectCommand = sqlconn.CreateCommand()

            DataTable1.Clear()
            ' The free-zone query is the same one the initial load uses and depends on the current
            ' price-type control value.
            If IS_FREEZONE Then
                adapter.SelectCommand.CommandText = " SELECT DO_NO, ITEM " & _
                    " 	, PACK_NO, MAT_NO, DO_QTY, convert(decimal(19,0), DO_WT) DO_WT " & _
                    " 	, DO_QTY OLD_QTY, convert(decimal(19,0), DO_WT) OLD_WT " & _
                    " 	, ISNULL(PRICE,0) PRICE " & _
                    " 	, CASE  WHEN @PRC_TYPE = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(PRICE,0) * DO_QTY) " & _
                    " 		    WHEN @PRC_TYPE = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(PRICE,0) * DO_WT) " & _
                    " 	  END INV_AMT " & _
                    " FROM CS_DO_ITEM  " & _
                    " WHERE DO_NO = @DO_NO   " & _
                    " AND CANCEL_FLAG IS NULL " & _
                    " ORDER BY DO_NO, ITEM "
                adapter.SelectCommand.Parameters.AddWithValue("@DO_NO", doNo)
                adapter.SelectCommand.Parameters.AddWithValue("@PRC_TYPE", RdoPRC_TYPE.EditValue)
            Else
                ' The price comes from the ORDER_NO PO, then the CONTRACT_NO PO, then the transfer
                ' price, then 0. When neither PO matches, the amount is transfer price × DO_WT.
                ' For example, a transfer price of 8 and a weight of 500 gives 4000.00, and the
                ' type reports 2.
                adapter.SelectCommand.CommandText = " SELECT D.DO_NO, DI.ITEM, DI.PACK_NO, DI.MAT_NO, DI.DO_QTY, convert(decimal(19,0), DI.DO_WT) DO_WT " & _
                                                    " 	, DI.DO_QTY OLD_QTY, convert(decimal(19,0), DI.DO_WT) OLD_WT " & _
                                                    " 	, CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO.PRICE, CPO2.PRICE), ISNULL(TR.PRICE, 0))) PRICE " & _
                                                    " 	, CASE WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL THEN 2 ELSE ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE) END PRC_TYPE " & _
                                                    " 	, CASE  WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL THEN CONVERT(DECIMAL(19,2),ISNULL(TR.PRICE, 0)* DI.DO_WT) " & _
                                                    " 	        WHEN ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE) = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO.PRICE, CPO2.PRICE), 0) * DI.DO_QTY) " & _
                                                    " 		    WHEN ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE) = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO.PRICE, CPO2.PRICE), 0) * DI.DO_WT) " & _
                                                    " 	  END INV_AMT  " & _
                                                    "  FROM CS_DO D LEFT JOIN CS_DO_ITEM DI ON D.DO_NO = DI.DO_NO " & _
                                                    "					LEFT JOIN CS_CUSTOMER_PO CPO ON D.CUST_CODE = CPO.CUST_CODE AND CPO.CPO_NO = D.ORDER_NO AND CPO.MAT_CODE = DI.MAT_CODE AND CPO.SIZE = DI.SIZE  " & _
                                                    "					LEFT JOIN CS_CUSTOMER_PO CPO2 ON D.CUST_CODE = CPO2.CUST_CODE AND CPO2.CPO_NO = D.CONTRACT_NO AND CPO2.MAT_CODE = DI.MAT_CODE AND CPO2.SIZE = DI.SIZE  " & _
                                                    "					LEFT JOIN CS_TRANSFER_ITEM TR ON DI.PACK_NO = TR.PACK_NO   " & _
                                                    "  WHERE CPO.CANCEL_FLAG IS NULL " & _
                                                    "	  AND CPO2.CANCEL_FLAG IS NULL  " & _
                                                    "	  AND DI.CANCEL_FLAG IS NULL  " & _
                                                    "     AND D.DO_NO = @DO_NO   " & _
                                                    "  ORDER BY DI.ITEM "
                adapter.SelectCommand.Parameters.AddWithValue("@DO_NO", doNo)
                adapter.SelectCommand.Parameters.AddWithValue("@PRC_TYPE", RdoPRC_TYPE.EditValue)
            End If
            DataTable1.Clear()
            ' Fill appends, so the table is cleared just before it to avoid duplicated items.
            adapter.Fill(DataTable1)
            CalVATAmount()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Derives the VAT amount from the grid's INV_AMT total and the VAT rate. Both item loaders
    ''' call it after every fill.
    ''' </summary>
    Private Sub CalVATAmount()

        ' Forces the footer summaries to be recalculated from the current rows before the total is
        ' read.
        GridView1.UpdateTotalSummary()
        If GridView1.Columns("INV_AMT").SummaryItem.SummaryValue IsNot Nothing _
                And TbxVAT_RATE.EditValue <> 0 Then
            ' VAT is the total × rate / 100; for example, a total of 10000 at rate 7 gives 700.
            TbxVAT_AMT.EditValue = GridView1.Columns("INV_AMT").SummaryItem.SummaryValue * TbxVAT_RATE.EditValue / 100
        Else
            ' An empty grid, a missing summary or a zero rate gives a VAT of 0.
            TbxVAT_AMT.EditValue = 0
        End If

    End Sub

End Class
