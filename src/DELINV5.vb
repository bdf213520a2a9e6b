' Cancels a tax invoice after checking that it is allowed. Leaving the invoice box looks the
' number up in CS_INVOICE_NEW and CS_INVOICE. The invoice must exist, not be cancelled, have
' DO_TYPE 4, fall in an unlocked month, and have neither RCV_FLAG nor LOCK_FLAG set. It then notes
' any earlier cancellation and enables the Cancel button. Cancel passes the number and user to the
' DELINV5_DELETE procedure. The button is enabled only after a full pass of the checks, and Clear
' or a new entry disables it again.
Imports System.Data.SqlClient
Public Class DELINV5
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' One connection is shared by every handler. Each block opens it and closes it in Finally, so
    ''' a block must never start while another still holds it open. The readers are not closed on
    ''' their own, so closing the connection is what ends them.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)

    ''' <summary>
    ''' Skins are turned off only in the designer.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then
            Return False
        End If

        Return True
    End Function

    Private Sub DELINV5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry for this screen back on as the form closes.
        MainMenu.mnuDELINV5.Enabled = True
    End Sub

    Private Sub TbxINV_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ' The fields are reset before any check, so a rejected or failed lookup leaves no stale
        ' date and Cancel stays disabled.
        TbxMESSAGE1.Text = ""
        TbxINV_DATE.Text = ""
        BtnCancel.Enabled = False

        'เริ่มมาแบบนี้ เพื่อมุ่งเน้น --> ใน DO for PDS  "บิลตัดสต๊อกไปแล้ว" จะยกเลิกไม่ได้  แต่สามารถใช้วิธีการยกเลิกแบบ MANUAL โดยค่อยๆลบเองแบบมือ
        '                                                                     มาทำการลบ  บิลยกเลิกการตัดสต๊อก และ ยกเลิกบิล ช่วงหลัง
        '                                                                     ดังนั้น เวลามีการโปรเบลม DO_TYPE=4 ที่ออกบิลไปใน INVOICE และ ตัดสต๊อกไปแล้ว
        '                                                                     ก็จะให้ยกเลิกได้ เลย  แบบว่าเป็นลักษณะถ้าทำพลาดไป ก็เอาไม่อยู่ก็ให้ยกเลิกได้เลย  แบบใจดี

        If TbxINV_NO.Text = "" Then Exit Sub ' --> กรอกก่อน ถึงไป check ใน DB

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' DO_TYPE comes from a subquery. When CS_INVOICE has no matching row it is NULL, which
            ' ToString turns into an empty string, and that fails the "4" test. TRANS_DATE uses
            ' style 103 (dd/mm/yyyy), which is the text later passed to IS_YEARMONTH_LOCKED.
            sqlcomm.CommandText = " SELECT TRANS_NO, CONVERT(VARCHAR(10),TRANS_DATE,103) TRANS_DATE, RCV_FLAG, CANCEL_FLAG, LOCK_FLAG " & _
                                  " , (SELECT I.DO_TYPE FROM CS_INVOICE I WHERE I.INV_NO=IW.TRANS_NO) DO_TYPE " & _
                                  " 		FROM CS_INVOICE_NEW IW " & _
                                  " 		WHERE TRANS_TYPE = 1 " & _
                                  " 		AND TRANS_NO = @INV_NO"
            sqlcomm.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
            Dim sdr As SqlDataReader = sqlcomm.ExecuteReader
            If sdr.Read Then
                'อันนี้สำคัญมาก เวลาแสดง เพราะจะได้ไม่โอละพ่อ //  ตรวจสอบ CANCEL_FLAG ก่อนแสดง
                If sdr("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("Invoice No. นี้ได้ถูกยกเลิกแล้ว", MsgBoxStyle.OkOnly)
                    ' Exit Sub inside Try still runs Finally, so the connection closes and Cancel
                    ' stays disabled.
                    Exit Sub
                ElseIf sdr("DO_TYPE").ToString <> "4" Then
                    MsgBox("ต้องเป็น TAX INVOICE จาก D/O for PDS เท่านั้น", MsgBoxStyle.OkOnly)
                    Exit Sub
                ElseIf IS_YEARMONTH_LOCKED(sdr("TRANS_DATE")) Then
                    MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้", MsgBoxStyle.OkOnly)
                    Exit Sub
                ElseIf sdr("RCV_FLAG").ToString = "*" Then
                    MsgBox("มีบิลแล้ว แก้ไขไม่ได้", MsgBoxStyle.OkOnly)
                    Exit Sub
                ElseIf sdr("LOCK_FLAG").ToString = "*" Then
                    MsgBox("Invoice Lock แล้ว ไม่สามารถยกเลิกได้", MsgBoxStyle.OkOnly)
                    Exit Sub
                Else
                    ' Writes the stored number back into the box, replacing the user's untrimmed
                    ' text.
                    TbxINV_NO.Text = sdr("TRANS_NO")
                    TbxINV_DATE.Text = sdr("TRANS_DATE")
                End If
            Else
                MsgBox("เลขที่ Invoice No. นี้ ไม่พบในระบบ", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        'เชค ยกเลิกหรือยัง  --> ถ้าเคยยกเลิกแล้วให้แจ้ง เพื่อจะได้ไม่ทำซ้ำ (ข้อมูลมันอาจโหลด database ชนกันถ้าทำซ้ำ)
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' An earlier cancellation is searched for as the number followed by the DEL_INV_CHR
            ' symbol and "1". For ABC, that is ABC, then the symbol, then 1. Only that first
            ' suffix is checked, and a match is just a notice; it does not block the cancel.
            sqlcomm.CommandText = " SELECT INV_NO " & _
                                  " FROM CS_INVOICE " & _
                                  " WHERE INV_TYPE = 1 " & _
                                  " AND CANCEL_FLAG = '*' " & _
                                  " AND INV_NO = @INV_NO + dbo.UTIL_GETSEQ_SYMBOL1('DEL_INV_CHR') + '1' "
            sqlcomm.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
            Dim sdr As SqlDataReader = sqlcomm.ExecuteReader
            If sdr.Read Then
                TbxMESSAGE1.Text = "TAX INVOICE นี้เคยมีการยกเลิกมาแล้วอย่างน้อยหนึ่งครั้ง (จากโปรแกรม DELINV5)"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' This warning always appears before the button is enabled, because a cancel cannot be
        ' undone.
        MsgBox("โปรดตรวจสอบว่ากรอก Invoice No. ถูกต้องแล้ว  " & vbNewLine & _
               " เมื่อ Invoice No. ถูกยกเลิกแล้วจะกู้คืนไม่ได้", MsgBoxStyle.OkOnly)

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
        If TbxINV_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อน", MsgBoxStyle.OkOnly)
            Exit Sub
        ElseIf IS_YEARMONTH_LOCKED(TbxINV_DATE.Text) = True Then
            MsgBox("LOCK แล้วแก้ไขไม่ได้", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[DELINV5_DELETE]"
            sqlcomm.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            ' This output parameter (255 characters) receives the new cancelled invoice number,
            ' which is shown in the message below.
            sqlcomm.Parameters.Add("@OUT_CANCEL_INV_NO", SqlDbType.VarChar, 255)
            sqlcomm.Parameters("@OUT_CANCEL_INV_NO").Direction = ParameterDirection.Output
            sqlcomm.ExecuteNonQuery()

            MsgBox("แก้ไข INVOICE-HEADER (" & TbxINV_NO.Text & " -> " & sqlcomm.Parameters("@OUT_CANCEL_INV_NO").Value & ")" & vbNewLine & _
                   "ลบ INVOICE-ITEM ทั้งหมด" & vbNewLine & _
                   "แก้ไข FINISH GOODS ทั้งหมด (ยกเลิกการตัดสต๊อกให้อัตโนมัติ)" & vbNewLine & _
                   "แก้ไข DO-HEADER (ยกเลิก INV_FLAG และ DO_FLAG)", MsgBoxStyle.OkOnly)

            ' Disabled after success, so the same invoice cannot be sent twice without entering it
            ' again.
            BtnCancel.Enabled = False
        Catch ex As Exception
            ' On failure only the message is shown, and the button stays enabled for a retry.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        Finally
            sqlconn.Close()
        End Try

    End Sub

End Class
