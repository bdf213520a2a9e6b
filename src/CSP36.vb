' Records customer payment receipts against bills in CS_RECEIVE, either as a new entry or as an
' edit of an existing receipt. On load, InitControl fills the branch, customer and bank lookups
' and ClearControl sets new-entry defaults. Leaving the receipt-number box calls LoadData, which
' either fills the form and locks its header in UPDATE mode or leaves it in SAVE mode. Picking
' both a branch and a customer fills the bill list through GenLueBillNo, and picking a bill copies
' its total into the bill amount. Saving runs ValidateSave, writes through an UPDATE statement or
' a stored procedure, then reloads; all methods share one connection and the LOADING flag.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Public Class CSP36

    ''' <summary>
    ''' One connection is shared by every method. Each block opens it and closes it in Finally, so
    ''' no database call may start while another block still holds it open.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
    ''' <summary>
    ''' True only while LoadData fills the controls. The branch and customer change handlers check
    ''' it so they neither reload the bill list nor reset the bill while a record is being loaded.
    ''' </summary>
    Dim LOADING As Boolean = False

    Private Sub InitControl()
        '----- InitControl
        TbxRCV_NO.InitControl(sqlconn, "RCV_NO", "CS_RECEIVE")
        TbxRCV_NO.BackColor = Color.MintCream

        '----- InitLueBRANCH_CODE
        Try
            ' The branch list is fixed here rather than read from a table, so only these eight
            ' codes can be picked. Codes are strings, so a chosen branch's EditValue is a string
            ' such as "4".
            Dim DTBranch As New DataTable
            DTBranch.Columns.Add("BRANCH_CODE")
            DTBranch.Columns.Add("BRANCH_NAME")
            DTBranch.Rows.Add(New String() {"0", "Head Office"})
            DTBranch.Rows.Add(New String() {"1", "BRANCH1"})
            DTBranch.Rows.Add(New String() {"2", "BLANKING1"})
            DTBranch.Rows.Add(New String() {"4", "BRANCH2"})
            DTBranch.Rows.Add(New String() {"5", "BLANKING2"})
            DTBranch.Rows.Add(New String() {"6", "MATERIAL BOI"})
            DTBranch.Rows.Add(New String() {"8", "BOI AME"})
            DTBranch.Rows.Add(New String() {"9", "BRIVAVIO@WG"})
            LueBRANCH_CODE.Properties.DataSource = DTBranch
            ' PopulateColumns builds popup columns from both table columns, so the dropdown shows
            ' the code next to the name.
            LueBRANCH_CODE.Properties.PopulateColumns()
            LueBRANCH_CODE.Properties.DisplayMember = "BRANCH_NAME"
            LueBRANCH_CODE.Properties.ValueMember = "BRANCH_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '----- InitLueCUST_CODE
        Try
            ' Fill opens and closes the shared connection itself when it is closed, so no Open is
            ' needed here. Only customers with a NULL CANCEL_FLAG are listed. The code is both
            ' shown and stored; the name is read back from this table by the customer change
            ' handler.
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME" & _
                                           " FROM CS_CUSTOMER" & _
                                           " WHERE CANCEL_FLAG IS NULL" & _
                                           " ORDER BY CUST_CODE"
            Dim dt As New DataTable
            da.Fill(dt)
            LueCUST_CODE.Properties.DataSource = dt
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '----- InitCboBANK_CODE
        Try
            ' Only BANK_NAME goes into the combo. Because the combo's text is what SaveData sends
            ' as BANK_CODE, the stored bank code is a bank name, not ACC_NO.
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select ACC_NO, BANK_NAME, BANK_NAME_ENG from CS_BANK_NAME"
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            Do While sdr.Read
                CboBANK_CODE.Properties.Items.Add(sdr("BANK_NAME").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Resets every field except the receipt number to new-entry defaults: today's date, zero
    ''' amounts and payment type "1". Callers that need a blank number clear it themselves, which
    ''' lets TbxRCV_NO_Leave keep the typed number. Setting LueCUST_CODE to Nothing fires its change
    ''' handler. There Nothing &lt;&gt; "" is False, because VB compares Nothing as an empty string,
    ''' so the name is blanked and no bill lookup runs.
    ''' </summary>
    Private Sub ClearControl()
        TbxRCV_DATE.Text = THDateNow()
        LueBRANCH_CODE.EditValue = Nothing
        LueCUST_CODE.EditValue = Nothing
        TbxRCV_AMT.EditValue = 0.0
        TbxADJUST_AMT.EditValue = 0.0
        LueBILL_NO.EditValue = Nothing
        TbxBILL_AMT.EditValue = 0.0
        RdoPAYMENT_TYPE.EditValue = "1"
        TbxCHEQUE_NO.Text = ""
        TbxCHEQUE_DATE.Text = ""
        CboBANK_CODE.Text = ""
        TbxBank_cheque.Text = ""
        TbxBANK_CHARGE.EditValue = 0.0
        TbxMISC_EXP.EditValue = 0.0
        TbxWITHHOLDING_TAX.EditValue = 0.0
        TbxDesc1.Text = ""
        BtnSave.Text = "SAVE"
        ' SAVE stays disabled until LoadData decides whether the number is new or existing.
        BtnSave.Enabled = False
        BtnCancel.Enabled = False
        EnableForm(True)
    End Sub

    ''' <summary>
    ''' Locks only the header fields that fix the amounts and the bill. Payment details stay
    ''' editable, which matches the UPDATE branch of SaveData writing only those detail columns.
    ''' </summary>
    Private Sub EnableForm(ByVal enable As Boolean)
        TbxRCV_DATE.Enabled = enable
        LueBRANCH_CODE.Enabled = enable
        LueCUST_CODE.Enabled = enable
        TbxRCV_AMT.Enabled = enable
        TbxADJUST_AMT.Enabled = enable
        LueBILL_NO.Enabled = enable
        TbxBILL_AMT.Enabled = enable
    End Sub

    ''' <summary>
    ''' Lists the bills of one customer and branch. AMOUNT sums TRANS_AMT plus VAT_AMT over the
    ''' bill's non-cancelled invoice lines, joined on TRANS_TYPE and TRANS_NO, with NULL parts
    ''' counted as 0. For example, lines of 1000+70 and 500+35 give 1605. A bill whose lines are all
    ''' cancelled is left out of the list. Fill manages the connection, so this must run while the
    ''' shared connection is closed.
    ''' </summary>
    Private Sub GenLueBillNo(ByVal CustCode As String, ByVal BranchCode As String)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " SELECT BL.BILL_NO, SUM(ISNULL(INW.TRANS_AMT,0)+ISNULL(INW.VAT_AMT,0)) AMOUNT " & _
                                           " FROM CS_BILL BL, CS_INVOICE_NEW INW " & _
                                           " WHERE BL.TRANS_TYPE = INW.TRANS_TYPE   " & _
                                           " AND BL.TRANS_NO = INW.TRANS_NO   " & _
                                           " AND BL.CUST_CODE = @CUST_CODE   " & _
                                           " AND BL.BRANCH_CODE = @BRANCH_CODE   " & _
                                           " AND INW.CANCEL_FLAG IS NULL " & _
                                           " GROUP BY BL.BILL_NO "
            da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", CustCode)
            da.SelectCommand.Parameters.AddWithValue("@BRANCH_CODE", BranchCode)
            Dim dt As New DataTable
            da.Fill(dt)
            LueBILL_NO.Properties.DataSource = dt
            LueBILL_NO.Properties.DisplayMember = "BILL_NO"
            LueBILL_NO.Properties.ValueMember = "BILL_NO"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads one receipt by its trimmed number. The bill number is held in a local variable and
    ''' applied only after the connection closes, because the bill list must first be rebuilt for
    ''' the loaded customer and branch. LOADING stops the change handlers from clearing the bill or
    ''' querying while the reader is open.
    ''' </summary>
    Private Sub LoadData()
        Dim BILL_NO As String = ""
        Try
            LOADING = True
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' RCV_AMT is read from CHEQUE_AMT. BILL_AMT is computed as CHEQUE_AMT+ADJUST_AMT
            ' rather than read from the bill. Style 103 formats dates as dd/mm/yyyy for the text
            ' boxes.
            sqlcmd.CommandText = " SELECT RCV_NO, CONVERT(VARCHAR(10),RCV_DATE,103) RCV_DATE, BRANCH_CODE " & _
                                 " , RCV.CUST_CODE " & _
                                 " , RCV.CHEQUE_AMT RCV_AMT, RCV.ADJUST_AMT " & _
                                 " , RCV.BILL_NO, RCV.CHEQUE_AMT+RCV.ADJUST_AMT BILL_AMT " & _
                                 " , RCV.PAYMENT_TYPE, RCV.CHEQUE_NO, convert(varchar(10),RCV.CHEQUE_DATE,103) CHEQUE_DATE" & _
                                 ", RCV.BANK_CODE, RCV.BANK_CHARGE, RCV.WITHHOLDING_TAX " & _
                                 " , RCV.BANK_CHEQUE, RCV.MISC_EXP, RCV.DESC1 " & _
                                 " FROM CS_RECEIVE RCV " & _
                                 " WHERE RCV_NO = @RCV_NO "
            sqlcmd.Parameters.AddWithValue("@RCV_NO", TbxRCV_NO.Text.Trim)
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            If sdr.Read Then

                TbxRCV_NO.Text = sdr("RCV_NO").ToString
                TbxRCV_DATE.Text = sdr("RCV_DATE").ToString
                LueBRANCH_CODE.EditValue = sdr("BRANCH_CODE")
                LueCUST_CODE.EditValue = sdr("CUST_CODE")

                TbxRCV_AMT.EditValue = sdr("RCV_AMT")
                TbxADJUST_AMT.EditValue = sdr("ADJUST_AMT")
                BILL_NO = sdr("BILL_NO")
                TbxBILL_AMT.EditValue = sdr("BILL_AMT")

                RdoPAYMENT_TYPE.EditValue = sdr("PAYMENT_TYPE")
                TbxCHEQUE_NO.Text = sdr("CHEQUE_NO").ToString
                TbxCHEQUE_DATE.Text = sdr("CHEQUE_DATE").ToString
                CboBANK_CODE.Text = sdr("BANK_CODE").ToString
                TbxBANK_CHARGE.EditValue = sdr("BANK_CHARGE")

                TbxBank_cheque.Text = sdr("BANK_CHEQUE").ToString
                TbxMISC_EXP.EditValue = sdr("MISC_EXP")
                TbxDesc1.Text = sdr("DESC1").ToString
                TbxWITHHOLDING_TAX.EditValue = sdr("WITHHOLDING_TAX")

                ' An existing receipt gets its header locked, the save button set to UPDATE and
                ' cancel enabled.
                EnableForm(False)
                BtnSave.Text = "UPDATE"
                BtnSave.Enabled = True
                BtnCancel.Enabled = True
            Else
                ' No matching row means a new receipt, so saving is enabled in SAVE mode.
                BtnSave.Text = "SAVE"
                BtnSave.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            LOADING = False
            sqlconn.Close()
        End Try

        If BILL_NO <> "" Then
            GenLueBillNo(IIf(LueCUST_CODE.EditValue Is Nothing, "", LueCUST_CODE.EditValue), IIf(LueBRANCH_CODE.EditValue Is Nothing, "", LueBRANCH_CODE.EditValue))
            ' Setting the bill fires LueBILL_NO_EditValueChanged. That replaces the loaded
            ' BILL_AMT with the bill's AMOUNT from the freshly built list.
            LueBILL_NO.EditValue = BILL_NO
        End If

    End Sub

    ''' <summary>
    ''' Checks required fields in order, stops at the first failure and focuses that field.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxRCV_NO.Text = "" Then
            MsgBox("กรุณากรอก เลขที่ใบเสร็จ ก่อนสั่งบันทึก")
            TbxRCV_NO.Focus()
            Return False
        End If

        If TbxRCV_DATE.Text = "" Then
            MsgBox("กรุณากรอก วันที่ชำระ ก่อนสั่งบันทึก")
            TbxRCV_DATE.Focus()
            Return False
        End If
        If LueBRANCH_CODE.EditValue Is Nothing Then
            MsgBox("กรุณากรอก สาขา ก่อนสั่งบันทึก")
            LueBRANCH_CODE.Focus()
            Return False
        End If

        If LueCUST_CODE.EditValue Is Nothing Then
            MsgBox("กรุณากรอก รหัสลูกค้า ก่อนสั่งบันทึก")
            LueCUST_CODE.Focus()
            Return False
        End If

        If LueBILL_NO.EditValue Is Nothing Then
            MsgBox("กรุณากรอก เลขที่ใบวางบิล ก่อนสั่งบันทึก")
            LueBILL_NO.Focus()
            Return False
        End If

        ' The bill amount must equal received plus adjustment exactly. For example, bill 1605 with
        ' received 1600 and adjustment 5 passes, while an adjustment of 0 fails and focuses the
        ' adjustment box. The values are compared as late-bound Objects.
        If TbxBILL_AMT.EditValue <> TbxRCV_AMT.EditValue + TbxADJUST_AMT.EditValue Then
            MsgBox("จำนวนเงินไม่ตรงกับในบิล")
            TbxADJUST_AMT.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' After the user confirms, the mode is chosen from BtnSave.Text, which LoadData and
    ''' ClearControl keep in step with whether the receipt exists.
    ''' </summary>
    Private Sub SaveData()
        If MsgBox("คุณต้องการบันทึกการรับชำระหนี้ เลขที่ใบเสร็จ [" & TbxRCV_NO.Text & "] ใช่หรือไม่ ?", MsgBoxStyle.YesNo, "ยืนยันบันทึกข้อมูล") = MsgBoxResult.Yes Then

            '----- UPDATE
            If BtnSave.Text = "UPDATE" Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    sqlconn.Open()
                    Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                    ' An edit rewrites only the payment-detail columns, the user and UPDATE_DATE.
                    ' Receipt date, branch, customer, amounts and bill are never changed on this
                    ' path.
                    sqlcmd.CommandText = " UPDATE CS_RECEIVE " & vbCrLf & _
                                          " SET PAYMENT_TYPE = @PAYMENT_TYPE " & vbCrLf & _
                                          "   , CHEQUE_NO = @CHEQUE_NO " & vbCrLf & _
                                          "   , CHEQUE_DATE = @CHEQUE_DATE " & vbCrLf & _
                                          "   , BANK_CODE = @BANK_CODE " & vbCrLf & _
                                          "   , BANK_CHARGE = @BANK_CHARGE " & vbCrLf & _
                                          "   , WITHHOLDING_TAX = @WITHHOLDING_TAX " & vbCrLf & _
                                          "   , BANK_CHEQUE = @BANK_CHEQUE " & vbCrLf & _
                                          "   , MISC_EXP = @MISC_EXP " & vbCrLf & _
                                          "   , DESC1 = @DESC1 " & vbCrLf & _
                                          "   , [USER_ID] = @USER_ID " & vbCrLf & _
                                          "   , UPDATE_DATE = GETDATE() " & vbCrLf & _
                                          " WHERE RCV_NO = @RCV_NO "
                    sqlcmd.Parameters.AddWithValue("@RCV_NO", TbxRCV_NO.Text)
                    sqlcmd.Parameters.AddWithValue("@PAYMENT_TYPE", RdoPAYMENT_TYPE.EditValue)
                    sqlcmd.Parameters.AddWithValue("@CHEQUE_NO", ParamText(TbxCHEQUE_NO.Text))
                    sqlcmd.Parameters.AddWithValue("@CHEQUE_DATE", ParamText(DateFunction.ThDate2DBDate(TbxCHEQUE_DATE.Text)))
                    sqlcmd.Parameters.AddWithValue("@BANK_CODE", ParamText(CboBANK_CODE.Text))
                    sqlcmd.Parameters.AddWithValue("@BANK_CHARGE", TbxBANK_CHARGE.EditValue)
                    sqlcmd.Parameters.AddWithValue("@BANK_CHEQUE", ParamText(TbxBank_cheque.Text.Trim))
                    sqlcmd.Parameters.AddWithValue("@WITHHOLDING_TAX", TbxWITHHOLDING_TAX.EditValue)
                    sqlcmd.Parameters.AddWithValue("@MISC_EXP", TbxMISC_EXP.EditValue)
                    sqlcmd.Parameters.AddWithValue("@DESC1", ParamText(TbxDesc1.Text.Trim))
                    sqlcmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
                    sqlcmd.ExecuteNonQuery()

                    Me.Cursor = Cursors.Default
                    MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    Me.Cursor = Cursors.Default
                    sqlconn.Close()
                End Try
            Else
                '----- INSERT
                Try
                    Me.Cursor = Cursors.WaitCursor
                    sqlconn.Open()
                    Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                    ' A new receipt is written by the CSP36_SAVE procedure, given every field and
                    ' up to 600 seconds. Its @OUT_RESULT text is shown after the success message.
                    sqlcmd.CommandType = CommandType.StoredProcedure
                    sqlcmd.CommandText = "[CSP36_SAVE]"
                    sqlcmd.CommandTimeout = 600
                    sqlcmd.Parameters.AddWithValue("@P_RCV_NO", TbxRCV_NO.Text)
                    sqlcmd.Parameters.AddWithValue("@P_RCV_DATE", DateFunction.ThDate2DBDate(TbxRCV_DATE.Text))
                    sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", LueBRANCH_CODE.EditValue)
                    sqlcmd.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
                    sqlcmd.Parameters.AddWithValue("@P_RCV_AMT", TbxRCV_AMT.EditValue)
                    sqlcmd.Parameters.AddWithValue("@P_ADJUST_AMT", TbxADJUST_AMT.EditValue)
                    sqlcmd.Parameters.AddWithValue("@P_BILL_NO", LueBILL_NO.EditValue)
                    sqlcmd.Parameters.AddWithValue("@P_BILL_AMT", TbxBILL_AMT.EditValue)
                    sqlcmd.Parameters.AddWithValue("@P_PAYMENT_TYPE", RdoPAYMENT_TYPE.EditValue)
                    sqlcmd.Parameters.AddWithValue("@P_CHEQUE_NO", ParamText(TbxCHEQUE_NO.Text))
                    sqlcmd.Parameters.AddWithValue("@P_CHEQUE_DATE", ParamText(DateFunction.ThDate2DBDate(TbxCHEQUE_DATE.Text)))
                    sqlcmd.Parameters.AddWithValue("@P_BANK_CODE", ParamText(CboBANK_CODE.Text))
                    sqlcmd.Parameters.AddWithValue("@P_BANK_CHARGE", TbxBANK_CHARGE.EditValue)
                    sqlcmd.Parameters.AddWithValue("@P_TAX", TbxWITHHOLDING_TAX.EditValue)
                    sqlcmd.Parameters.AddWithValue("@P_MISC_EXP", TbxMISC_EXP.EditValue)
                    sqlcmd.Parameters.AddWithValue("@DESC1", ParamText(TbxDesc1.Text.Trim))
                    sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                    sqlcmd.Parameters.Add("@OUT_RESULT", SqlDbType.VarChar, 256)
                    sqlcmd.Parameters("@OUT_RESULT").Direction = ParameterDirection.Output
                    sqlcmd.ExecuteNonQuery()

                    Me.Cursor = Cursors.Default
                    MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
                    MsgBox(sqlcmd.Parameters("@OUT_RESULT").Value)

                    ' Marks the form as editing the receipt just saved; LoadData below sets the
                    ' same mode again if the row now exists.
                    BtnSave.Text = "UPDATE"
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    Me.Cursor = Cursors.Default
                    sqlconn.Close()
                End Try
            End If
        End If
        ' Runs even when the user answered No or the save failed, so the form always shows what
        ' the database holds for this number.
        LoadData()
    End Sub

#Region "CONTROL EVENT"
    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off in the designer and on at run time.
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub CSP36_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's menu entry in MainMenu when the form closes.
        MainMenu.mnuCSP36.Enabled = True
    End Sub

    Private Sub CSP36_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '@1 INIT SOFTWARE
        InitControl()
        ' The lookups must be filled before ClearControl resets their values.
        ClearControl()
    End Sub

    ''' <summary>
    ''' Clears everything except the number, then loads the receipt if a number was typed. A blank
    ''' number leaves the form cleared with SAVE disabled.
    ''' </summary>
    Private Sub TbxRCV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRCV_NO.Leave
        ClearControl()
        If TbxRCV_NO.Text.Trim = "" Then
            'DO NOTHING
        Else
            LoadData()
        End If
    End Sub

    Private Sub LueBRANCH_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueBRANCH_CODE.EditValueChanged
        ' The bill list is rebuilt only when both branch and customer hold values and no load is
        ' running. A Nothing value compares equal to "", so an empty lookup skips the rebuild.
        If LueBRANCH_CODE.EditValue <> "" And LueCUST_CODE.EditValue <> "" And Not LOADING Then
            GenLueBillNo(IIf(LueCUST_CODE.EditValue Is Nothing, "", LueCUST_CODE.EditValue), IIf(LueBRANCH_CODE.EditValue Is Nothing, "", LueBRANCH_CODE.EditValue))
            ' A bill picked earlier may not belong to the new branch, so the bill and its amount
            ' are reset.
            LueBILL_NO.EditValue = Nothing
            TbxBILL_AMT.EditValue = 0.0
        End If
    End Sub

    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If LueCUST_CODE.EditValue <> "" Then
            ' Reads CUST_NAME from the selected row of the customer lookup's table.
            TbxCUST_NAME.Text = Convert.ToString(LueCUST_CODE.GetColumnValue("CUST_NAME"))
        Else
            TbxCUST_NAME.Text = ""
        End If
        ' Same rule as the branch handler, so changing either key refreshes the bills and resets
        ' the chosen bill.
        If LueBRANCH_CODE.EditValue <> "" And LueCUST_CODE.EditValue <> "" And Not LOADING Then
            GenLueBillNo(IIf(LueCUST_CODE.EditValue Is Nothing, "", LueCUST_CODE.EditValue), IIf(LueBRANCH_CODE.EditValue Is Nothing, "", LueBRANCH_CODE.EditValue))
            LueBILL_NO.EditValue = Nothing
            TbxBILL_AMT.EditValue = 0.0
        End If
    End Sub

    Private Sub LueBILL_NO_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueBILL_NO.EditValueChanged
        If LueBILL_NO.EditValue Is Nothing = False Then
            ' Copies the AMOUNT computed by GenLueBillNo for the chosen bill; clearing the bill
            ' sets the amount to 0.
            TbxBILL_AMT.EditValue = LueBILL_NO.GetColumnValue("AMOUNT")
        Else
            TbxBILL_AMT.EditValue = 0.0
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        '@1 VALIDATE
        If ValidateSave() = False Then Exit Sub
        '@2 SAVE
        SaveData()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        '@1 CONFIRM
        If MsgBox("คุณต้องการยกเลิก เลขที่ใบเสร็จ [" & TbxRCV_NO.Text & "] ใช่หรือไม่ ?", MsgBoxStyle.YesNo, "ยืนยันยกเลิกข้อมูล") <> MsgBoxResult.Yes Then Exit Sub
        '@2 DELETE
        Try
            Me.Cursor = Cursors.WaitCursor
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Cancellation is handled by the CSP36_DELETE procedure with a 200-second timeout. It
            ' receives the loaded header values and amounts, and its @OUT_RESULT text is shown
            ' after success.
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSP36_DELETE]"
            sqlcmd.CommandTimeout = 200
            sqlcmd.Parameters.AddWithValue("@P_RCV_NO", TbxRCV_NO.Text)
            sqlcmd.Parameters.AddWithValue("@P_RCV_DATE", DateFunction.ThDate2DBDate(TbxRCV_DATE.Text))
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", LueBRANCH_CODE.EditValue)
            sqlcmd.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            sqlcmd.Parameters.AddWithValue("@P_RCV_AMT", TbxRCV_AMT.EditValue)
            sqlcmd.Parameters.AddWithValue("@P_ADJUST_AMT", TbxADJUST_AMT.EditValue)
            sqlcmd.Parameters.AddWithValue("@P_BILL_NO", LueBILL_NO.EditValue)
            sqlcmd.Parameters.AddWithValue("@P_BILL_AMT", TbxBILL_AMT.EditValue)
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            sqlcmd.Parameters.Add("@OUT_RESULT", SqlDbType.VarChar, 256)
            sqlcmd.Parameters("@OUT_RESULT").Direction = ParameterDirection.Output
            sqlcmd.ExecuteNonQuery()

            Me.Cursor = Cursors.Default
            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")
            MsgBox(sqlcmd.Parameters("@OUT_RESULT").Value)
            '@2 CLEAR SCREEN 
            ClearControl()
            TbxRCV_NO.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Resets the form for a new entry and puts focus back on the number box; leaving that box
        ' then triggers the load.
        ClearControl()
        TbxRCV_NO.Text = ""
        TbxRCV_NO.Focus()
    End Sub

#End Region

End Class
