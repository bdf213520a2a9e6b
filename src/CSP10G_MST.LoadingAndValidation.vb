' Sets up and resets the invoice form, loads a saved invoice with its item rows, and checks the
' form before a save. Each query runs on the shared sqlconn, which is opened just before the query
' and closed in a Finally block. TryLoadInvoice fills the header controls from CS_INVOICE and
' decides whether BtnSave stays enabled. Only after a successful header load does it fill
' DataTable1 with the items and call CalVATAmount. FindMaxItem and RearrangeItem keep item numbers
' in a DataTable while skipping deleted rows, and ValidateSave checks fields, items and lock
' state, then asks for confirmation.
Imports System.Data.SqlClient
Partial Public Class CSP10G_MST
    Inherits System.Windows.Forms.Form

    Private Sub InitControl()

        TbxINV_DATE.Text = THDateNow()

        ' Stays empty if the symbol query fails or returns no row, and the popup filter at the
        ' INV_NO lookup then matches every invoice number.
        Dim SYMBOL_Value As String = ""
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT dbo.UTIL_GETSEQ_SYMBOL1('CUTCHARGE_CHR') SYMBOL"
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            If (dr.Read) Then
                SYMBOL_Value = dr.Item("SYMBOL").ToString
                CType(TbxINV_NO.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
                CType(TbxINV_NO.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
                ' The mask accepts the returned symbol followed by exactly seven digits, so a
                ' symbol S allows S0000001 but rejects S123.
                CType(TbxINV_NO.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = dr.Item("SYMBOL").ToString & "\d{7}"
                CType(TbxINV_NO.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.ShowPlaceHolders = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The lookup lists only CS_INVOICE numbers that begin with the current symbol.
        TbxINV_NO.InitControlCustomSimple(sqlconn, "INV_NO", "INV_NO", "INV_NO", "CS_INVOICE", "INV_NO LIKE '" & SYMBOL_Value & "%'")
        TbxINV_NO.popupTextbox.BackColor = Color.Azure

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The rate comes from one row of CS_VAT_RATE; if the table has no rows, TbxVAT_RATE
            ' keeps whatever text it already had.
            sqlcmd.CommandText = "SELECT TOP 1 VAT_RATE FROM CS_VAT_RATE"
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            If (dr.Read) Then
                TbxVAT_RATE.Text = dr.Item("VAT_RATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            ' Cancelled customers (CANCEL_FLAG not null) are left out, so their codes cannot be
            ' picked, and both display and value are the code itself.
            sqlda.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME, CREDIT FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim dttCUSTOMER As New DataTable
            sqlda.Fill(dttCUSTOMER)
            LueCUST_CODE.Properties.DataSource = dttCUSTOMER
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ClearControl()

        TbxINV_DATE.Text = THDateNow()
        ' Accepts dd/mm/yyyy, the same layout that style 103 produces in TryLoadInvoice.
        TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        TbxMAT_CODE.Text = ""
        TbxORDER_NO.Text = ""
        TbxCONTRACT_NO.Text = ""
        TbxCREDIT.Text = ""
        TbxDUE_DATE.Text = ""
        LueCUST_CODE.EditValue = Nothing
        TbxCUST_NAME.Text = ""
        RdoPRC_TYPE.EditValue = Nothing
        TbxRUNNING.Text = ""

        ChkCONSIGN_FLAG.Checked = True
        ChkSERVICE_FLAG.Checked = True
        TbxBDate.Text = ""
        TbxEDate.Text = ""
        ' Clearing DataSet1 also empties the item grid, so a later ValidateSave refuses to save
        ' until items are loaded again.
        Me.DataSet1.Clear()
        TbxVAT_AMT.EditValue = 0
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        BtnSave.Enabled = True

        ReportViewerMini1.ClearReport()
    End Sub

    ''' <summary>
    ''' Returns the largest item number among rows that are not deleted, using Val so non-numeric
    ''' values count as 0. For example, live items 1, 3, 2 with a deleted 5 give 3, and an empty
    ''' table gives 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Ret As Integer = 0
        For Each DR As DataRow In DT.Rows
            If DR.RowState <> DataRowState.Deleted AndAlso Ret < Val(DR.Item(ItemColName)) Then
                Ret = Val(DR.Item(ItemColName))
            End If
        Next
        Return Ret
    End Function

    ''' <summary>
    ''' Renumbers live rows 1, 2, 3… in table order and leaves deleted rows untouched. For example,
    ''' items 1, 2, 3, 4 with the second row deleted become 1, 2, 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim ItemCount As Integer = 1
        For ItemRowIndex As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows.Item(ItemRowIndex).RowState <> DataRowState.Deleted Then
                DT.Rows.Item(ItemRowIndex).Item(ItemColName) = ItemCount
                ItemCount = ItemCount + 1
            End If
        Next
    End Sub

    Private Function TryLoadInvoice(ByVal InvNo As String) As Boolean
        Dim Ret As Boolean = False
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The dates are converted with style 103 to dd/mm/yyyy text. BILL_NO and LOCK_FLAG
            ' come from the CS_INVOICE_NEW row with TRANS_TYPE '1' for this invoice, and are NULL
            ' when there is none.
            sqlcmd.CommandText = " SELECT I.INV_NO, CONVERT(VARCHAR(10),I.INV_DATE,103) INV_DATE, I.M_CODE " & _
                                 " " & vbTab & ", I.ORDER_NO, I.CREDIT, CONVERT(VARCHAR(10),I.DUE_DATE,103) DUE_DATE " & _
                                 " " & vbTab & ", I.CONTRACT_NO " & _
                                 " " & vbTab & ", I.CUST_CODE, I.CUST_NAME, I.BOI, I.PRC_TYPE " & _
                                 " " & vbTab & ", I.CONSIGN_FLAG, I.SERVICE_FLAG, I.CANCEL_FLAG " & _
                                 " " & vbTab & ", I.USER_ID, I.UPDATE_DATE " & _
                                 " " & vbTab & ", (SELECT IW.BILL_NO FROM CS_INVOICE_NEW IW WHERE IW.TRANS_TYPE='1' AND IW.TRANS_NO=I.INV_NO) BILL_NO " & _
                                 " " & vbTab & ", (SELECT IW.LOCK_FLAG FROM CS_INVOICE_NEW IW WHERE IW.TRANS_TYPE='1' AND IW.TRANS_NO=I.INV_NO) LOCK_FLAG " & _
                                 " FROM CS_INVOICE I " & _
                                 " WHERE I.INV_NO = @INV_NO "
            sqlcmd.Parameters.AddWithValue("@INV_NO", InvNo)
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            If sdr.Read Then
                ' A cancelled invoice returns False without touching the form; the Finally block
                ' still closes the connection.
                If sdr.Item("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("Invoice No. นี้ได้ถูกยกเลิกแล้ว")
                    TbxINV_NO.Focus()
                    Return False
                Else
                    TbxINV_NO.Text = sdr.Item("INV_NO").ToString
                    TbxINV_DATE.Text = sdr.Item("INV_DATE").ToString
                    TbxMAT_CODE.Text = sdr.Item("M_CODE").ToString
                    TbxORDER_NO.Text = sdr.Item("ORDER_NO").ToString
                    TbxCONTRACT_NO.Text = sdr.Item("CONTRACT_NO").ToString
                    TbxCREDIT.Text = sdr.Item("CREDIT").ToString
                    TbxDUE_DATE.Text = sdr.Item("DUE_DATE").ToString
                    ' The LOADING tag marks this EditValue change as a load, and it is cleared
                    ' right after the name is settled.
                    LueCUST_CODE.Tag = "LOADING"
                    LueCUST_CODE.EditValue = sdr.Item("CUST_CODE")
                    ' The lookup holds only non-cancelled customers, so a code missing from it
                    ' falls back to the name stored on the invoice.
                    If LueCUST_CODE.GetColumnValue("CUST_NAME") Is Nothing Then TbxCUST_NAME.Text = sdr.Item("CUST_NAME").ToString
                    LueCUST_CODE.Tag = Nothing
                    RdoPRC_TYPE.EditValue = sdr.Item("PRC_TYPE")
                    TbxRUNNING.Text = sdr.Item("BOI").ToString
                    ChkCONSIGN_FLAG.Checked = IIf(sdr.Item("CONSIGN_FLAG").ToString = "*", True, False)
                    ChkSERVICE_FLAG.Checked = IIf(sdr.Item("SERVICE_FLAG").ToString = "*", True, False)
                    TbxUserID.Text = sdr.Item("USER_ID").ToString
                    TbxUpdateTime.Text = sdr.Item("UPDATE_DATE").ToString

                    ' These checks run in order: the lock flag first, then an existing bill
                    ' number, and only then the year-month lock on the invoice date. The first one
                    ' that matches disables saving, and only when none match is BtnSave enabled. A
                    ' NULL from the subqueries becomes "" through ToString, so it passes the first
                    ' two checks.
                    If sdr.Item("LOCK_FLAG").ToString = "*" Then
                        MsgBox("Invoice Lock แล้ว ไม่สามารถ Print หรือ Save ได้")
                        BtnSave.Enabled = False
                    ElseIf sdr.Item("BILL_NO").ToString <> "" Then
                        MsgBox("Invoice มีเลขที่ใบวางบิลแล้ว  ไม่สามารถ Print หรือ Save ได้")
                        BtnSave.Enabled = False
                    Else
                        If IS_YEARMONTH_LOCKED(sdr.Item("INV_DATE").ToString) Then
                            MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                            BtnSave.Enabled = False
                        Else
                            BtnSave.Enabled = True
                        End If
                    End If
                    ' Ret is set only here, so items load only for an invoice that exists and is
                    ' not cancelled; an exception during the header read also leaves it False.
                    Ret = True
                End If
            Else
                MsgBox("ไม่พบ Invoice No. นี้")
                TbxINV_NO.Focus()
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If Ret = True Then
            Try
                Dim sqlda As New SqlDataAdapter
                sqlda.SelectCommand = sqlconn.CreateCommand

                ' The LEFT JOIN keeps items whose pack has no finished-goods row, with PART_CODE
                ' left null. The comma join to CS_MATERIAL drops items whose MAT_CODE has no
                ' material row. INV_WT is rounded to a whole number, and every loaded row is
                ' tagged READONLY in ROW_STATUS.
                sqlda.SelectCommand.CommandText = " SELECT II.INV_NO, II.ITEM " & _
                                                  " , II.PACK_NO, FG.PART_CODE, M.MAT_SPEC, II.SIZE " & _
                                                  " , II.INV_QTY, convert(decimal(19,0), II.INV_WT) INV_WT, II.PRICE, II.INV_AMT, 'READONLY' ROW_STATUS " & _
                                                  " FROM CS_INVOICE_ITEM II LEFT JOIN CS_FINISH_GOODS FG ON II.PACK_NO = FG.PACK_NO, CS_MATERIAL M " & _
                                                  " WHERE II.MAT_CODE = M.MAT_CODE AND II.INV_NO = @INV_NO " & _
                                                  " ORDER BY II.INV_NO, II.ITEM "
                sqlda.SelectCommand.Parameters.AddWithValue("@INV_NO", InvNo)
                DataTable1.Clear()
                sqlda.Fill(DataTable1)

                ' VAT is recomputed from the newly loaded amounts.
                CalVATAmount()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Return Ret
    End Function

    Private Sub CalVATAmount()
        ' Refreshes the footer totals so SummaryValue reflects the current rows before it is read.
        GridView1.UpdateTotalSummary()
        If (GridView1.Columns!INV_AMT.SummaryItem.SummaryValue Is Nothing) = False _
            And TbxVAT_RATE.EditValue <> 0 Then
            ' VAT is the INV_AMT total times the rate divided by 100, for example 1000 at rate 7
            ' gives 70. With no total or a zero rate, it is 0.
            TbxVAT_AMT.EditValue = (GridView1.Columns!INV_AMT.SummaryItem.SummaryValue * TbxVAT_RATE.EditValue) / 100
        Else
            TbxVAT_AMT.EditValue = 0
        End If
    End Sub

    ''' <summary>
    ''' Each check shows a message, moves focus where there is a field, and stops at the first
    ''' failure, so later checks run only when the earlier ones pass.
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

        ' Counts every row in DataTable1, including any marked deleted.
        If DataTable1.Rows.Count = 0 Then
            MsgBox("หากไม่มีข้อมูล D/O จะไม่สามารถบันทึกได้")
            Return False
        End If

        ' The same lock check as in TryLoadInvoice, applied to the date currently typed, so
        ' changing the date into a locked month also blocks the save.
        If IS_YEARMONTH_LOCKED(TbxINV_DATE.Text.Trim) Then
            MsgBox("LOCK แล้วแก้ไขไม่ได้")
            Return False
        End If

        Dim Msg As String
        ' An empty invoice number means the save will create a new number, and a filled one means
        ' the existing number will be reused; the prompt tells the user which will happen.
        If TbxINV_NO.Text = "" Then
            Msg = "การบันทึกนี้จะสร้าง INVOICE-NO ใหม่" & vbCrLf & _
                  "ต้องการดำเนินการต่อ ใช่หรือไม่ ?"
        Else
            Msg = "การบันทึกนี้จะใช้ INVOICE-NO เดิม [" & TbxINV_NO.Text & "]" & vbCrLf & _
                  "ต้องการดำเนินการต่อ ใช่หรือไม่ ?"
        End If

        ' Only a Yes answer returns True; a No answer cancels the save with no message.
        If MsgBox(Msg, MsgBoxStyle.YesNo, "Invoice Add/Update") = MsgBoxResult.No Then
            Return False
        Else
            Return True
        End If
    End Function

End Class
