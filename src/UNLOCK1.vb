' Looks up one invoice header by number and type and lets the user run the UNLOCK1_SAVE stored
' procedure on it, but only when the header passes a series of checks. Leaving the invoice-number
' box clears the display and runs the lookup. Only a row that is not cancelled, not in a locked
' period, not paid and not billed fills the fields and enables the unlock button. The button
' re-checks the period lock, then calls the procedure with the number, the type and the login
' user. Both database handlers share one form-level connection, which each opens in its Try and
' closes in its Finally.
Imports System.Data.SqlClient


Public Class UNLOCK1
    ''' <summary>
    ''' Shared by the lookup and the unlock handler, so only one of them may be using it at a time.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString())

    Private Sub InitControl()
    End Sub

    ''' <summary>
    ''' Leaves the invoice-number box untouched so the Leave handler can still read what was typed.
    ''' The type-change and Clear handlers blank that box themselves.
    ''' </summary>
    Private Sub ClearControl()
        TbxINV_DATE.Text = ""
        TbxVAT_NO.Text = ""
        TbxCUST_CODE.Text = ""
        TbxCUST_NAME.Text = ""
        TbxINV_AMT.Text = ""
        TbxVAT_AMT.Text = ""
        TbxMESSAGE1.Text = ""
        BtnUnlock.Enabled = False
    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is off in the designer and on at run time.
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub UNLOCK1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry for this form back on when the form closes.
        MainMenu.mnuUNLOCK1.Enabled = True
    End Sub

    Private Sub UNLOCK1_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ClearControl()
    End Sub

    Private Sub TbxINV_NO_Leave(sender As Object, e As System.EventArgs) Handles TbxINV_NO.Leave
        ' Clearing first drops any earlier lookup's data and disables unlock, so every failed
        ' check below leaves the button off.
        ClearControl()

        If TbxINV_NO.Text.Trim() = "" Then
            Exit Sub
        End If

        Try
            Call sqlconn.Open()
            Dim Sqlcomm As SqlCommand = sqlconn.CreateCommand
            With Sqlcomm
                ' CS_INVOICE_NEW rows of the chosen type are always searched, but CS_INVOICE_DO
                ' rows join in only when the type is '5'. Those DO rows return NULL RCV_FLAG and
                ' BILL_NO, which become empty strings, so the paid and billed checks never stop
                ' them. Dates come back as dd/mm/yyyy text (style 103).
                .CommandText = " SELECT IVN.TRANS_NO, CONVERT(VARCHAR(10),IVN.TRANS_DATE,103) TRANS_DATE, IVN.RCV_FLAG, IVN.BILL_NO, IVN.CANCEL_FLAG " & vbNewLine &
                            " , IVN.CUST_CODE, (SELECT C.CUST_NAME FROM CS_CUSTOMER C WHERE C.CUST_CODE=IVN.CUST_CODE) CUST_NAME " & vbNewLine &
                            " , IVN.VAT_NO, CONVERT(DECIMAL(19,2),IVN.TRANS_AMT) TRANS_AMT, CONVERT(DECIMAL(19,2),IVN.VAT_AMT) VAT_AMT " & vbNewLine &
                            " , IVN.USER_ID, CONVERT(VARCHAR(30),IVN.UPDATE_DATE,103) UPDATE_DATE " & vbNewLine &
                            " FROM CS_INVOICE_NEW IVN " & vbNewLine &
                            " WHERE IVN.TRANS_TYPE = @INVOICE_TYPE " & vbNewLine &
                            " AND IVN.TRANS_NO = @INV_NO " & vbNewLine &
                            " UNION " & vbNewLine &
                            " SELECT S.INVS_NO TRANS_NO, CONVERT(VARCHAR(10), S.INVS_DATE, 103) TRANS_DATE, NULL RCV_FLAG, NULL BILL_NO, S.CANCEL_FLAG " & vbNewLine &
                            " 	, S.CUST_CODE, C.CUST_NAME, S.VAT_NO, S.INV_AMT TRANS_AMT, S.VAT_AMT, S.[USER_ID], CONVERT(VARCHAR(30), S.UPDATE_TIME, 103) UPDATE_DATE " & vbNewLine &
                            " FROM CS_INVOICE_DO S, CS_CUSTOMER C " & vbNewLine &
                            " WHERE S.CUST_CODE = C.CUST_CODE " & vbNewLine &
                            " AND @INVOICE_TYPE = '5' " & vbNewLine &
                            " AND S.INVS_NO = @INV_NO "

                .Parameters.AddWithValue("@INVOICE_TYPE", RdoINV_TYPE.EditValue)
                .Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim())

                Dim dtrInvHeader As SqlDataReader
                dtrInvHeader = .ExecuteReader
                ' Only the first row is used. The checks run in the order cancelled ('*'), period
                ' locked, paid ('*'), then billed (non-empty bill number). The first match shows a
                ' message and returns focus to the number box.
                If dtrInvHeader.Read Then
                    If dtrInvHeader("CANCEL_FLAG").ToString() = "*" Then
                        MsgBox("INVOICE-NO นี้ได้ถูกยกเลิกแล้ว")
                        TbxINV_NO.Focus()
                        Exit Sub
                    End If

                    If DateFunction.IS_YEARMONTH_LOCKED(dtrInvHeader("TRANS_DATE")) Then
                        MsgBox("LOCK แล้วแก้ไขไม่ได้")
                        TbxINV_NO.Focus()
                        Exit Sub
                    End If

                    If dtrInvHeader("RCV_FLAG").ToString() = "*" Then
                        MsgBox("มีการชำระหนี้แล้ว แก้ไขไม่ได้")
                        TbxINV_NO.Focus()
                        Exit Sub
                    End If

                    If dtrInvHeader("BILL_NO").ToString() <> "" Then
                        MsgBox("มีเลขที่ใบวางบิลแล้ว แก้ไขไม่ได้")
                        TbxINV_NO.Focus()
                        Exit Sub
                    End If

                    ' Replaces the typed text with the stored number, e.g. without the surrounding
                    ' spaces the user entered.
                    TbxINV_NO.Text = dtrInvHeader("TRANS_NO").ToString()
                    TbxINV_DATE.Text = dtrInvHeader("TRANS_DATE").ToString()
                    TbxVAT_NO.Text = dtrInvHeader("VAT_NO").ToString()
                    TbxCUST_CODE.Text = dtrInvHeader("CUST_CODE").ToString()
                    TbxCUST_NAME.Text = dtrInvHeader("CUST_NAME").ToString()
                    TbxINV_AMT.EditValue = dtrInvHeader("TRANS_AMT")
                    TbxVAT_AMT.EditValue = dtrInvHeader("VAT_AMT")

                    ' Unlock becomes available only after all four checks pass.
                    BtnUnlock.Enabled = True
                Else
                    MsgBox("ไม่พบ INVOICE-NO นี้  สำหรับ INVOICE-TYPE ประเภทนี้")
                    TbxINV_NO.Focus()
                    Exit Sub
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnUnlock_Click(sender As System.Object, e As System.EventArgs) Handles BtnUnlock.Click

        ' Checks the period lock again on the displayed date, so a period locked after the lookup
        ' still blocks the call.
        If DateFunction.IS_YEARMONTH_LOCKED(TbxINV_DATE.Text) Then
            MsgBox("LOCK แล้วแก้ไขไม่ได้")
            Exit Sub
        End If

        Try
            Call sqlconn.Open()
            Dim Sqlcomm As SqlCommand = sqlconn.CreateCommand
            With Sqlcomm
                .CommandType = CommandType.StoredProcedure
                .CommandText = "[UNLOCK1_SAVE]"

                .Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim())
                .Parameters.AddWithValue("@P_INV_TYPE", RdoINV_TYPE.EditValue)
                .Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                ' If this call throws, the message shows and the button stays enabled for another
                ' try.
                .ExecuteNonQuery()

                MsgBox("ปลดล็อก INVOICE-HEADER (" & TbxINV_NO.Text & ") แล้ว")
                ' After success, unlock stays off until a new lookup passes, so the same invoice
                ' is not sent twice.
                BtnUnlock.Enabled = False
                BtnClear.Focus()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub RdoINV_TYPE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RdoINV_TYPE.SelectedIndexChanged
        ' A lookup made under the old type no longer applies, so the number box is blanked as
        ' well.
        ClearControl()
        TbxINV_NO.Text = ""

    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub

End Class
