Imports System.Data.SqlClient

''' <summary>
''' CSP18: general invoice (CS_GEN_INVOICE, document type '2' in CS_INVOICE_NEW). A header with the
''' customer, date and VAT, and free lines of description and amount. Saving numbers a new invoice,
''' writes header and lines through CSP18_SAVE1/_SAVE2 and locks it with LOCK1_SAVE, in one
''' transaction, as CSP10G_MST does.
''' </summary>
Public Class CSP18
    ''' <summary>
    ''' Every method here shares this one connection. Each opens it and closes it in Finally, and
    ''' the data adapters open and close it themselves when they find it closed.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString())

    ''' <summary>
    ''' True on CSP18T (truck fees): each line then names the D/O whose delivery it charges, and the
    ''' D/Os are kept in CS_GEN_INVOICE_DO.
    ''' </summary>
    Protected TRUCK_FEE As Boolean = False

    ''' <summary>
    ''' The menu entry that opened this screen, turned back on when it closes.
    ''' </summary>
    Protected Overridable Sub EnableMenuItem()
        MainMenu.mnuCSP18.Enabled = True
    End Sub

#Region "Control"
    ''' <summary>
    ''' This runs from Load, after construction, so colDO_NO already sees the TRUCK_FEE value that
    ''' CSP18T sets in its constructor.
    ''' </summary>
    Private Sub InitControl()
        TbxINV_NO.InitControl(sqlconn, "INV_NO", "CS_GEN_INVOICE")
        colDO_NO.Visible = TRUCK_FEE
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "SELECT TOP 1 VAT_RATE FROM CS_VAT_RATE"
            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' When CS_VAT_RATE has no rows, the rate box keeps its value. CalVATAmount then treats
            ' an empty or zero rate as no VAT.
            If dr.Read Then TbxVAT_RATE.EditValue = dr("VAT_RATE")
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2 FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim tableCust As New DataTable
            ' Fill opens and closes the closed connection by itself, so this block needs no Open.
            da.Fill(tableCust)
            LueCUST_CODE.Properties.DataSource = tableCust
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the screen to a blank new invoice. Save is left enabled because a blank number means
    ''' the next save creates a new invoice.
    ''' </summary>
    Private Sub ClearControl()
        TbxINV_DATE.Text = THDateNow()
        TbxVAT_NO.Text = ""
        ' While Tag is set, LueCUST_CODE_EditValueChanged returns at once, so clearing the code
        ' does not run the name and address lookup.
        LueCUST_CODE.Tag = "LOADING"
        LueCUST_CODE.EditValue = Nothing
        LueCUST_CODE.Tag = Nothing
        TbxCUST_NAME.Text = ""
        TbxADDRESS1.Text = ""
        TbxADDRESS2.Text = ""
        TbxDESCRIPTION.Text = ""
        ' Checking the box can raise CheckedChanged, which recalculates VAT from whatever lines
        ' are still present. The lines are cleared and VAT reset to zero just after.
        ChkVAT_PROCESS.Checked = True
        DataSet1.Clear()
        ' This is set after DataSet1.Clear, so the screen ends at zero VAT whatever events the
        ' clear raised.
        TbxVAT_AMT.EditValue = 0
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        BtnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Compute with an empty filter sums the current rows, so deleted lines are left out and null
    ''' amounts are ignored. With no lines it gives DBNull, which becomes 0. Example: lines of 100
    ''' and 250.50 total 350.50.
    ''' </summary>
    Private Function TotalAmount() As Decimal
        Dim o As Object = DataTable1.Compute("SUM(INV_AMT)", "")
        If IsDBNull(o) Then Return 0
        Return CDec(o)
    End Function

    ''' <summary>
    ''' Example: a total of 350.50 at rate 7 gives 24.535. Rounding a Decimal rounds half to even,
    ''' so the stored VAT is 24.54.
    ''' </summary>
    Private Sub CalVATAmount()
        ' VAT = total x rate / 100, or none when the invoice carries no VAT.
        If ChkVAT_PROCESS.Checked AndAlso Val(TbxVAT_RATE.EditValue) <> 0 Then
            TbxVAT_AMT.EditValue = Math.Round(TotalAmount() * CDec(TbxVAT_RATE.EditValue) / 100, 2)
        Else
            TbxVAT_AMT.EditValue = 0
        End If
    End Sub

    ''' <summary>
    ''' Reads the header with a reader and closes the connection, then fills the lines through an
    ''' adapter. It returns False only when the number is unknown, cancelled or the read fails. A
    ''' locked, billed or closed-period invoice still loads and returns True, but with Save
    ''' disabled.
    ''' </summary>
    Private Function TryLoadInvoice(ByVal InvNo As String) As Boolean
        Dim Ret As Boolean = False
        Dim StoredVat As Object = 0
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' The LEFT JOIN lets an invoice with no CS_INVOICE_NEW row load anyway. Its LOCK_FLAG
            ' and BILL_NO then read as empty strings, so none of the lock messages fire.
            cmd.CommandText = " SELECT G.INV_NO, CONVERT(VARCHAR(10), G.INV_DATE, 103) INV_DATE, G.VAT_NO, G.VAT_PROCESS " & _
                              " , G.CUST_CODE, G.CUST_NAME, G.ADDRESS1, G.ADDRESS2, G.DESCRIPTION, G.CANCEL_FLAG " & _
                              " , G.VAT_AMT, G.USER_ID, G.UPDATE_DATE, IW.LOCK_FLAG, IW.BILL_NO " & _
                              " FROM CS_GEN_INVOICE G LEFT JOIN CS_INVOICE_NEW IW ON IW.TRANS_TYPE = '2' AND IW.TRANS_NO = G.INV_NO " & _
                              " WHERE G.INV_NO = @INV_NO "
            cmd.Parameters.AddWithValue("@INV_NO", InvNo)
            Dim sdr As SqlDataReader = cmd.ExecuteReader
            If Not sdr.Read Then
                MsgBox("ไม่พบ Invoice No. นี้")
                TbxINV_NO.Focus()
                ' Returning inside Try still runs Finally, so the connection is closed. Ret stays
                ' False, so no lines are loaded.
                Return False
            End If
            If sdr("CANCEL_FLAG").ToString = "*" Then
                MsgBox("Invoice No. นี้ได้ถูกยกเลิกแล้ว")
                TbxINV_NO.Focus()
                Return False
            End If
            TbxINV_NO.Text = sdr("INV_NO").ToString
            TbxINV_DATE.Text = sdr("INV_DATE").ToString
            TbxVAT_NO.Text = sdr("VAT_NO").ToString
            ChkVAT_PROCESS.Checked = (sdr("VAT_PROCESS").ToString = "*")
            ' The Tag guard keeps the name and address stored on the invoice instead of the
            ' customer's current ones.
            LueCUST_CODE.Tag = "LOADING"
            LueCUST_CODE.EditValue = sdr("CUST_CODE")
            LueCUST_CODE.Tag = Nothing
            TbxCUST_NAME.Text = sdr("CUST_NAME").ToString
            TbxADDRESS1.Text = sdr("ADDRESS1").ToString
            TbxADDRESS2.Text = sdr("ADDRESS2").ToString
            TbxDESCRIPTION.Text = sdr("DESCRIPTION").ToString
            TbxUserID.Text = sdr("USER_ID").ToString
            TbxUpdateTime.Text = sdr("UPDATE_DATE").ToString
            ' The VAT is held back and applied only after the lines are filled. Filling raises row
            ' events that call CalVATAmount and would overwrite the box.
            StoredVat = sdr("VAT_AMT")
            ' Only one message is shown: lock first, then bill, then the closed period.
            If sdr("LOCK_FLAG").ToString = "*" Then
                MsgBox("Invoice Lock แล้ว ไม่สามารถ Save ได้")
                BtnSave.Enabled = False
            ElseIf sdr("BILL_NO").ToString <> "" Then
                MsgBox("Invoice มีเลขที่ใบวางบิลแล้ว  ไม่สามารถ Save ได้")
                BtnSave.Enabled = False
            ElseIf IS_YEARMONTH_LOCKED(sdr("INV_DATE").ToString) Then
                MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                BtnSave.Enabled = False
            End If
            Ret = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Lines are loaded only after the header was found and the reader's connection was closed.
        If Ret Then
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandText = " SELECT GI.ITEM, GD.DO_NO, GI.DESCRPT, GI.INV_AMT " & _
                                               " FROM CS_GEN_INVOICE_ITEM GI LEFT JOIN CS_GEN_INVOICE_DO GD ON GD.INV_NO = GI.INV_NO AND GD.ITEM = GI.ITEM " & _
                                               " WHERE GI.INV_NO = @INV_NO ORDER BY GI.ITEM "
                da.SelectCommand.Parameters.AddWithValue("@INV_NO", InvNo)
                ' Fill appends, so the old lines are cleared first. AcceptChanges marks the loaded
                ' rows Unchanged, so later edits and deletes are tracked against what was stored.
                DataTable1.Clear()
                da.Fill(DataTable1)
                DataTable1.AcceptChanges()
                ' The VAT shown is the one the invoice was saved with.
                TbxVAT_AMT.EditValue = StoredVat
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Return Ret
    End Function
#End Region

#Region "VALIDATION"
    ''' <summary>
    ''' Checks run in order and stop at the first failure with its message. Passing every check
    ''' still ends in a Yes/No confirmation, and answering No returns False.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxINV_DATE.Text.Trim = "" Then
            MsgBox("กรุณากรอก INV-Date ก่อนสั่งบันทึก")
            TbxINV_DATE.Focus()
            Return False
        End If
        If LueCUST_CODE.EditValue Is Nothing Then
            MsgBox("กรุณากรอก Cust Code ก่อนสั่งบันทึก")
            LueCUST_CODE.Focus()
            Return False
        End If
        ' CurrentRows leaves out deleted lines, so a grid whose lines were all removed counts as
        ' empty.
        If DataTable1.Select("", "", DataViewRowState.CurrentRows).Length = 0 Then
            MsgBox("หากไม่มีรายการ จะไม่สามารถบันทึกได้")
            Return False
        End If
        Dim DONos As New List(Of String)
        ' Lines are walked in ITEM order, so the message names the lowest-numbered bad line.
        For Each dr As DataRow In DataTable1.Select("", "ITEM", DataViewRowState.CurrentRows)
            If TRUCK_FEE Then
                ' D/O numbers are compared trimmed and upper-cased, so "do01 " and "DO01" count as
                ' the same D/O.
                If DONos.Contains(dr("DO_NO").ToString.Trim.ToUpper) Then
                    MsgBox("D/O No. [" & dr("DO_NO").ToString & "] ซ้ำ (No. " & dr("ITEM").ToString & ")")
                    Return False
                End If
                DONos.Add(dr("DO_NO").ToString.Trim.ToUpper)
            End If
            If dr("DESCRPT").ToString.Trim = "" OrElse IsDBNull(dr("INV_AMT")) Then
                MsgBox("กรุณากรอก Description และ Amount ให้ครบทุกรายการ (No. " & dr("ITEM").ToString & ")")
                Return False
            End If
            ' A blank D/O fails here, because IsLiveDO returns False for an empty string without
            ' querying.
            If TRUCK_FEE AndAlso Not IsLiveDO(dr("DO_NO").ToString.Trim) Then
                MsgBox("ไม่พบ D/O No. [" & dr("DO_NO").ToString & "] หรือ D/O ถูกยกเลิกแล้ว (No. " & dr("ITEM").ToString & ")")
                Return False
            End If
        Next
        If IS_YEARMONTH_LOCKED(TbxINV_DATE.Text.Trim) Then
            MsgBox("LOCK แล้วแก้ไขไม่ได้")
            Return False
        End If

        Dim Msg As String
        ' A blank number tells the save procedure to issue a new one; otherwise the existing
        ' number is reused.
        If TbxINV_NO.Text.Trim = "" Then
            Msg = "การบันทึกนี้จะสร้าง INVOICE-NO ใหม่" & vbCrLf & "ต้องการดำเนินการต่อ ใช่หรือไม่ ?"
        Else
            Msg = "การบันทึกนี้จะใช้ INVOICE-NO เดิม [" & TbxINV_NO.Text.Trim & "]" & vbCrLf & "ต้องการดำเนินการต่อ ใช่หรือไม่ ?"
        End If
        Return MsgBox(Msg, MsgBoxStyle.YesNo, "Invoice Add/Update") = MsgBoxResult.Yes
    End Function

    ''' <summary>
    ''' Returns True only when the D/O exists and is not cancelled. Returning inside Try still runs
    ''' Finally, which closes the connection.
    ''' </summary>
    Private Function IsLiveDO(ByVal DONo As String) As Boolean
        If DONo = "" Then Return False
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "SELECT DO_NO FROM CS_DO WHERE DO_NO = @DO_NO AND CANCEL_FLAG IS NULL"
            cmd.Parameters.AddWithValue("@DO_NO", DONo)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            Return dr.Read
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try
    End Function
#End Region

#Region "Execute Data"
    ''' <summary>
    ''' The header goes first because its output number feeds the lines and the lock. Any failure
    ''' jumps to Catch before Commit, and closing the connection in Finally rolls the uncommitted
    ''' transaction back.
    ''' </summary>
    Private Function SaveData() As Boolean
        Dim OldInvNo As String = ""
        Dim OldVatNo As String = ""
        Try
            sqlconn.Open()
            ' Header, lines and lock are kept together or not at all.
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction

            '****** 1. Header
            ' Kept so that a failed save does not leave a rolled-back number on screen.
            OldInvNo = TbxINV_NO.Text
            OldVatNo = TbxVAT_NO.Text
            Dim cmd1 As SqlCommand = sqlconn.CreateCommand
            cmd1.CommandType = CommandType.StoredProcedure
            cmd1.CommandText = "[CSP18_SAVE1]"
            cmd1.Transaction = sqlTran
            cmd1.Parameters.AddWithValue("@P_INV_NO", GlobalFunction.ParamText(TbxINV_NO.Text))
            cmd1.Parameters.AddWithValue("@P_INV_DATE", DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim))
            cmd1.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            cmd1.Parameters.AddWithValue("@P_CUST_NAME", GlobalFunction.ParamText(TbxCUST_NAME.Text))
            cmd1.Parameters.AddWithValue("@P_ADDRESS1", GlobalFunction.ParamText(TbxADDRESS1.Text))
            cmd1.Parameters.AddWithValue("@P_ADDRESS2", GlobalFunction.ParamText(TbxADDRESS2.Text))
            cmd1.Parameters.AddWithValue("@P_DESCRIPTION", GlobalFunction.ParamText(TbxDESCRIPTION.Text))
            ' VAT_PROCESS is stored as "*" or null. That is the value TryLoadInvoice checks to set
            ' the box again.
            cmd1.Parameters.AddWithValue("@P_VAT_PROCESS", IIf(ChkVAT_PROCESS.Checked, "*", DBNull.Value))
            ' The amount is the sum of the current lines. The VAT is whatever the box holds,
            ' either calculated or loaded with the invoice.
            cmd1.Parameters.AddWithValue("@P_INV_AMT", TotalAmount())
            cmd1.Parameters.AddWithValue("@P_VAT_AMT", CDec(TbxVAT_AMT.EditValue))
            cmd1.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            ' The procedure hands back the invoice and VAT numbers it used, whether new or
            ' existing, and the screen takes both.
            cmd1.Parameters.Add("@OUT_INV_NO", SqlDbType.VarChar, 255).Direction = ParameterDirection.Output
            cmd1.Parameters.Add("@OUT_VAT_NO", SqlDbType.VarChar, 255).Direction = ParameterDirection.Output
            cmd1.ExecuteNonQuery()
            TbxINV_NO.Text = cmd1.Parameters("@OUT_INV_NO").Value.ToString
            TbxVAT_NO.Text = cmd1.Parameters("@OUT_VAT_NO").Value.ToString

            '****** 2. Item
            Dim cmd2 As SqlCommand = sqlconn.CreateCommand
            cmd2.CommandType = CommandType.StoredProcedure
            cmd2.CommandText = "[CSP18_SAVE2]"
            cmd2.Transaction = sqlTran
            ' Lines use the returned number, so a new invoice's lines go under the number just
            ' issued.
            cmd2.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
            cmd2.Parameters.AddWithValue("@P_INV_DATE", DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim))
            cmd2.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            cmd2.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            ' These parameters are created once and reused, with only their values set for each
            ' line.
            cmd2.Parameters.Add("@P_ITEM", SqlDbType.Int)
            cmd2.Parameters.Add("@P_DESCRPT", SqlDbType.NVarChar, 255)
            cmd2.Parameters.Add("@P_INV_AMT", SqlDbType.Decimal)
            cmd2.Parameters.Add("@P_DO_NO", SqlDbType.VarChar, 30)
            For Each dr As DataRow In DataTable1.Select("", "ITEM", DataViewRowState.CurrentRows)
                cmd2.Parameters("@P_ITEM").Value = dr("ITEM")
                cmd2.Parameters("@P_DESCRPT").Value = dr("DESCRPT").ToString.Trim
                cmd2.Parameters("@P_INV_AMT").Value = dr("INV_AMT")
                ' The general screen sends null; the truck-fee screen sends the trimmed D/O that
                ' ValidateSave checked.
                cmd2.Parameters("@P_DO_NO").Value = IIf(TRUCK_FEE, dr("DO_NO").ToString.Trim, DBNull.Value)
                cmd2.ExecuteNonQuery()
            Next

            '****** 3. LOCK
            Dim cmd3 As SqlCommand = sqlconn.CreateCommand
            cmd3.CommandType = CommandType.StoredProcedure
            cmd3.CommandText = "[LOCK1_SAVE]"
            cmd3.Transaction = sqlTran
            cmd3.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
            ' "2" matches the TRANS_TYPE that TryLoadInvoice joins on when it reads the lock and
            ' bill flags.
            cmd3.Parameters.AddWithValue("@P_INV_TYPE", "2") 'GENERAL INVOICE
            cmd3.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            cmd3.ExecuteNonQuery()

            sqlTran.Commit()
            ' Save stays off until ClearControl runs again, so the same screen cannot be saved
            ' twice.
            BtnSave.Enabled = False
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Return True
        Catch ex As Exception
            ' Both numbers go back to their values before the save, since the rolled-back ones do
            ' not exist in the database.
            TbxINV_NO.Text = OldInvNo
            TbxVAT_NO.Text = OldVatNo
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        Finally
            sqlconn.Close()
        End Try
    End Function
#End Region

#Region "FormEvent"
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub CSP18_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        EnableMenuItem()
    End Sub

    Private Sub CSP18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
        TbxINV_NO.Focus()
    End Sub

    ''' <summary>
    ''' Leaving the box clears the screen even when the number is blank, then loads the invoice if
    ''' one is entered.
    ''' </summary>
    Private Sub TbxINV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ClearControl()
        If TbxINV_NO.Text.Trim <> "" Then TryLoadInvoice(TbxINV_NO.Text.Trim)
    End Sub

    Private Sub TbxINV_NO_KeyChange(ByVal key As String) Handles TbxINV_NO.KeyChange
        ' Any change to the number clears the screen, so nothing of the previous invoice stays.
        ClearControl()
        If TbxINV_NO.Text.Trim <> "" Then TryLoadInvoice(TbxINV_NO.Text.Trim)
    End Sub

    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        ' A loaded invoice keeps the name and address it was issued with.
        If LueCUST_CODE.Tag IsNot Nothing Then Exit Sub
        ' GetColumnValue reads from the lookup's current row in the table InitControl loaded,
        ' which carries CUST_NAME, ADDRESS1 and ADDRESS2.
        If LueCUST_CODE.EditValue IsNot Nothing Then
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
            TbxADDRESS1.Text = LueCUST_CODE.GetColumnValue("ADDRESS1").ToString
            TbxADDRESS2.Text = LueCUST_CODE.GetColumnValue("ADDRESS2").ToString
        Else
            TbxCUST_NAME.Text = ""
            TbxADDRESS1.Text = ""
            TbxADDRESS2.Text = ""
        End If
    End Sub

    Private Sub ChkVAT_PROCESS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkVAT_PROCESS.CheckedChanged
        CalVATAmount()
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' A new line gets the next number; a truck-fee line starts with its usual description.
        e.Row("ITEM") = GlobalFunction.FindMaxItem(DataTable1, "ITEM") + 1
        If TRUCK_FEE Then e.Row("DESCRPT") = "ค่ารถบรรทุก"
    End Sub

    Private Sub DataTable1_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles DataTable1.ColumnChanged
        ' This fires on each amount edit, so VAT follows the line being typed.
        If e.Column.ColumnName = "INV_AMT" Then CalVATAmount()
    End Sub

    Private Sub DataTable1_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowChanged
        ' A line added or committed changes the total.
        If e.Action = DataRowAction.Add OrElse e.Action = DataRowAction.Change Then CalVATAmount()
    End Sub

    ''' <summary>
    ''' After a line is removed, the lines are renumbered and VAT follows the smaller total.
    ''' </summary>
    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        GlobalFunction.RearrangeItem(DataTable1, "ITEM")
        CalVATAmount()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' SaveData runs only when every check passes and the user answered Yes.
        If ValidateSave() Then SaveData()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' ClearControl leaves the number box alone, so it is blanked here to start a new invoice.
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub
#End Region

End Class
