' Lets a user cancel a tax invoice by number. Leaving the invoice box looks the number up in
' CS_INVOICE_NEW and runs a chain of checks; the invoice date is filled in and Cancel is enabled
' only if every check passes. A second query then looks for an earlier cancelled copy of the same
' invoice and shows a notice if one exists. Cancel calls the DELINV_DELETE stored procedure and
' reports the number returned through its output parameter. All handlers share one connection,
' opened and closed within each Try block.
Imports System.Data.SqlClient

Public Class DELINV

    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Shared by every handler; each block opens it and closes it in Finally, so blocks must not
    ''' overlap.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)

    ''' <summary>
    ''' Returns False only in design mode, so skinning applies at run time only.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If MyBase.DesignMode = True Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub DELINV_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        '------------------------------------------------------
        ' ENABLE MAIN MENU ITEM
        '------------------------------------------------------
        MainMenu.mnuDELINV.Enabled = True

    End Sub
   
    ''' <summary>
    ''' Cancel is disabled first and re-enabled only at the very end, so any Exit Sub along the way
    ''' leaves it disabled.
    ''' </summary>
    Private Sub TbxINV_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        '*** CLEAR FORM
        TbxMESSAGE1.Text = ""
        TbxINV_DATE.Text = ""
        BtnCancel.Enabled = False

        If TbxINV_NO.Text = "" Then
            Exit Sub 'เข้ามาครั้งแรกจะยังไม่กรอก INVOICE NO.
        End If

        '*** CHEK STATUS
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' TRANS_DATE is formatted with style 103 (dd/mm/yyyy), and that text is what
            ' IS_YEARMONTH_LOCKED receives here and later from TbxINV_DATE. DO_TYPE comes from
            ' CS_INVOICE; with no matching row it is DBNull, whose ToString is "", so the type
            ' check below rejects it.
            sqlcomm.CommandText = " SELECT TRANS_NO, CONVERT(VARCHAR(10),TRANS_DATE,103) TRANS_DATE, RCV_FLAG, CANCEL_FLAG, LOCK_FLAG  " _
            & "  , (SELECT I.DO_TYPE FROM CS_INVOICE I WHERE I.INV_NO=IW.TRANS_NO) DO_TYPE  " _
            & "		FROM CS_INVOICE_NEW IW  " _
            & "		WHERE TRANS_TYPE = 1  " _
            & "		AND TRANS_NO = @INV_NO"
            sqlcomm.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)

            Dim SQLReader As SqlDataReader = sqlcomm.ExecuteReader()
            ' Checks run in a fixed order: cancelled, DO type, month lock, billed, locked. The
            ' first failure shows its message and exits, and Finally still closes the connection.
            If SQLReader.Read Then
                If SQLReader("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("Invcoie No. นี้ได้ถูกยกเลิกแล้ว")
                    Exit Sub
                End If

                ' Only "1" or "2" pass; for example, "3" or an empty value is rejected.
                If Not (SQLReader("DO_TYPE").ToString = "1") And Not (SQLReader("DO_TYPE").ToString = "2") Then
                    MsgBox("ต้องเป็น TAX INVOICE จาก  D/O Finish Goods/Mother Coil เท่านั้น")
                    Exit Sub
                End If

                If IS_YEARMONTH_LOCKED(SQLReader("TRANS_DATE")) = True Then
                    MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                    Exit Sub
                End If

                If SQLReader("RCV_FLAG").ToString = "*" Then
                    MsgBox("มีบิลแล้ว แก้ไขไม่ได้")
                    Exit Sub
                End If

                If SQLReader("LOCK_FLAG").ToString = "*" Then
                    MsgBox("Invoice Lock แล้ว ไม่สามารถยกเลิกได้")
                    Exit Sub
                End If

                ' Replaces the typed text with the number as stored.
                TbxINV_NO.Text = SQLReader("TRANS_NO")
                TbxINV_DATE.Text = SQLReader("TRANS_DATE")
            Else
                MsgBox("เลขที่ Invcoie No. นี้ ไม่พบในระบบ")
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        '*** DISPLAY MESSAGE
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' Matches the entered number plus the symbol from UTIL_GETSEQ_SYMBOL1('DEL_INV_CHR')
            ' plus '1', marked cancelled. A match only fills the notice box and does not block
            ' cancelling.
            sqlcomm.CommandText = " SELECT INV_NO " _
            & " FROM CS_INVOICE " _
            & " WHERE INV_TYPE = 1 " _
            & " AND CANCEL_FLAG = '*' " _
            & " AND INV_NO = @INV_NO + dbo.UTIL_GETSEQ_SYMBOL1('DEL_INV_CHR') + '1' "
            sqlcomm.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)

            Dim SQLReader As SqlDataReader = sqlcomm.ExecuteReader()
            If SQLReader.Read Then
                TbxMESSAGE1.Text = "TAX INVOICE นี้เคยมีการยกเลิกมาแล้วอย่างน้อยหนึ่งครั้ง (จากโปรแกรม DELINV)"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' Reached only when every check passed and the notice query did not throw.
        MsgBox("โปรดตรวจสอบว่ากรอก Invcoie No. ถูกต้องแล้ว  " + vbCrLf _
        + " เมื่อ Invcoie No. ถูกยกเลิกแล้วจะกู้คืนไม่ได้")
        BtnCancel.Enabled = True

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        '*** CLEAR FORM
        TbxMESSAGE1.Text = ""
        TbxINV_DATE.Text = ""
        BtnCancel.Enabled = False

        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub

    ''' <summary>
    ''' Enabled only by a successful Leave check. The empty and lock checks are repeated here
    ''' against the displayed date, since the date box is filled only by that check.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        '---------------------------------------
        ' CHECK INPUT
        '--------------------------------------- 
        If TbxINV_NO.Text.Trim = "" Then
            Dim msg As String = "กรุณากรอก Invoice No. ก่อน"
            MsgBox(msg)
            Exit Sub
        End If

        '*** CHEK LOCK ''
        If IS_YEARMONTH_LOCKED(TbxINV_DATE.Text) = True Then
            Dim msg As String = "LOCK แล้วแก้ไขไม่ได้"
            MsgBox(msg)
            Exit Sub
        End If

        '---------------------------------------
        ' CANCEL INVOICE
        '---------------------------------------
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[DELINV_DELETE]"
            sqlcomm.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            ' Receives the number the procedure gives the cancelled header, shown in the message
            ' as old -> new.
            sqlcomm.Parameters.Add("@OUT_CANCEL_INV_NO", SqlDbType.VarChar, 255)
            sqlcomm.Parameters("@OUT_CANCEL_INV_NO").Direction = ParameterDirection.Output 'RETURN PARAMETER INTO KEY THAT CREATED
            sqlcomm.ExecuteNonQuery()


            MsgBox("แก้ไข INVOICE-HEADER (" + TbxINV_NO.Text + " -> " & sqlcomm.Parameters("@OUT_CANCEL_INV_NO").Value & ")" _
             & vbCrLf & "ลบ INVOICE-ITEM ทั้งหมด" _
             & vbCrLf & "แก้ไข DO-HEADER (ยกเลิก INV_FLAG)")

            ' Prevents a second call for the same number; the user must re-enter the invoice so
            ' the Leave checks run again.
            BtnCancel.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub

        Finally
            sqlconn.Close()
        End Try

    End Sub

End Class
