' Loads one CS_INVOICE row by invoice number into the form's editors, lets the user change it, and
' writes every editable column back with a single UPDATE. When the form loads, the customer lookup
' is filled from customers with no cancel mark, and the editors are cleared. Leaving the
' invoice-number box, or its KeyChange event, clears the editors again and reloads them when a
' number is present. Save is enabled only after a row is found, so saving follows a successful
' read. All database work uses the one shared connection field, which each method opens and closes
' itself.
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid

Public Class PFP010
    ''' <summary>
    ''' Shared by every query on the form. LoadData and BtnSave_Click open it and close it in
    ''' Finally, so it must be closed between calls, because opening an already open connection
    ''' throws.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
 
    Private Sub InitControl()
        Me.TbxINV_NO.InitControl(sqlconn, "INV_NO", "CS_INVOICE")

        Try
            ' A data adapter opens and closes a closed connection by itself, so Fill needs no
            ' explicit Open.
            Dim sqlDe As New SqlDataAdapter
            sqlDe.SelectCommand = sqlconn.CreateCommand
            ' Only customers with no cancel mark are listed, so an invoice whose stored customer
            ' is cancelled finds no match in the lookup.
            sqlDe.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME " & _
                                            "FROM CS_CUSTOMER " & _
                                            "WHERE CANCEL_FLAG IS NULL " & _
                                            "ORDER BY CUST_CODE"
            Dim tblcust As New DataTable
            sqlDe.Fill(tblcust)
            Me.LueCUST_CODE.Properties.DataSource = tblcust
            Me.LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            ' The code is both the display value and the stored value. The name is shown
            ' separately by LueCUST_CODE_EditValueChanged, which reads the CUST_NAME column of the
            ' selected row.
            Me.LueCUST_CODE.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            ' On failure the lookup stays empty, but the form still opens.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Resets every editor except the invoice-number box and disables Save until LoadData finds a
    ''' row. Clearing the customer lookup also fires its EditValueChanged handler, which blanks the
    ''' name as well.
    ''' </summary>
    Private Sub ClearControl()
        Me.ChkCONSIGN_FLAG.Checked = False
        Me.ChkSERVICE_FLAG.Checked = False
        Me.TbxINV_DATE.Text = ""
        Me.LueCUST_CODE.EditValue = Nothing
        Me.TbxINV_TYPE.Text = ""
        Me.TbxCONTRACT_NO.Text = ""
        Me.TbxORDER_NO.Text = ""
        Me.TbxCREDIT.Text = ""
        Me.TbxDUE_DATE.Text = ""
        Me.RdoDO_TYPE.EditValue = Nothing
        Me.TbxCUST_NAME.Text = ""
        Me.TbxADDRESS1.Text = ""
        Me.TbxADDRESS2.Text = ""
        Me.TbxSALEMAN.Text = ""
        Me.RdoPRC_TYPE.EditValue = Nothing
        Me.TbxDO_AMT.Text = ""
        Me.TbxINV_AMT.Text = ""
        Me.TbxINV_YEAR.Text = ""
        Me.TbxINV_MONTH.Text = ""
        Me.TbxBOI.Text = ""
        Me.TbxVENDOR_CODE.Text = ""
        Me.TbxT_QTY.Text = ""
        Me.TbxM_CODE.Text = ""
        Me.TbxT_WT.Text = ""
        Me.TbxVAT.Text = ""
        Me.ChkCANCEL_FLAG.Checked = False
        Me.TbxUserID.Text = ""
        Me.TbxUpdateTime.Text = ""
        Me.BtnSave.Enabled = False
    End Sub

    Private Sub LoadData()
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            ' Dates come back as text in SQL Server style 103 (dd/mm/yyyy). BtnSave passes them
            ' back through ThDate2DBDate, so the read format and that conversion must stay in
            ' step.
            sqlComm.CommandText = _
                " SELECT INV_NO, CONSIGN_FLAG, SERVICE_FLAG, convert(varchar(10),inv_date,103) inv_date, CUST_CODE,  " & _
                " 	INV_TYPE, CONTRACT_NO, ORDER_NO, CREDIT, convert(varchar(10),due_date,103) due_date, " & _
                " 	DO_TYPE, CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, SALEMAN, PRC_TYPE,  " & _
                " 	DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, BOI, VENDOR_CODE, T_QTY, M_CODE, T_WT, VAT, CANCEL_FLAG, USER_ID, UPDATE_DATE " & _
                " FROM CS_INVOICE " & _
                " WHERE INV_NO = @INV_NO "
            ' Trimmed the same way as the emptiness check in the Leave and KeyChange handlers.
            sqlComm.Parameters.AddWithValue("@INV_NO", Me.TbxINV_NO.Text.Trim)
            Dim sqlDr As SqlDataReader = sqlComm.ExecuteReader
            If sqlDr.Read Then
                ' A flag counts as set only when the column holds "*". NULL or any other value
                ' reads as cleared, and BtnSave writes NULL for cleared.
                Me.ChkCONSIGN_FLAG.Checked = IIf(sqlDr.Item("CONSIGN_FLAG").ToString = "*", True, False)
                Me.ChkSERVICE_FLAG.Checked = IIf(sqlDr.Item("SERVICE_FLAG").ToString = "*", True, False)
                Me.TbxINV_DATE.Text = sqlDr.Item("INV_DATE").ToString
                Me.TbxINV_TYPE.Text = sqlDr.Item("INV_TYPE").ToString
                Me.TbxCONTRACT_NO.Text = sqlDr.Item("CONTRACT_NO").ToString
                Me.TbxORDER_NO.Text = sqlDr.Item("ORDER_NO").ToString
                Me.TbxCREDIT.Text = sqlDr.Item("CREDIT").ToString
                Me.TbxDUE_DATE.Text = sqlDr.Item("DUE_DATE").ToString
                Me.RdoDO_TYPE.EditValue = sqlDr.Item("DO_TYPE").ToString
                ' Setting the code fires EditValueChanged, which fills the name from the lookup,
                ' or blanks it when the code is not among the listed customers. The next
                ' assignment then overwrites it with the name stored on the invoice, so the stored
                ' name is what shows.
                Me.LueCUST_CODE.EditValue = sqlDr.Item("CUST_CODE")
                Me.TbxCUST_NAME.Text = sqlDr.Item("CUST_NAME").ToString
                Me.TbxADDRESS1.Text = sqlDr.Item("ADDRESS1").ToString
                Me.TbxADDRESS2.Text = sqlDr.Item("ADDRESS2").ToString
                Me.TbxSALEMAN.Text = sqlDr.Item("SALEMAN").ToString
                ' Assigned as the raw column value, unlike DO_TYPE, which goes through ToString,
                ' so a NULL here gives the radio group DBNull.
                Me.RdoPRC_TYPE.EditValue = sqlDr.Item("PRC_TYPE")
                Me.TbxDO_AMT.Text = sqlDr.Item("DO_AMT").ToString
                Me.TbxINV_AMT.Text = sqlDr.Item("INV_AMT").ToString
                Me.TbxINV_YEAR.Text = sqlDr.Item("INV_YEAR").ToString
                Me.TbxINV_MONTH.Text = sqlDr.Item("INV_MONTH").ToString
                Me.TbxBOI.Text = sqlDr.Item("BOI").ToString
                Me.TbxVENDOR_CODE.Text = sqlDr.Item("VENDOR_CODE").ToString
                Me.TbxT_QTY.Text = sqlDr.Item("T_QTY").ToString
                Me.TbxM_CODE.Text = sqlDr.Item("M_CODE").ToString
                Me.TbxT_WT.Text = sqlDr.Item("T_WT").ToString
                Me.TbxVAT.Text = sqlDr.Item("VAT").ToString
                Me.ChkCANCEL_FLAG.Checked = IIf(sqlDr.Item("CANCEL_FLAG").ToString = "*", True, False)
                Me.TbxUserID.Text = sqlDr.Item("USER_ID").ToString
                Me.TbxUpdateTime.Text = sqlDr.Item("UPDATE_DATE").ToString
                ' The only place Save becomes available.
                Me.BtnSave.Enabled = True
            Else
                ' Shows a not-found message. The editors stay cleared and Save stays disabled, as
                ' ClearControl left them.
                MsgBox("ไม่พบหมายเลข  Invoice No. นี้")
                Me.TbxINV_NO.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success, on not-found and on error, so the next Open finds the connection
            ' closed.
            sqlconn.Close()
        End Try

    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is off in the designer and on at run time.
        If Me.DesignMode Then Return False
        Return True
    End Function
    Private Sub PFP010_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's main-menu entry when the form closes.
        MainMenu.mnuPFP010.Enabled = True
    End Sub
    Private Sub PFP010_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        InitControl()
        ClearControl()
    End Sub

    ''' <summary>
    ''' Leaving the box throws away any edits on the form, because the editors are cleared and
    ''' reloaded from the database.
    ''' </summary>
    Private Sub TbxINV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ClearControl()
        If Me.TbxINV_NO.Text.Trim <> "" Then
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' The same clear-then-reload as on Leave. The key argument is ignored and the box text is read
    ''' instead.
    ''' </summary>
    Private Sub TbxINV_NO_KeyChange(ByVal key As String) Handles TbxINV_NO.KeyChange
        ClearControl()
        If Me.TbxINV_NO.Text.Trim <> "" Then
            LoadData()
        End If
    End Sub

    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        ' GetColumnValue reads from the lookup row that matches the current value. It returns
        ' Nothing when the code is not in the list, and then the name is blanked.
        If Me.LueCUST_CODE.EditValue IsNot Nothing AndAlso Me.LueCUST_CODE.GetColumnValue("CUST_NAME") IsNot Nothing Then
            Me.TbxCUST_NAME.Text = Me.LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
        Else
            Me.TbxCUST_NAME.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Setting the box text here does not trigger a reload. Focus returns the user to the number
    ''' box.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        Me.TbxINV_NO.Text = ""
        Me.TbxINV_NO.Focus()
    End Sub

    ''' <summary>
    ''' Overwrites every editable column from the editors. UPDATE_DATE comes from the server clock
    ''' and USER_ID from LoginUser, so the values shown in TbxUserID and TbxUpdateTime are not sent.
    ''' The form is not reloaded afterwards, so those two boxes keep their old values until the
    ''' number is loaded again.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = _
            " UPDATE CS_INVOICE  " & _
            " SET CONSIGN_FLAG = @CONSIGN_FLAG " & _
            " , SERVICE_FLAG = @SERVICE_FLAG " & _
            " , INV_DATE = @INV_DATE " & _
            " , INV_TYPE = @INV_TYPE " & _
            " , DO_TYPE = @DO_TYPE " & _
            " , PRC_TYPE = @PRC_TYPE " & _
            " , CUST_CODE = @CUST_CODE " & _
            " , CONTRACT_NO = @CONTRACT_NO " & _
            " , ORDER_NO = @ORDER_NO " & _
            " , CREDIT = @CREDIT " & _
            " , DUE_DATE = @DUE_DATE " & _
            " , CUST_NAME = @CUST_NAME " & _
            " , ADDRESS1 = @ADDRESS1 " & _
            " , ADDRESS2 = @ADDRESS2 " & _
            " , SALEMAN = @SALEMAN " & _
            " , DO_AMT = @DO_AMT " & _
            " , INV_AMT = @INV_AMT " & _
            " , INV_YEAR = @INV_YEAR " & _
            " , INV_MONTH = @INV_MONTH " & _
            " , CANCEL_FLAG = @CANCEL_FLAG " & _
            " , BOI = @BOI " & _
            " , VENDOR_CODE = @VENDOR_CODE " & _
            " , T_QTY = @T_QTY " & _
            " , M_CODE = @M_CODE " & _
            " , T_WT = @T_WT " & _
            " , VAT = @VAT  " & _
            " , USER_ID = @USER_ID " & _
            " , UPDATE_DATE = GETDATE() " & _
            " WHERE (INV_NO = @INV_NO) "
            sqlComm.Parameters.AddWithValue("@INV_NO", Me.TbxINV_NO.Text.Trim)
            ' IIf returns Object, so AddWithValue infers the parameter type from whichever value
            ' is chosen: a one-character string or DBNull.
            sqlComm.Parameters.AddWithValue("@CONSIGN_FLAG", IIf(Me.ChkCONSIGN_FLAG.Checked = True, "*", DBNull.Value))
            sqlComm.Parameters.AddWithValue("@SERVICE_FLAG", IIf(Me.ChkSERVICE_FLAG.Checked = True, "*", DBNull.Value))
            sqlComm.Parameters.AddWithValue("@INV_DATE", ParamText(ThDate2DBDate(Me.TbxINV_DATE.Text.Trim)))
            sqlComm.Parameters.AddWithValue("@INV_TYPE", ParamText(Me.TbxINV_TYPE.Text.Trim))
            ' An empty radio group sends DBNull instead of Nothing, because AddWithValue with
            ' Nothing would leave the parameter without a value.
            sqlComm.Parameters.AddWithValue("@DO_TYPE", IIf(Me.RdoDO_TYPE.EditValue Is Nothing, DBNull.Value, Me.RdoDO_TYPE.EditValue))
            sqlComm.Parameters.AddWithValue("@PRC_TYPE", IIf(Me.RdoPRC_TYPE.EditValue Is Nothing, DBNull.Value, Me.RdoPRC_TYPE.EditValue))
            sqlComm.Parameters.AddWithValue("@CUST_CODE", IIf(Me.LueCUST_CODE.EditValue Is Nothing, DBNull.Value, Me.LueCUST_CODE.EditValue))
            sqlComm.Parameters.AddWithValue("@CONTRACT_NO", ParamText(Me.TbxCONTRACT_NO.Text.Trim))
            sqlComm.Parameters.AddWithValue("@ORDER_NO", ParamText(Me.TbxORDER_NO.Text.Trim))
            ' Numeric boxes pass EditValue directly, so the inferred parameter type follows
            ' whatever the editor currently holds.
            sqlComm.Parameters.AddWithValue("@CREDIT", Me.TbxCREDIT.EditValue)
            sqlComm.Parameters.AddWithValue("@DUE_DATE", ParamText(ThDate2DBDate(Me.TbxDUE_DATE.Text.Trim)))
            sqlComm.Parameters.AddWithValue("@CUST_NAME", ParamText(Me.TbxCUST_NAME.Text.Trim))
            sqlComm.Parameters.AddWithValue("@ADDRESS1", ParamText(Me.TbxADDRESS1.Text.Trim))
            sqlComm.Parameters.AddWithValue("@ADDRESS2", ParamText(Me.TbxADDRESS2.Text.Trim))
            sqlComm.Parameters.AddWithValue("@SALEMAN", ParamText(Me.TbxSALEMAN.Text.Trim))
            sqlComm.Parameters.AddWithValue("@DO_AMT", Me.TbxDO_AMT.EditValue)
            sqlComm.Parameters.AddWithValue("@INV_AMT", Me.TbxINV_AMT.EditValue)
            sqlComm.Parameters.AddWithValue("@INV_YEAR", Me.TbxINV_YEAR.EditValue)
            sqlComm.Parameters.AddWithValue("@INV_MONTH", Me.TbxINV_MONTH.EditValue)
            sqlComm.Parameters.AddWithValue("@CANCEL_FLAG", IIf(Me.ChkCANCEL_FLAG.Checked = True, "*", DBNull.Value))
            sqlComm.Parameters.AddWithValue("@BOI", ParamText(Me.TbxBOI.Text.Trim))
            sqlComm.Parameters.AddWithValue("@VENDOR_CODE", ParamText(Me.TbxVENDOR_CODE.Text.Trim))
            sqlComm.Parameters.AddWithValue("@T_QTY", Me.TbxT_QTY.EditValue)
            sqlComm.Parameters.AddWithValue("@M_CODE", ParamText(Me.TbxM_CODE.Text.Trim))
            sqlComm.Parameters.AddWithValue("@T_WT", Me.TbxT_WT.EditValue)
            sqlComm.Parameters.AddWithValue("@VAT", Me.TbxVAT.EditValue)
            sqlComm.Parameters.AddWithValue("@USER_ID", LoginUser)
            ' The confirmation appears whenever the update runs without an exception, whatever the
            ' affected-row count.
            sqlComm.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            ' On a failed update the error text is shown, and the editors keep what the user
            ' typed.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


End Class
