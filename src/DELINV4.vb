' Cancels a tax invoice (TRANS_TYPE 2) in two steps. When focus leaves the invoice number box, the
' code looks up the invoice and rejects it if it is cancelled, in a locked month, billed, tied to
' stock-cut D/Os or locked. Otherwise it fills in the date and description, notes any earlier
' cancellation and enables Cancel. The Cancel button runs the DELINV4_DELETE stored procedure and
' reports the number it returns. Both steps share one connection, which each block opens and then
' closes in its Finally.
Imports System.Data
Imports System.Data.SqlClient

Public Class DELINV4
    ''' <summary>
    ''' Shared by every handler. Each Try opens it and its Finally closes it, so it is closed
    ''' between steps and can be opened again.
    ''' </summary>
    Private Sqlconn As New SqlClient.SqlConnection(Configuration.GetAccountSqlConnString)

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off only while the form is in the designer.
        If Me.DesignMode Then Return False Else Return True
    End Function

    Private Sub DELINV4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry for this form back on when the form closes.
        MainMenu.mnuDELINV4.Enabled = True
    End Sub

    Private Sub TbxINV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ' The fields are cleared and Cancel is disabled first, so any check below that rejects the
        ' invoice leaves Cancel disabled. Only a full pass reaches the line that enables it.
        TbxMESSAGE1.Text = ""
        TbxINV_DATE.Text = ""
        TbxDESC.Text = ""
        BtnCancel.Enabled = False

        If TbxINV_NO.Text = "" Then Exit Sub

        Try
            ''ค้นหาว่าเคยมี invoice อยู่ใน invoice_new หรือ เปล่า เพื่อป้องกันการ error
            Sqlconn.Open()


            Dim mycmd As SqlCommand = Sqlconn.CreateCommand

            ' Joins the invoice header to its generated invoice. SUM_DO_FLAG counts the linked
            ' D/Os whose DO_FLAG is '*', and ISNULL makes it 0 when there are none. An invoice
            ' with no CS_GEN_INVOICE row returns nothing and ends as "not found".
            mycmd.CommandText = " SELECT IVN.TRANS_NO, CONVERT(VARCHAR(10),IVN.TRANS_DATE,103) TRANS_DATE, IVN.RCV_FLAG, IVN.CANCEL_FLAG, IVN.LOCK_FLAG " & _
                                " " & vbTab & ", GIV.DESCRIPTION " & _
                                " " & vbTab & ", (SELECT ISNULL(SUM(CASE WHEN D.DO_FLAG='*' THEN 1 ELSE 0 END),0) FROM CS_GEN_INVOICE_DO GID, CS_DO D WHERE GID.DO_NO=D.DO_NO AND GID.INV_NO=GIV.INV_NO) SUM_DO_FLAG " & _
                                " FROM CS_INVOICE_NEW IVN, CS_GEN_INVOICE GIV " & _
                                " WHERE IVN.TRANS_NO = GIV.INV_NO " & _
                                " AND IVN.TRANS_TYPE = 2 " & _
                                " AND IVN.TRANS_NO = @INV_NO "

            mycmd.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)

            Dim dr As SqlDataReader = mycmd.ExecuteReader

            ' The checks run in a fixed order: cancelled, locked month, billed, stock-cut D/O,
            ' invoice lock. The first one that fails shows its message and exits, and Finally
            ' still closes the connection.
            If dr.Read Then
                If dr.Item("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("Invoice No. นี้ได้ถูกยกเลิกแล้ว")
                    Exit Sub
                End If

                'ถ้าเดือนนี้ถูกลอค (lock) แล้ว จะยกเลิก invoice เก่ากว่าไม่ได้
                If DateFunction.IS_YEARMONTH_LOCKED(dr.Item("TRANS_DATE")) Then
                    MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                    Exit Sub
                End If

                If dr.Item("RCV_FLAG").ToString = "*" Then
                    MsgBox("มีบิลแล้ว แก้ไขไม่ได้")
                    Exit Sub
                End If

                ' ตรวจสอบจำนวน D/O ที่ถูก flag ว่าได้ตัดสต๊อกแล้ว 
                If Val(dr.Item("SUM_DO_FLAG")) > 0 Then
                    MsgBox("มี D/O ที่ตัดสต๊อกไปแล้ว แก้ไขไม่ได้")
                    Exit Sub
                End If

                If dr.Item("LOCK_FLAG").ToString = "*" Then
                    MsgBox("Invoice Lock แล้ว ไม่สามารถยกเลิกได้")
                    Exit Sub
                Else
                    TbxINV_NO.Text = dr.Item("TRANS_NO").ToString
                    ' Style 103 gives dd/mm/yyyy text. BtnCancel_Click later passes this text to
                    ' IS_YEARMONTH_LOCKED.
                    TbxINV_DATE.Text = dr.Item("TRANS_DATE").ToString
                    TbxDESC.Text = dr.Item("DESCRIPTION").ToString

                End If

            Else
                MsgBox("เลขที่ Invoice No. นี้ ไม่พบในระบบ")
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        Finally
            Sqlconn.Close()
        End Try


        Try
            ''ค้นหาว่าเคยมี invoice นี้ถูกยกเลิกมาก่อน แต่อาจถูกแก้ไขโดยใช้โปรแกรม voncan3 จะได้ไม่ต้อง cancel ซ้ำอีก
            Sqlconn.Open()

            Dim mycmd As SqlCommand = Sqlconn.CreateCommand

            ' Looks for a cancelled record numbered as the invoice number plus the symbol from
            ' dbo.UTIL_GETSEQ_SYMBOL1('DEL_INV_CHR') plus '1'. A match only sets the note and does
            ' not block the cancel.
            mycmd.CommandText = " SELECT TRANS_NO " & _
                                " FROM CS_INVOICE_NEW " & _
                                " WHERE TRANS_TYPE = 2 " & _
                                " AND CANCEL_FLAG = '*' " & _
                                " AND TRANS_NO = @INV_NO + dbo.UTIL_GETSEQ_SYMBOL1('DEL_INV_CHR') + '1' "

            mycmd.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)

            Dim dr As SqlDataReader = mycmd.ExecuteReader

            If dr.Read Then
                TbxMESSAGE1.Text = "TAX INVOICE นี้เคยมีการยกเลิกมาแล้วอย่างน้อยหนึ่งครั้ง (จากโปรแกรม DELINV4)"

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        Finally
            Sqlconn.Close()
        End Try

        MsgBox("โปรดตรวจสอบว่ากรอก Invoice No. ถูกต้องแล้ว  " & vbCrLf & _
               " เมื่อ Invoice No. ถูกยกเลิกแล้วจะกู้คืนไม่ได้")

        BtnCancel.Enabled = True

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxMESSAGE1.Text = ""
        TbxINV_DATE.Text = ""
        TbxDESC.Text = ""
        BtnCancel.Enabled = False
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        If TbxINV_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อน")
            Exit Sub
        End If

        'ถ้าเดือนนี้ถูกลอค (lock) แล้ว จะยกเลิก invoice เก่ากว่าไม่ได้
        If DateFunction.IS_YEARMONTH_LOCKED(TbxINV_DATE.Text) Then
            MsgBox("LOCK แล้วแก้ไขไม่ได้")
            Exit Sub
        End If


        Try
            Sqlconn.Open()

            Dim mycmd As SqlCommand = Sqlconn.CreateCommand
            mycmd.CommandType = CommandType.StoredProcedure
            ' The output parameter receives the new number given to the cancelled invoice, and the
            ' message below shows it next to the old number.
            mycmd.CommandText = "[DELINV4_DELETE]"

            mycmd.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
            mycmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            mycmd.Parameters.Add("@OUT_CANCEL_INV_NO", SqlDbType.VarChar, 255)
            mycmd.Parameters("@OUT_CANCEL_INV_NO").Direction = Data.ParameterDirection.Output

            mycmd.ExecuteNonQuery()

            MsgBox("แก้ไข INVOICE-HEADER (" & TbxINV_NO.Text & " -> " & mycmd.Parameters("@OUT_CANCEL_INV_NO").Value & ")" & vbCrLf & _
                   "ลบ INVOICE-ITEM ทั้งหมด" & vbCrLf & _
                   "สั่ง CANCEL D/O ที่เกี่ยวข้อง")


            ' Disabled after success, so another cancel needs a fresh lookup. If an error occurs,
            ' the button stays enabled.
            BtnCancel.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sqlconn.Close()
        End Try


    End Sub
End Class
