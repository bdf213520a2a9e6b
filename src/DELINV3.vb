' Cancels a tax invoice of transaction type 3 or 4 that also exists as a CS_DN_CN record. Leaving
' the invoice-number box checks the invoice's flags and accounting-month lock, and warns if it was
' cancelled before. Only when every check passes does it enable the cancel button. The cancel
' button runs the DELINV3_DELETE stored procedure and reports the number the header was changed
' to. Clear resets the form, and closing the form re-enables the main-menu entry.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls


Public Class DELINV3
    ''' <summary>
    ''' One connection is shared by all handlers; each opens it inside a Try and closes it in
    ''' Finally, so the handlers must not run nested.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString())
    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is off only while the form is shown in the designer.
        If Me.DesignMode = True Then
            Return False
        End If
        Return True
    End Function

    Private Sub DELINV3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuDELINV3.Enabled = True
    End Sub

    Private Sub TbxINV_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ' Resetting the fields and disabling cancel before any check means every early exit below
        ' leaves cancel disabled.
        TbxMESSAGE1.Text = ""
        TbxINV_DATE.Text = ""
        BtnCancel.Enabled = False
        If TbxINV_NO.Text = "" Then Exit Sub
        Try
            sqlconn.Open()

            Dim cmdCheckINV As SqlCommand = sqlconn.CreateCommand
            ' The join on DC_NO means an invoice with no matching CS_DN_CN row is reported as not
            ' found. Style 103 returns TRANS_DATE as dd/mm/yyyy text.
            cmdCheckINV.CommandText = " " & _
                                        "SELECT IVN.TRANS_NO, " & _
                                        "CONVERT(VARCHAR(10),IVN.TRANS_DATE,103) TRANS_DATE, " & _
                                        "IVN.RCV_FLAG, " & _
                                        "IVN.CANCEL_FLAG, " & _
                                        "IVN.LOCK_FLAG, " & _
                                        "DC.FLAG " & _
                                        " FROM CS_INVOICE_NEW IVN, CS_DN_CN DC  " & _
                                        "WHERE IVN.TRANS_NO = DC.DC_NO  " & _
                                        "AND IVN.TRANS_TYPE IN (3,4)  " & _
                                        "AND IVN.TRANS_NO = @INV_NO " & _
                                        ""
            cmdCheckINV.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)

            Dim objRead As SqlDataReader = cmdCheckINV.ExecuteReader

            If objRead.Read() Then
                ' The checks run in a fixed order: cancel flag, locked month, received flag, then
                ' lock flag. The first "*" or locked month shows its message and stops.
                If objRead("CANCEL_FLAG").ToString() = "*" Then
                    MsgBox("Invoice No. นี้ได้ถูกยกเลิกแล้ว")
                    Exit Sub
                End If
                If IS_YEARMONTH_LOCKED(CStr(objRead("TRANS_DATE"))) = True Then
                    MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                    Exit Sub
                End If
                If objRead("RCV_FLAG").ToString() = "*" Then
                    MsgBox("มีบิลแล้ว แก้ไขไม่ได้")
                    Exit Sub
                End If
                If objRead("LOCK_FLAG").ToString() = "*" Then
                    MsgBox("Invoice Lock แล้ว ไม่สามารถยกเลิกได้")
                    Exit Sub
                End If

                ' The box is overwritten with the stored number, replacing the typed value.
                TbxINV_NO.Text = objRead("TRANS_NO")
                TbxINV_DATE.Text = objRead("TRANS_DATE")

            Else
                MsgBox("เลขที่ Invoice No. นี้ ไม่พบในระบบ")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try


        Try
            sqlconn.Open()

            Dim cmdCheckINV As SqlCommand = sqlconn.CreateCommand
            ' Looks for an earlier cancelled row numbered as the typed number, then the symbol
            ' from UTIL_GETSEQ_SYMBOL1('DEL_INV_CHR'), then '1'. For input X, that is X + symbol +
            ' '1'. A match only sets a warning and does not block cancelling.
            cmdCheckINV.CommandText = " " & _
                                            "SELECT TRANS_NO " & _
                                            " FROM CS_INVOICE_NEW  " & _
                                            "WHERE TRANS_TYPE IN (3,4)  " & _
                                            "AND CANCEL_FLAG = '*'  " & _
                                            "AND TRANS_NO = @INV_NO + dbo.UTIL_GETSEQ_SYMBOL1('DEL_INV_CHR') + '1' " & _
                                            ""
            cmdCheckINV.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)

            Dim objRead As SqlDataReader = cmdCheckINV.ExecuteReader

            If objRead.Read() Then
                TbxMESSAGE1.Text = "TAX INVOICE นี้เคยมีการยกเลิกมาแล้วอย่างน้อยหนึ่งครั้ง (จากโปรแกรม DELINV3)"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' This reminder that a cancellation cannot be undone is shown whether or not the
        ' earlier-cancellation warning was set.
        MsgBox("โปรดตรวจสอบว่ากรอก Invcoie No. ถูกต้องแล้ว  " + vbNewLine + " เมื่อ Invcoie No. ถูกยกเลิกแล้วจะกู้คืนไม่ได้")

        BtnCancel.Enabled = True
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxMESSAGE1.Text = ""
        TbxINV_DATE.Text = ""
        BtnCancel.Enabled = False
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' The lock is checked again using the date that the Leave handler put in TbxINV_DATE.
        If TbxINV_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อน")
            Exit Sub
        Else
            If IS_YEARMONTH_LOCKED(TbxINV_DATE.Text) = True Then
                MsgBox("LOCK แล้วแก้ไขไม่ได้")
                Exit Sub
            End If
        End If
        Try
            sqlconn.Open()

            Dim cmdINV As SqlCommand = sqlconn.CreateCommand
            cmdINV.CommandType = CommandType.StoredProcedure
            ' The procedure takes the trimmed number and LoginUser and returns the header's new
            ' number through a 255-character output parameter.
            cmdINV.CommandText = "[DELINV3_DELETE]"
            cmdINV.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
            cmdINV.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            cmdINV.Parameters.Add("@OUT_CANCEL_INV_NO", SqlDbType.VarChar, 255)
            cmdINV.Parameters("@OUT_CANCEL_INV_NO").Direction = ParameterDirection.Output
            cmdINV.ExecuteNonQuery()

            MsgBox("แก้ไข INVOICE-HEADER (" & TbxINV_NO.Text & " -> " & cmdINV.Parameters("@OUT_CANCEL_INV_NO").Value & ")" & vbNewLine & "ลบ INVOICE-ITEM ทั้งหมด")
            ' After a successful run, cancel stays disabled until leaving the invoice box
            ' validates a number again.
            BtnCancel.Enabled = False

        Catch ex As Exception
            ' On failure the error is shown as critical and the button stays enabled, so the user
            ' can retry.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
    End Sub



End Class
