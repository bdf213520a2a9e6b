' Lets a user choose a bill number and remove it from open invoice rows. Leaving the bill box
' counts rows in CS_INVOICE_NEW that carry that bill number and have neither RCV_FLAG nor
' CANCEL_FLAG set. It shows that count and enables the cancel button, which then runs the
' CSP40B_DELETE procedure and reports the row count the procedure returns. Both steps use one
' shared connection, which each handler opens and closes itself.
Imports System.Data.SqlClient

Public Class CSP40B
    ''' <summary>
    ''' Single connection shared by the handlers; each database handler opens it and closes it again
    ''' in its Finally block.
    ''' </summary>
    Dim sqlconn As SqlConnection = New SqlConnection(CStr(Configuration.GetAccountSqlConnString()))
    Private Sub InitControl()
        TbxBILL_NO.InitControlDistinct(sqlconn, "BILL_NO", "CS_BILL")
        TbxBILL_NO.BackColor = Color.MintCream
    End Sub
    Private Sub ClearControl()
        LblMsg.Text = ""
        ' Clearing disables cancel, so a delete is possible only after a fresh lookup of the
        ' current bill number.
        BtnCancel.Enabled = False
    End Sub
    Protected Overloads Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then
            Return False
        End If
        Return True
    End Function
    Private Sub CSP40B_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once the form closes.
        MainMenu.mnuCSP40B.Enabled = True
    End Sub

    Private Sub CSP40B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
    End Sub

    Private Sub TbxBILL_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxBILL_NO.Leave
        ClearControl()
        ' Blank input stops after clearing, leaving the cancel button disabled.
        If TbxBILL_NO.Text.Trim() = "" Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " SELECT COUNT(*) NCOUNT " & _
                                  " FROM CS_INVOICE_NEW " & _
                                  " WHERE BILL_NO = @BILL_NO " & _
                                  " AND RCV_FLAG IS NULL " & _
                                  " AND CANCEL_FLAG IS NULL "
            sqlcomm.Parameters.AddWithValue("@BILL_NO", TbxBILL_NO.Text.Trim())
            Dim dr As SqlDataReader = sqlcomm.ExecuteReader()
            ' COUNT(*) always returns one row, so this branch runs even when nothing matches: a
            ' bill with no open invoices shows 0 and still enables cancel.
            If dr.Read() Then
                LblMsg.Text = "มีรายการ INVOICE ที่มีใบวางบิลนี้และลบได้อยู่ " & dr.Item("NCOUNT").ToString() & " รายการ"
                BtnCancel.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxBILL_NO.Text = ""
        TbxBILL_NO.Focus()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Button2 is the default, so pressing Enter answers No.
        If MessageBox.Show("คุณต้องการดำเนินการหรือไม่ ?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Try
                Me.Cursor = Cursors.WaitCursor
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.CommandText = "[CSP40B_DELETE]"
                ' Allows the procedure 200 seconds instead of the default 30.
                sqlcomm.CommandTimeout = 200
                sqlcomm.Parameters.AddWithValue("@P_BILL_NO", TbxBILL_NO.Text.Trim())
                sqlcomm.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                ' The procedure fills this output parameter, which is read only after
                ' ExecuteNonQuery returns.
                sqlcomm.Parameters.Add("@OUT_RECORD", SqlDbType.Int)
                sqlcomm.Parameters("@OUT_RECORD").Direction = ParameterDirection.Output
                sqlcomm.ExecuteNonQuery()
                Me.Cursor = Cursors.Default

                LblMsg.Text = "ลบเลขที่ใบวางบิลจาก INVOICE ไป " & sqlcomm.Parameters("@OUT_RECORD").Value.ToString() & " รายการ"
                ' Disabled again, so the same bill needs another lookup before it can be
                ' resubmitted.
                BtnCancel.Enabled = False
                MsgBox("ดำเนินการเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Restores the cursor when the procedure throws, because the reset after
                ' ExecuteNonQuery is skipped on error.
                Me.Cursor = Cursors.Default
                sqlconn.Close()
            End Try
        End If
    End Sub
End Class
