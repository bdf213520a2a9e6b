' Loads unshipped consignment finished-goods packs for the chosen customer, price type and
' receiving-date range into DataTable1 when the load button is clicked. Each pack gets a price and
' amount, taken from a matching invoice line if there is one, or else from the part's
' cutting-charge unit price. A filled invoice-number box picks a query that skips packs already on
' that invoice, tags rows 'Y' and adds to the table's existing rows. An empty box picks a query
' that clears the table first and tags rows 'W'. Both paths call CalVATAmount after filling, and
' RearrangeItem always runs last.
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class CSP10G_MST
    Inherits System.Windows.Forms.Form

    Private Sub BtnLoadTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadTable.Click
        ' All four inputs are required; if any is missing no query runs, but RearrangeItem below
        ' still renumbers the current rows. The plain And evaluates every test rather than
        ' stopping at the first false one.
        If LueCUST_CODE.EditValue IsNot Nothing And TbxBDate.Text.Trim <> "" And TbxEDate.Text.Trim <> "" And RdoPRC_TYPE.EditValue IsNot Nothing Then
            If TbxINV_NO.Text.Trim <> "" Then
                Try
                    Dim da As New SqlDataAdapter
                    da.SelectCommand = sqlconn.CreateCommand
                    ' SqlCommand.CommandTimeout is counted in seconds.
                    da.SelectCommand.CommandTimeout = 60000
                    ' MAT_SPEC and SIZE use the NEW_ values only when CHGSPEC_FLAG is '*'. PRICE
                    ' falls back from the invoice line to the part's unit price to 0. With no
                    ' invoice PRC_TYPE, type '1' multiplies by REMAIN_QTY and any other type by
                    ' REMAIN_WT, rounded to DECIMAL(18,2): price 2.5, qty 10, weight 123.4 gives
                    ' 25.00 for type '1' and 308.50 otherwise. The LEFT JOIN to CS_INVOICE_ITEM
                    ' can return one row per invoice line for the same pack.
                    da.SelectCommand.CommandText = " SELECT FG.PACK_NO, FG.CONSIGN_FLAG, FG.PART_CODE   " & vbCrLf & _
                                                   " , CASE WHEN FG.CHGSPEC_FLAG='*' THEN FG.NEW_SPEC ELSE (SELECT M.MAT_SPEC FROM CS_MATERIAL M WHERE M.MAT_CODE=FG.MAT_CODE) END [MAT_SPEC]   " & vbCrLf & _
                                                   " , CASE WHEN FG.CHGSPEC_FLAG='*' THEN FG.NEW_SIZE ELSE FG.SIZE END [SIZE]   " & vbCrLf & _
                                                   " , FG.REMAIN_QTY INV_QTY, FG.REMAIN_WT INV_WT   " & vbCrLf & _
                                                   " , ISNULL(II.PRICE, ISNULL(P.CUTTING_CHARGE_UNIT_PRICE, 0)) PRICE  " & vbCrLf & _
                                                   " , CASE WHEN II.PRC_TYPE IS NOT NULL THEN II.INV_AMT ELSE   " & vbCrLf & _
                                                   " " & vbTab & vbTab & "CASE WHEN P.CUTTING_CHARGE_UNIT_PRICE_TYPE IS NOT NULL AND P.CUTTING_CHARGE_UNIT_PRICE_TYPE = '1' THEN CONVERT(DECIMAL(18, 2), ISNULL(P.CUTTING_CHARGE_UNIT_PRICE, 0)*FG.REMAIN_QTY)   " & vbCrLf & _
                                                   "  " & vbTab & vbTab & vbTab & "ELSE CONVERT(DECIMAL(18, 2), ISNULL(P.CUTTING_CHARGE_UNIT_PRICE, 0)*FG.REMAIN_WT) END  " & vbCrLf & _
                                                   "   END INV_AMT  " & vbCrLf & _
                                                   " , FG.OUT_NO, FG.OUT_FLAG, FG.OUT_MC, FG.CANCEL_FLAG   " & vbCrLf & _
                                                   " , ISNULL(II.INV_NO,'') INV_NO, 'Y' COLOR   " & vbCrLf & _
                                                   " FROM CS_FINISH_GOODS FG LEFT OUTER JOIN CS_INVOICE_ITEM II ON FG.PACK_NO = II.PACK_NO  " & vbCrLf & _
                                                   " " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "LEFT JOIN CS_PART_CODE P ON FG.PART_CODE = P.PART_CODE  " & vbCrLf & _
                                                   " WHERE FG.CONSIGN_FLAG IS NOT NULL  " & vbCrLf & _
                                                   " AND FG.OUT_MC IS NULL  " & vbCrLf & _
                                                   " AND FG.OUT_FLAG IS NULL  " & vbCrLf & _
                                                   " AND FG.OUT_NO IS NULL  " & vbCrLf & _
                                                   " AND SUBSTRING(FG.WH_CODE, 3, 2) = 'GD'  " & vbCrLf & _
                                                   " AND FG.IN_DATE >= CONVERT(DATETIME, @BDATE, 20)  " & vbCrLf & _
                                                   " AND FG.IN_DATE <= CONVERT(DATETIME, @EDATE, 20)  " & vbCrLf & _
                                                   " AND ((@CUTTING_CHARGE_UNIT_PRICE_TYPE = '1' AND P.CUTTING_CHARGE_UNIT_PRICE_TYPE IS NULL) OR (P.CUTTING_CHARGE_UNIT_PRICE_TYPE = @CUTTING_CHARGE_UNIT_PRICE_TYPE ))  " & vbCrLf & _
                                                   " AND FG.CUST_CODE = @CUST_CODE " & vbCrLf & _
                                                   " AND FG.SIZE NOT LIKE '%SCRAP' " & vbCrLf & _
                                                   " AND FG.PART_CODE IS NOT NULL " & vbCrLf & _
                                                   " AND FG.PACK_NO NOT IN (SELECT PACK_NO FROM CS_INVOICE_ITEM WHERE INV_NO = @INV_NO) "
                    ' AddWithValue takes the SQL type from the runtime type of each EditValue, so
                    ' the parameter types follow the controls' values.
                    da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", Me.LueCUST_CODE.EditValue)
                    da.SelectCommand.Parameters.AddWithValue("@CUTTING_CHARGE_UNIT_PRICE_TYPE", Me.RdoPRC_TYPE.EditValue)
                    ' Both dates pass through DateFunction.ThDate2DBDate and then through CONVERT
                    ' style 20, which reads 'yyyy-mm-dd hh:mi:ss' text. Both range ends are
                    ' inclusive.
                    da.SelectCommand.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(Me.TbxBDate.Text.Trim))
                    da.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(Me.TbxEDate.Text.Trim))
                    ' The NOT IN subquery drops every pack already on this invoice, so only packs
                    ' that could still be added remain.
                    da.SelectCommand.Parameters.AddWithValue("@INV_NO", Me.TbxINV_NO.Text.Trim)
                    ' DataTable1 is not cleared on this path, so the fetched rows are added after
                    ' the ones it already holds.
                    da.Fill(DataTable1)
                    ' CalVATAmount runs only after a successful fill, so it works on the rows just
                    ' loaded.
                    CalVATAmount()
                Catch ex As Exception
                    ' A failed query or fill only shows the message, and DataTable1 keeps whatever
                    ' rows it had reached.
                    MsgBox(ex.Message)
                End Try
            Else
                Try
                    Dim da As New SqlDataAdapter
                    da.SelectCommand = sqlconn.CreateCommand
                    da.SelectCommand.CommandTimeout = 60000
                    ' This variant has no PART_CODE column, no SCRAP-size filter and no invoice
                    ' exclusion, and it tags rows 'W'. Its other filters and its price and amount
                    ' rules match the query above.
                    da.SelectCommand.CommandText = " SELECT FG.PACK_NO, FG.CONSIGN_FLAG  " & vbCrLf & _
                                                   " , CASE WHEN FG.CHGSPEC_FLAG='*' THEN FG.NEW_SPEC ELSE (SELECT M.MAT_SPEC FROM CS_MATERIAL M WHERE M.MAT_CODE=FG.MAT_CODE) END [MAT_SPEC]  " & vbCrLf & _
                                                   " , CASE WHEN FG.CHGSPEC_FLAG='*' THEN FG.NEW_SIZE ELSE FG.SIZE END [SIZE]  " & vbCrLf & _
                                                   " , FG.REMAIN_QTY INV_QTY, FG.REMAIN_WT INV_WT  " & vbCrLf & _
                                                   " , ISNULL(II.PRICE, ISNULL(P.CUTTING_CHARGE_UNIT_PRICE, 0)) PRICE " & vbCrLf & _
                                                   " , CASE WHEN II.PRC_TYPE IS NOT NULL THEN II.INV_AMT ELSE  " & vbCrLf & _
                                                   " " & vbTab & vbTab & "CASE WHEN P.CUTTING_CHARGE_UNIT_PRICE_TYPE IS NOT NULL AND P.CUTTING_CHARGE_UNIT_PRICE_TYPE = '1' THEN CONVERT(DECIMAL(18, 2), ISNULL(P.CUTTING_CHARGE_UNIT_PRICE, 0)*FG.REMAIN_QTY)  " & vbCrLf & _
                                                   "  " & vbTab & vbTab & vbTab & "ELSE CONVERT(DECIMAL(18, 2), ISNULL(P.CUTTING_CHARGE_UNIT_PRICE, 0)*FG.REMAIN_WT) END " & vbCrLf & _
                                                   "   END INV_AMT " & vbCrLf & _
                                                   " , FG.OUT_NO, FG.OUT_FLAG, FG.OUT_MC, FG.CANCEL_FLAG  " & vbCrLf & _
                                                   " , ISNULL(II.INV_NO,'') INV_NO, 'W' COLOR  " & vbCrLf & _
                                                   " FROM CS_FINISH_GOODS FG LEFT OUTER JOIN CS_INVOICE_ITEM II ON FG.PACK_NO = II.PACK_NO " & vbCrLf & _
                                                   " " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "LEFT JOIN CS_PART_CODE P ON FG.PART_CODE = P.PART_CODE " & vbCrLf & _
                                                   " WHERE FG.CONSIGN_FLAG IS NOT NULL " & vbCrLf & _
                                                   " AND FG.OUT_MC IS NULL " & vbCrLf & _
                                                   " AND FG.OUT_FLAG IS NULL " & vbCrLf & _
                                                   " AND FG.OUT_NO IS NULL " & vbCrLf & _
                                                   " AND SUBSTRING(FG.WH_CODE, 3, 2) = 'GD'  " & vbCrLf & _
                                                   " AND FG.PART_CODE IS NOT NULL " & vbCrLf & _
                                                   " AND FG.IN_DATE >= CONVERT(DATETIME, @BDATE, 20) " & vbCrLf & _
                                                   " AND FG.IN_DATE <= CONVERT(DATETIME, @EDATE, 20) " & vbCrLf & _
                                                   " AND ((@CUTTING_CHARGE_UNIT_PRICE_TYPE = '1' AND P.CUTTING_CHARGE_UNIT_PRICE_TYPE IS NULL) OR (P.CUTTING_CHARGE_UNIT_PRICE_TYPE = @CUTTING_CHARGE_UNIT_PRICE_TYPE )) " & vbCrLf & _
                                                   " AND FG.CUST_CODE = @CUST_CODE "
                    da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", Me.LueCUST_CODE.EditValue)
                    da.SelectCommand.Parameters.AddWithValue("@CUTTING_CHARGE_UNIT_PRICE_TYPE", Me.RdoPRC_TYPE.EditValue)
                    da.SelectCommand.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(Me.TbxBDate.Text.Trim))
                    da.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(Me.TbxEDate.Text.Trim))
                    ' Clearing right before Fill makes the table hold only this query's result.
                    ' Rows are also cleared when the query later fails.
                    DataTable1.Clear()
                    da.Fill(DataTable1)
                    CalVATAmount()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
        ' This runs on every click, whether validation failed, a query threw, or the load
        ' succeeded, so the ITEM numbering always follows the table's current rows.
        RearrangeItem(DataTable1, "ITEM")
    End Sub
End Class
