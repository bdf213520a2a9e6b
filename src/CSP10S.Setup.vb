' Loads reference data, fills form fields and resets them for a new entry, using SQL Server
' through the shared connection sqlconn. InitControl fills the VAT rate, the free-zone flag and
' the customer lookup. LoadCreditLine and LoadPrcType fill fields from the current customer code
' or invoice number. ClearControl resets the entry fields. CheckMonthInv tells whether a delivery
' order falls in the invoice date's month and year. Each method that opens sqlconn closes it in
' Finally, so it must be closed on entry, and errors go to a message box instead of being raised.
Imports System.Data.SqlClient
Partial Public Class CSP10S
    Inherits System.Windows.Forms.Form

    Private Sub InitControl()
        TbxINV_NO.InitControl(sqlconn, "INV_NO", "CS_INVOICE")
        TbxINV_NO.popupTextbox.BackColor = System.Drawing.Color.Azure
        TbxINV_DATE.Text = THDateNow()

        Try
            ' If CS_VAT_RATE has no rows, the VAT box keeps whatever text it already had.
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT TOP 1 VAT_RATE FROM CS_VAT_RATE"
            Dim rd As SqlDataReader = sqlcmd.ExecuteReader
            If rd.Read Then
                TbxVAT_RATE.Text = rd("VAT_RATE").ToString
            End If
            ' The first reader must be closed before the same command runs again, since the
            ' connection cannot have two open readers by default.
            rd.Close()

            ' Only the first branch row with USE_FLAG '*' is checked, and IS_FREEZONE is only ever
            ' set to True here, never back to False.
            sqlcmd.CommandText = " SELECT FREEZONE_FLAG " & _
                                 "FROM ALVINOR_BRANCH " & _
                                 "WHERE USE_FLAG = '*' "
            Dim reader As SqlDataReader = sqlcmd.ExecuteReader
            If reader.Read Then
                If reader("FREEZONE_FLAG").ToString = "*" Then
                    IS_FREEZONE = True
                End If
            End If
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        '//// Load customer data combobox
        Try
            ' The connection was closed in the Finally above, so Fill opens and closes it itself.
            ' Cancelled customers are left out, and the lookup both shows and returns CUST_CODE.
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME, CPO_FLAG, SPC_TWOLINE, CREDIT FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim dt As New DataTable
            da.Fill(dt)
            LueCUST_CODE.Properties.DataSource = dt
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ReportViewerMini1.CrystalReportViewer1.DisplayToolbar = False
    End Sub

    Private Sub LoadCreditLine()
        ' A blank or whitespace-only customer code skips the query and leaves the credit boxes as
        ' they are.
        If LueCUST_CODE.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The balance subquery is inner-joined, so a customer with no CS_CREDIT_BALANCE rows
            ' returns nothing and the three boxes are cleared.
            sqlcmd.CommandText = " select C.CUST_CODE, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CPO_FLAG, C.CREDIT " & _
                                 " 	, CASE C.SPC_TWOLINE WHEN 'Y' THEN 6 ELSE 12 END NUMRECORD " & _
                                 " 	, CB.CREDIT_LINE, CB.TOTAL_AMT, CB.VALIDITY_DATE " & _
                                 " from CS_CUSTOMER C, (select CUST_CODE, MAX(CREDIT_LINE) CREDIT_LINE, SUM(TOTAL_AMT) TOTAL_AMT, CONVERT(VARCHAR(10),MIN(VALIDITY_DATE), 103) VALIDITY_DATE " & _
                                 " 		from CS_CREDIT_BALANCE " & _
                                 " 		where CUST_CODE = @CUST_CODE " & _
                                 " 		group by CUST_CODE) CB " & _
                                 " where C.CANCEL_FLAG is null " & _
                                 "   and C.CUST_CODE = @CUST_CODE "
            ' This single parameter fills both @CUST_CODE places in the query. The balance row
            ' gives the highest credit line, the summed amount (rows of 500 and 300 give 800) and
            ' the earliest validity date as dd/mm/yyyy text.
            sqlcmd.Parameters.AddWithValue("@CUST_CODE", LueCUST_CODE.Text.Trim)
            Dim rd As SqlDataReader = sqlcmd.ExecuteReader
            If rd.Read Then
                TbxCreditLine.Text = rd("CREDIT_LINE").ToString
                TbxCreditBalance.Text = rd("TOTAL_AMT").ToString
                TbxValidityDate.Text = rd("VALIDITY_DATE").ToString
            Else
                TbxCreditLine.Text = ""
                TbxCreditBalance.Text = ""
                TbxValidityDate.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub LoadPrcType()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The price type comes from the delivery order's item 1. A match on the price
            ' reference PO (P3) wins, then the order number PO (P), then the contract PO (P2), and
            ' 2 when none matches. With no P3 match and P giving 1, the result is 1.
            sqlcmd.CommandText = " SELECT CASE WHEN P.PRC_TYPE IS NULL AND P2.PRC_TYPE IS NULL AND P3.PRC_TYPE IS NULL THEN 2 " & _
                                 "ELSE ISNULL(P3.PRC_TYPE, ISNULL(P.PRC_TYPE, P2.PRC_TYPE)) " & _
                                 "END PRC_TYPE " & _
                                 " FROM CS_DO D LEFT JOIN CS_DO_ITEM I ON D.DO_NO = I.DO_NO " & _
                                 "              LEFT JOIN CS_CUSTOMER_PO P ON P.CUST_CODE = D.CUST_CODE AND P.CPO_NO = D.ORDER_NO AND P.MAT_CODE = I.MAT_CODE AND P.SIZE = I.SIZE AND P.CANCEL_FLAG IS NULL " & _
                                 "              LEFT JOIN CS_CUSTOMER_PO P2 ON P2.CUST_CODE = D.CUST_CODE AND P2.CPO_NO = D.CONTRACT_NO AND P2.MAT_CODE = I.MAT_CODE AND P2.SIZE = I.SIZE AND P2.CANCEL_FLAG IS NULL " & _
                                 "              LEFT JOIN CS_CUSTOMER_PO P3 ON P3.CUST_CODE = D.CUST_CODE AND P3.CPO_NO = D.PRICE_REF_NO AND P3.MAT_CODE = I.MAT_CODE AND P3.SIZE = I.SIZE " & _
                                 " WHERE  P.CANCEL_FLAG IS NULL " & _
                                 " AND P2.CANCEL_FLAG IS NULL " & _
                                 " AND I.ITEM = 1 " & _
                                 " AND D.DO_NO = @DO_NO "
            ' The delivery order number is taken from the invoice number box. If no row comes
            ' back, the radio group keeps its current value.
            sqlcmd.Parameters.AddWithValue("@DO_NO", TbxINV_NO.Text.Trim)
            Dim rd As SqlDataReader = sqlcmd.ExecuteReader
            If rd.Read Then
                Me.RdoPRC_TYPE.EditValue = rd("PRC_TYPE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub ClearControl()
        TbxINV_DATE.Text = ThDateNow()
        ' The mask takes a day from 01 to 31, a month from 01 to 12 and a four-digit year.
        TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        TbxCREDIT.Text = ""
        TbxDUE_DATE.Text = ""
        LueCUST_CODE.EditValue = Nothing
        TbxCUST_NAME.Text = ""
        RdoPRC_TYPE.EditValue = Nothing
        ChkCONSIGN_FLAG.Checked = False
        ChkCPO_FLAG.Checked = False
        TbxCreditBalance.Text = ""
        TbxCreditLine.Text = ""
        TbxValidityDate.Text = ""
        CboDONO.Text = ""
        TbxVat_NO.Text = ""
        ' Clearing the dataset removes the rows of every table and keeps the schema.
        DataSet1.Clear()
        TbxVAT_AMT.EditValue = 0
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        BtnSave.Enabled = False
        ReportViewerMini1.Refresh()
        ' totalvatamt is zeroed along with the VAT box so that the next invoice starts from
        ' nothing.
        totalvatamt = 0
    End Sub

    Private Function CheckMonthInv(ByVal DoNo As String) As Boolean
        Dim Result As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The invoice date is passed as text and parsed with style 20, so ThDate2DBDate's
            ' output must be in that yyyy-mm-dd form.
            sqlcmd.CommandText = " SELECT YEAR(DO_DATE) [YEAR], MONTH(DO_DATE) [MONTH], YEAR(CONVERT(DATETIME, @INV_DATE, 20)) INV_YEAR, MONTH(CONVERT(DATETIME, @INV_DATE, 20)) INV_MONTH " & _
                                 " FROM CS_DO WHERE DO_NO = @DO_NO "
            sqlcmd.Parameters.AddWithValue("@DO_NO", DoNo)
            sqlcmd.Parameters.AddWithValue("@INV_DATE", ThDate2DBDate(TbxINV_DATE.Text.Trim))
            Dim rd As SqlDataReader = sqlcmd.ExecuteReader
            If rd.Read Then
                ' Both month and year must match, compared as text. An unknown order number or an
                ' error leaves Result False.
                If rd("MONTH").ToString = rd("INV_MONTH").ToString And rd("YEAR").ToString = rd("INV_YEAR").ToString Then
                    Result = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return Result
    End Function
End Class
