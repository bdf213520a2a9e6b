' Loads invoice data onto the CSP10S form, either an existing invoice with its delivery-order
' lines or uninvoiced delivery orders that become the lines of a new invoice. Each loader fills
' the shared DataTable1, which backs GridView1. Each loader then calls CalVATAmount so the VAT box
' matches the grid's INV_AMT total. The loaders also set NewInvoice and decide whether BtnSave
' stays enabled, based on billing, row locks and the period lock from
' DateFunction.IS_YEARMONTH_LOCKED. Header queries open and close sqlconn themselves. The grid
' loads go through SqlDataAdapter.Fill, which opens and closes the connection when it is found
' closed.
Imports System.Data.SqlClient
Imports ClassConnectionDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class CSP10S
    Inherits System.Windows.Forms.Form

#Region "Functions"

    ''' <summary>
    ''' Returns True only when the invoice header row was found. Missing invoices and query errors
    ''' return False and leave the grid untouched.
    ''' </summary>
    Private Function TryLoadInvoice(ByVal InvNo As String) As Boolean
        Dim isloaded As Boolean = False
        Dim isbilled As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd = sqlconn.CreateCommand
            ' Inner-joins the header to CS_CUSTOMER, so an invoice whose customer code has no
            ' customer row reads as missing. Dates come back as dd/mm/yyyy text (style 103) for
            ' the text boxes.
            sqlcmd.CommandText = " SELECT I.[INVS_NO] " & vbNewLine _
    & " ,CONVERT(VARCHAR(10),I.[INVS_DATE],103) INVS_DATE " & vbNewLine _
    & " ,CONVERT(VARCHAR(10),I.[DUE_DATE],103) DUE_DATE " & vbNewLine _
    & " ,I.[CUST_CODE], C.CUST_NAME, C.CREDIT " & vbNewLine _
    & " ,I.[CONSIGN_FLAG],I.[PRC_TYPE],I.[MC_LINE],I.[CANCEL_FLAG],I.[LOCK_FLAG],I.[VAT_NO],I.[REMARK] " & vbNewLine _
    & " ,I.[USER_ID] " & vbNewLine _
    & " ,CONVERT(VARCHAR(10),I.[UPDATE_TIME],103) UPDATE_TIME " & vbNewLine _
    & " FROM [CS_INVOICE_DO] I, CS_CUSTOMER C " & vbNewLine _
    & " WHERE I.INVS_NO = @INVS_NO " & vbNewLine _
    & " AND I.CUST_CODE = C.CUST_CODE  "
            sqlcmd.Parameters.AddWithValue("@INVS_NO", InvNo)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                TbxINV_NO.Text = dr("INVS_NO").ToString
                TbxINV_DATE.Text = dr("INVS_DATE").ToString
                TbxCREDIT.Text = dr("CREDIT").ToString
                TbxDUE_DATE.Text = dr("DUE_DATE").ToString
                ' The Tag marker stays on the customer editor only while EditValue and the line
                ' are assigned, and is cleared right after. Code that reads Tag during those
                ' assignments can tell a load apart from a user edit.
                LueCUST_CODE.Tag = "LOADINGINVOICE"
                LueCUST_CODE.EditValue = dr("CUST_CODE")
                ' Falls back to the joined name only when the lookup editor has no row for this
                ' code, so a name shown by the lookup is never overwritten.
                If LueCUST_CODE.GetColumnValue("CUST_NAME") Is Nothing Then TbxCUST_NAME.Text = dr("CUST_NAME").ToString
                CboLine.Text = dr("MC_LINE").ToString
                LueCUST_CODE.Tag = Nothing
                RdoPRC_TYPE.EditValue = dr("PRC_TYPE")
                ' A stored "*" means consigned; any other value, including NULL, leaves the box
                ' unchecked.
                ChkCONSIGN_FLAG.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)
                TbxVat_NO.Text = dr("VAT_NO").ToString
                TbxUserID.Text = dr("USER_ID").ToString
                TbxUpdateTime.Text = dr("UPDATE_TIME").ToString
                isloaded = True
            Else
                MsgBox("ไม่มีเลขที่ Invoice นี้")
                ' Clearing the number on a miss leaves isloaded False, so the grid load below is
                ' skipped.
                TbxINV_NO.Text = ""
            End If
            dr.Close()

            ' Finds the highest bill number among the DO transactions (TRANS_TYPE '1') linked to
            ' this invoice. MAX always returns one row, so Read succeeds even with no links, and a
            ' NULL result becomes "" through ToString.
            Dim sqlcmdCheckBILL_NO = sqlconn.CreateCommand
            sqlcmdCheckBILL_NO.CommandText = " SELECT MAX(IW.BILL_NO) BILL_NO " & vbNewLine _
    & " FROM CS_INVOICE_DO ID, CS_INVOICE_DO_ITEM IDI, CS_INVOICE_NEW IW " & vbNewLine _
    & " WHERE ID.INVS_NO = IDI.INVS_NO " & vbNewLine _
    & " AND IDI.INV_NO = IW.TRANS_NO " & vbNewLine _
    & " AND IW.TRANS_TYPE = '1'  " & vbNewLine _
    & " AND ID.INVS_NO = @INVS_NO "
            sqlcmdCheckBILL_NO.Parameters.AddWithValue("@INVS_NO", InvNo)

            Dim drBILLNO As SqlDataReader = sqlcmdCheckBILL_NO.ExecuteReader
            If drBILLNO.Read Then
                If Not drBILLNO("BILL_NO").ToString = "" Then
                    ' A billed invoice disables Save here. isbilled carries this forward so the
                    ' later enable step does not turn Save back on.
                    MsgBox("Invoice มีเลขที่ใบวางบิลแล้ว  ไม่สามารถ Print หรือ Save ได้")
                    BtnSave.Enabled = False
                    isbilled = True
                End If
            End If
            drBILLNO.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs whether or not either query threw, so the grid load below starts with the
            ' connection closed, as Fill expects.
            sqlconn.Close()
        End Try

        If isloaded Then
            LoadCreditLine()
            ' Marks the form as editing an existing invoice. The DO loaders set True instead.
            NewInvoice = False
            Try
                Dim sqldaDO As New SqlDataAdapter()
                sqldaDO.SelectCommand = sqlconn.CreateCommand
                ' Pulls the stored invoice lines with their DO number, and LOCK_FLAG from
                ' CS_INVOICE_NEW for each DO. Lines cancelled on either the invoice item or the DO
                ' item are left out. The sort by IDI.ITEM keeps the invoice's own line order.
                sqldaDO.SelectCommand.CommandText = " SELECT IDI.ITEM INV_ITEM, II.INV_NO DO_NO, II.ITEM  " & vbNewLine _
        & "     , II.PACK_NO, II.MAT_NO, II.MAT_CODE, II.DO_QTY, convert(decimal(19,0), II.DO_WT) DO_WT " & vbNewLine _
        & "     , II.OLD_QTY, CONVERT(DECIMAL(19,0),II.OLD_WT) OLD_WT, CONVERT(DECIMAL(19,2),II.PRICE) PRICE, II.INV_AMT, N.LOCK_FLAG  " & vbNewLine _
        & "     FROM CS_INVOICE_DO ID, CS_INVOICE_DO_ITEM IDI, CS_INVOICE_ITEM II, CS_DO_ITEM DI, CS_INVOICE_NEW N  " & vbNewLine _
        & " WHERE ID.INVS_NO = IDI.INVS_NO " & vbNewLine _
        & " AND IDI.INV_NO = II.INV_NO " & vbNewLine _
        & " AND IDI.INV_NO = N.TRANS_NO " & vbNewLine _
        & " AND II.INV_NO = DI.DO_NO  " & vbNewLine _
        & " AND II.ITEM = DI.ITEM  " & vbNewLine _
        & " AND II.CANCEL_FLAG IS NULL  " & vbNewLine _
        & " AND DI.CANCEL_FLAG IS NULL  " & vbNewLine _
        & " AND ID.INVS_NO = @INVS_NO " & vbNewLine _
        & " ORDER BY IDI.ITEM, II.INV_NO, II.ITEM  "
                sqldaDO.SelectCommand.Parameters.AddWithValue("@INVS_NO", InvNo)
                ' Clearing first makes the grid show only this invoice, replacing whatever was
                ' loaded before.
                DataTable1.Clear()
                sqldaDO.Fill(DataTable1)
                GridView1.ExpandAllGroups()

                ' Runs after Fill so the INV_AMT summary is recomputed from the new rows.
                CalVATAmount()

                ' One locked DO line is enough to lock the whole invoice.
                Dim lockflag As Boolean = False
                For Each row As DataRow In DataTable1.Rows
                    If row("LOCK_FLAG").ToString = "*" Then lockflag = True
                Next

                ' The checks run in a fixed order: period lock, then row lock, then billing. The
                ' first two return early with Save disabled. Rows stay in the grid for viewing
                ' either way.
                If DateFunction.IS_YEARMONTH_LOCKED(TbxINV_DATE.Text.Trim) Then
                    MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                    BtnSave.Enabled = False
                    Return isloaded
                End If

                If lockflag Then
                    MsgBox("Invoice Lock แล้ว ไม่สามารถ Print หรือ Save ได้")
                    BtnSave.Enabled = False
                    Return isloaded
                End If

                ' Reached only when neither lock applies, so Save ends enabled exactly when no
                ' bill number was found.
                BtnSave.Enabled = Not isbilled
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Return isloaded
    End Function

    ''' <summary>
    ''' Builds a new invoice from every uninvoiced, uncancelled DO of the selected customer dated on
    ''' the invoice date. The consignment box and price-type choice narrow which DOs qualify.
    ''' </summary>
    Private Sub TryLoadDO()
        Dim isloaded As Boolean = False
        LoadCreditLine()
        NewInvoice = True
        Try
            Dim sqldaDO As New SqlDataAdapter
            sqldaDO.SelectCommand = sqlconn.CreateCommand
            ' Price source priority is CPO3 (PRICE_REF_NO), then CPO (ORDER_NO), then CPO2
            ' (CONTRACT_NO), all matched on customer, material and size. Type '1' multiplies by
            ' quantity and '2' by weight. Example: CPO3 missing and CPO gives 12.50 with type '1'
            ' on DO_QTY 4, so INV_AMT is 50.00. With no PO match at all, PRC_TYPE becomes 2 and
            ' INV_AMT 0. A matched PO row that is cancelled removes the whole item, since the
            ' CANCEL_FLAG test sits in WHERE rather than in the join.
            sqldaDO.SelectCommand.CommandText = " SELECT DO_NO, ITEM, PACK_NO, MAT_NO, MAT_CODE, DO_QTY, DO_WT, ISNULL(OLD_QTY,0) OLD_QTY, ISNULL(OLD_WT,0) OLD_WT, PRICE, PRC_TYPE, INV_AMT  " & vbNewLine _
     & " FROM (  " & vbNewLine _
     & " 							SELECT D.DO_NO, D.CONSIGN_FLAG, DI.ITEM, DI.PACK_NO, DI.MAT_NO, DI.MAT_CODE, DI.DO_QTY, convert(decimal(19,0), DI.DO_WT) DO_WT   " & vbNewLine _
     & "                             , DI.DO_QTY OLD_QTY, convert(decimal(19,0), DI.DO_WT) OLD_WT   " & vbNewLine _
     & "                             , CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0)) PRICE   " & vbNewLine _
     & "                             , CASE WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL AND CPO3.PRC_TYPE IS NULL THEN 2 ELSE ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) END PRC_TYPE   " & vbNewLine _
     & "                             , CASE  WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL AND CPO3.PRC_TYPE IS NULL THEN 0   " & vbNewLine _
     & "                                     WHEN ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0) * DI.DO_QTY)   " & vbNewLine _
     & "                                     WHEN ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0) * DI.DO_WT)   " & vbNewLine _
     & "                                 END INV_AMT   " & vbNewLine _
     & "                             FROM CS_DO D LEFT JOIN CS_DO_ITEM DI ON D.DO_NO = DI.DO_NO   " & vbNewLine _
     & "                                             LEFT JOIN CS_CUSTOMER_PO CPO ON D.CUST_CODE = CPO.CUST_CODE AND CPO.CPO_NO = D.ORDER_NO AND CPO.MAT_CODE = DI.MAT_CODE AND CPO.SIZE = DI.SIZE    " & vbNewLine _
     & "                                             LEFT JOIN CS_CUSTOMER_PO CPO2 ON D.CUST_CODE = CPO2.CUST_CODE AND CPO2.CPO_NO = D.CONTRACT_NO AND CPO2.MAT_CODE = DI.MAT_CODE AND CPO2.SIZE = DI.SIZE    " & vbNewLine _
     & "                                             LEFT JOIN CS_CUSTOMER_PO CPO3 ON D.CUST_CODE = CPO3.CUST_CODE AND CPO3.CPO_NO = D.PRICE_REF_NO AND CPO3.MAT_CODE = DI.MAT_CODE AND CPO3.SIZE = DI.SIZE    " & vbNewLine _
     & "                             WHERE CPO.CANCEL_FLAG IS NULL   " & vbNewLine _
     & "                                 AND CPO2.CANCEL_FLAG IS NULL    " & vbNewLine _
     & "                                 AND CPO3.CANCEL_FLAG IS NULL    " & vbNewLine _
     & "                                 AND DI.CANCEL_FLAG IS NULL    " & vbNewLine _
     & " 								AND D.CANCEL_FLAG IS NULL  " & vbNewLine _
     & " 								AND D.INV_FLAG IS NULL  " & vbNewLine _
     & "                                 AND D.DO_DATE = CONVERT(VARCHAR(10), @INV_DATE, 20)  " & vbNewLine _
     & " 								AND D.CUST_CODE = @CUST_CODE  " & vbNewLine _
     & " ) AA  " & vbNewLine _
     & " WHERE (  " & vbNewLine _
     & " 		(@CONSIGN_FLAG = '1' AND CONSIGN_FLAG IS NULL)  " & vbNewLine _
     & " 		OR  " & vbNewLine _
     & " 		(@CONSIGN_FLAG = '2' AND CONSIGN_FLAG IS NOT NULL)  " & vbNewLine _
     & " 		)  " & vbNewLine _
     & " AND (  " & vbNewLine _
     & " 		(@PRC_TYPE = '1' AND PRC_TYPE = '1')  " & vbNewLine _
     & " 		OR  " & vbNewLine _
     & " 		(@PRC_TYPE = '2' AND (PRC_TYPE = '2' OR PRC_TYPE IS NULL))  " & vbNewLine _
     & " 		)  " & vbNewLine _
     & " ORDER BY DO_NO, ITEM "
            ' DateFunction.ThDate2DBDate converts the text box date. The SQL then formats it with
            ' style 20 (yyyy-mm-dd) before comparing it with DO_DATE.
            sqldaDO.SelectCommand.Parameters.AddWithValue("@INV_DATE", DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim))
            sqldaDO.SelectCommand.Parameters.AddWithValue("@CUST_CODE", LueCUST_CODE.EditValue)
            ' Checked maps to '2', which in the outer filter selects DOs whose CONSIGN_FLAG is
            ' set. Unchecked maps to '1', which selects DOs where it is NULL.
            sqldaDO.SelectCommand.Parameters.AddWithValue("@CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked, "2", "1"))
            ' Price type '2' also admits rows whose resolved type is NULL. Type '1' needs an exact
            ' match.
            sqldaDO.SelectCommand.Parameters.AddWithValue("@PRC_TYPE", RdoPRC_TYPE.EditValue)
            ' Replaces, rather than adds to, any rows already in the grid.
            DataTable1.Clear()
            sqldaDO.Fill(DataTable1)

            CalVATAmount()

            ' In a locked period the DO rows stay visible, but Save is not enabled here and keeps
            ' its previous state.
            If DateFunction.IS_YEARMONTH_LOCKED(TbxINV_DATE.Text.Trim) Then
                MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                Return
            End If

            BtnSave.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a single DO, named in CboDONO, to the new invoice. For customer SMTL it first refuses
    ''' DOs whose price-reference PO has expired.
    ''' </summary>
    Private Sub TryLoadEachDO()
        Dim canload As Boolean = False
        If LueCUST_CODE.Text = "SMTL" Then
            Try
                sqlconn.Open()
                Dim sqlcmdCheckExpirePO = sqlconn.CreateCommand
                ' EXPIRE is 'Y' when the earliest DO date is later than the earliest due date of
                ' the linked PO. Without a linked PO, both MINs are NULL and the CASE yields 'N',
                ' so loading goes ahead.
                sqlcmdCheckExpirePO.CommandText = " SELECT  MIN(D.DO_DATE),  MIN(PO.DUE_DATE), CASE WHEN MIN(D.DO_DATE) > MIN(PO.DUE_DATE) THEN 'Y' ELSE 'N' END EXPIRE " & vbNewLine _
     & " FROM CS_DO D, CS_CUSTOMER_PO PO " & vbNewLine _
     & " WHERE D.PRICE_REF_NO = PO.CPO_NO AND D.DO_NO = @INV_NO "
                sqlcmdCheckExpirePO.Parameters.AddWithValue("@INV_NO", CboDONO.Text.Trim)
                Dim drCheckExpirePO As SqlDataReader = sqlcmdCheckExpirePO.ExecuteReader
                If drCheckExpirePO.Read() Then
                    If drCheckExpirePO("EXPIRE").ToString = "Y" Then
                        MsgBox("เลขที่ PO นี้ expire แล้ว ไม่สามารถออก Invoice ได้")
                        canload = False
                        ' Returning inside Try still runs Finally, so the connection is closed.
                        ' RearrangeItems is not reached on this path.
                        Return
                    End If
                End If
                drCheckExpirePO.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        NewInvoice = True
        Try
            Dim sqldaDO As New SqlDataAdapter
            sqldaDO.SelectCommand = sqlconn.CreateCommand
            ' Uses the same price resolution and filters as TryLoadDO, but selects by DO number
            ' instead of date. Zero-amount lines stay included, because the amount filter is
            ' commented out in the SQL.
            sqldaDO.SelectCommand.CommandText = " SELECT DO_NO, ITEM, PACK_NO, MAT_NO, MAT_CODE, DO_QTY, DO_WT, ISNULL(OLD_QTY,0) OLD_QTY, ISNULL(OLD_WT,0) OLD_WT, PRICE, PRC_TYPE, INV_AMT   " & vbNewLine _
     & "  FROM (   " & vbNewLine _
     & "  							SELECT D.DO_NO, D.CONSIGN_FLAG, DI.ITEM, DI.PACK_NO, DI.MAT_NO, DI.MAT_CODE, DI.DO_QTY, convert(decimal(19,0), DI.DO_WT) DO_WT    " & vbNewLine _
     & "                              , DI.DO_QTY OLD_QTY, convert(decimal(19,0), DI.DO_WT) OLD_WT    " & vbNewLine _
     & "                              , CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0)) PRICE    " & vbNewLine _
     & "                              , CASE WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL AND CPO3.PRC_TYPE IS NULL THEN 2 ELSE ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) END PRC_TYPE    " & vbNewLine _
     & "                              , CASE  WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL AND CPO3.PRC_TYPE IS NULL THEN 0    " & vbNewLine _
     & "                                      WHEN ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0) * DI.DO_QTY)    " & vbNewLine _
     & "                                      WHEN ISNULL(CPO3.PRC_TYPE, ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE)) = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO3.PRICE, ISNULL(CPO.PRICE, CPO2.PRICE)), 0) * DI.DO_WT)    " & vbNewLine _
     & "                                  END INV_AMT    " & vbNewLine _
     & "                              FROM CS_DO D LEFT JOIN CS_DO_ITEM DI ON D.DO_NO = DI.DO_NO    " & vbNewLine _
     & "                                              LEFT JOIN CS_CUSTOMER_PO CPO ON D.CUST_CODE = CPO.CUST_CODE AND CPO.CPO_NO = D.ORDER_NO AND CPO.MAT_CODE = DI.MAT_CODE AND CPO.SIZE = DI.SIZE     " & vbNewLine _
     & "                                              LEFT JOIN CS_CUSTOMER_PO CPO2 ON D.CUST_CODE = CPO2.CUST_CODE AND CPO2.CPO_NO = D.CONTRACT_NO AND CPO2.MAT_CODE = DI.MAT_CODE AND CPO2.SIZE = DI.SIZE     " & vbNewLine _
     & "                                              LEFT JOIN CS_CUSTOMER_PO CPO3 ON D.CUST_CODE = CPO3.CUST_CODE AND CPO3.CPO_NO = D.PRICE_REF_NO AND CPO3.MAT_CODE = DI.MAT_CODE AND CPO3.SIZE = DI.SIZE     " & vbNewLine _
     & "                              WHERE CPO.CANCEL_FLAG IS NULL    " & vbNewLine _
     & "                                  AND CPO2.CANCEL_FLAG IS NULL     " & vbNewLine _
     & "                                  AND CPO3.CANCEL_FLAG IS NULL     " & vbNewLine _
     & "                                  AND DI.CANCEL_FLAG IS NULL     " & vbNewLine _
     & "  								AND D.CANCEL_FLAG IS NULL   " & vbNewLine _
     & "  								AND D.INV_FLAG IS NULL   " & vbNewLine _
     & "  								AND D.DO_NO = @INV_NO " & vbNewLine _
     & "  								AND D.CUST_CODE = @CUST_CODE " & vbNewLine _
     & "  ) AA   " & vbNewLine _
     & "  WHERE (   " & vbNewLine _
     & "  		(@CONSIGN_FLAG = '1' AND CONSIGN_FLAG IS NULL)   " & vbNewLine _
     & "  		OR   " & vbNewLine _
     & "  		(@CONSIGN_FLAG = '2' AND CONSIGN_FLAG IS NOT NULL)   " & vbNewLine _
     & "  		)   " & vbNewLine _
     & "  AND (   " & vbNewLine _
     & "  		(@PRC_TYPE = '1' AND PRC_TYPE = '1')   " & vbNewLine _
     & "  		OR   " & vbNewLine _
     & "  		(@PRC_TYPE = '2' AND (PRC_TYPE = '2' OR PRC_TYPE IS NULL))   " & vbNewLine _
     & "  		)   " & vbNewLine _
     & " /*AND ISNULL(INV_AMT, 0) <> 0*/ " & vbNewLine _
     & "  ORDER BY DO_NO, ITEM  "

            sqldaDO.SelectCommand.Parameters.AddWithValue("@INV_NO", CboDONO.Text.Trim)
            sqldaDO.SelectCommand.Parameters.AddWithValue("@CUST_CODE", LueCUST_CODE.EditValue)
            sqldaDO.SelectCommand.Parameters.AddWithValue("@CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked, "2", "1"))
            sqldaDO.SelectCommand.Parameters.AddWithValue("@PRC_TYPE", RdoPRC_TYPE.EditValue)
            Dim da As New DataSet()
            ' The first Fill into a throwaway DataSet only tests whether any row qualifies.
            sqldaDO.Fill(da)
            If da.Tables(0).Rows.Count > 0 Then
                ' DataTable1 is not cleared, so this second run of the same query appends the DO's
                ' rows to lines already on the grid, and DOs accumulate one per call.
                sqldaDO.Fill(DataTable1)
                GridView1.ExpandAllGroups()
                CalVATAmount()
            Else
                MessageBox.Show("ไม่พบข้อมูล D/O นี้", "Error!", MessageBoxButtons.OK)
            End If

            If DateFunction.IS_YEARMONTH_LOCKED(TbxINV_DATE.Text.Trim) Then
                MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                ' Jumps past enabling Save but still reaches RearrangeItems.
                GoTo RearrangeItems
            End If

            BtnSave.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
' Reached on every path through the loader, including the lock jump and after a caught exception.
' The one exception is the SMTL expiry return.
RearrangeItems:
        ' Called with the whole DataTable1 and the column name INV_ITEM, after rows may have been
        ' appended.
        GlobalFunction.RearrangeItem(DataTable1, "INV_ITEM")
    End Sub

    ''' <summary>
    ''' Refills the grid with the items of a single DO. IS_FREEZONE switches the source of the
    ''' price.
    ''' </summary>
    Private Sub ReLoadDO(ByVal doNo As String)
        Try
            Dim sqldaDO As New SqlDataAdapter
            sqldaDO.SelectCommand = sqlconn.CreateCommand
            DataTable1.Clear()
            If IS_FREEZONE Then
                ' In the IS_FREEZONE branch the price stored on the DO item is used. The amount
                ' follows the form's selected price type, not a PO's type. A NULL price counts as
                ' 0, giving INV_AMT 0.
                sqldaDO.SelectCommand.CommandText = " SELECT DO_NO, ITEM  " _
            & "	, PACK_NO, MAT_NO, DO_QTY, convert(decimal(19,0), DO_WT) DO_WT  " _
            & "	, DO_QTY OLD_QTY, convert(decimal(19,0), DO_WT) OLD_WT  " _
            & "	, ISNULL(PRICE,0) PRICE  " _
            & "	, CASE  WHEN @PRC_TYPE = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(PRICE,0) * DO_QTY)  " _
            & "		    WHEN @PRC_TYPE = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(PRICE,0) * DO_WT)  " _
            & "	  END INV_AMT  FROM CS_DO_ITEM " _
            & "  WHERE DO_NO = @DO_NO  " _
            & "  AND CANCEL_FLAG IS NULL  " _
            & "ORDER BY DO_NO, ITEM "
                sqldaDO.SelectCommand.Parameters.AddWithValue("@DO_NO", doNo)
                sqldaDO.SelectCommand.Parameters.AddWithValue("@PRC_TYPE", RdoPRC_TYPE.EditValue)
            Else
                ' Outside IS_FREEZONE the price comes from CPO (ORDER_NO), then CPO2
                ' (CONTRACT_NO), without the CPO3 price reference. There is also no customer,
                ' consignment or price-type filter.
                sqldaDO.SelectCommand.CommandText = " SELECT D.DO_NO, DI.ITEM, DI.PACK_NO, DI.MAT_NO, DI.DO_QTY, convert(decimal(19,0), DI.DO_WT) DO_WT  " _
            & "	, DI.DO_QTY OLD_QTY, convert(decimal(19,0), DI.DO_WT) OLD_WT  " _
            & "	, CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO.PRICE, CPO2.PRICE), 0)) PRICE  " _
            & "	, CASE WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL THEN 2 ELSE ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE) END PRC_TYPE  " _
            & "	, CASE  WHEN CPO.PRC_TYPE IS NULL AND CPO2.PRC_TYPE IS NULL THEN 0  " _
            & "	        WHEN ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE) = '1' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO.PRICE, CPO2.PRICE), 0) * DI.DO_QTY)  " _
            & "		    WHEN ISNULL(CPO.PRC_TYPE, CPO2.PRC_TYPE) = '2' THEN CONVERT(DECIMAL(19,2),ISNULL(ISNULL(CPO.PRICE, CPO2.PRICE), 0) * DI.DO_WT)  " _
            & "	  END INV_AMT  " _
            & "  FROM CS_DO D LEFT JOIN CS_DO_ITEM DI ON D.DO_NO = DI.DO_NO " _
            & "					LEFT JOIN CS_CUSTOMER_PO CPO ON D.CUST_CODE = CPO.CUST_CODE AND CPO.CPO_NO = D.ORDER_NO AND CPO.MAT_CODE = DI.MAT_CODE AND CPO.SIZE = DI.SIZE  " _
            & "					LEFT JOIN CS_CUSTOMER_PO CPO2 ON D.CUST_CODE = CPO2.CUST_CODE AND CPO2.CPO_NO = D.CONTRACT_NO AND CPO2.MAT_CODE = DI.MAT_CODE AND CPO2.SIZE = DI.SIZE  " _
            & "   WHERE CPO.CANCEL_FLAG IS NULL " _
            & "	  AND CPO2.CANCEL_FLAG IS NULL   " _
            & "	  AND DI.CANCEL_FLAG IS NULL   " _
            & "    AND D.DO_NO = @DO_NO    " _
            & " ORDER BY DI.ITEM "
                sqldaDO.SelectCommand.Parameters.AddWithValue("@DO_NO", doNo)
                sqldaDO.SelectCommand.Parameters.AddWithValue("@PRC_TYPE", RdoPRC_TYPE.EditValue)
            End If
            DataTable1.Clear()
            sqldaDO.Fill(DataTable1)
            CalVATAmount()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the VAT amount to the grid's INV_AMT total times the rate, divided by 100. Example: a
    ''' total of 10000 at rate 7 gives 700.
    ''' </summary>
    Private Sub CalVATAmount()
        ' Forces the total to reflect the rows just filled before it is read.
        GridView1.UpdateTotalSummary()
        If Not GridView1.Columns("INV_AMT").SummaryItem.SummaryValue Is Nothing And TbxVAT_RATE.EditValue <> 0 Then
            TbxVAT_AMT.EditValue = _
                (GridView1.Columns("INV_AMT").SummaryItem.SummaryValue * TbxVAT_RATE.EditValue) / 100
        Else
            ' Used when there is no summary value or the rate is 0, so the VAT box always holds a
            ' number.
            TbxVAT_AMT.EditValue = 0
        End If
    End Sub

    Private Sub CalVATAmountBackup()
        '2008-01-21
        totalvatamt = Nothing
        ' Resets the running total first, so each call sums from scratch.
        GridView1.UpdateTotalSummary()
        Dim cVATRunItem As String = ""
        If Not GridView1.Columns("INV_AMT").SummaryItem.SummaryValue Is Nothing And TbxVAT_RATE.EditValue <> 0 Then
            Dim i As Integer
            For i = 0 To DataTable1.Rows.Count - 1
                ' Passes each index from 0 to the row count minus 1 as a row handle to
                ' GetGroupSummaryValue, using the group summary item looked up by the key "3". The
                ' result is summed as a decimal.
                totalvatamt += Convert.ToDecimal(GridView1.GetGroupSummaryValue(i, GridView1.GroupSummary("3")))
            Next
            TbxVAT_AMT.EditValue = totalvatamt
        Else
            TbxVAT_AMT.EditValue = 0
        End If
    End Sub

#End Region
End Class
