' Lets a user look up one customer in CS_CUSTOMER, view its credit and payment terms, edit them
' and save them back. Loading the form fills the customer lookup and the Branch Of list, then
' blanks the detail fields. Choosing a customer clears the form, shows the name from the lookup
' row and reads that customer's row into the controls. Save checks four required fields and then
' sends every field to the RF016_SAVE stored procedure. All database work shares one connection
' field that each method opens and closes itself, so these methods must not run overlapping each
' other.
Imports System.Data.SqlClient

Public Class RF016

    ''' <summary>
    ''' Shared by InitControl, LoadData and SaveData. Each one closes it in Finally, so it is closed
    ''' again between calls.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)

    ''' <summary>
    ''' The two lists load in separate Try blocks, so if the lookup query fails, the branch list
    ''' still loads.
    ''' </summary>
    Private Sub InitControl()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand()
            ' Cancelled customers (CANCEL_FLAG not null) are left out of the lookup. CUST_NAME is
            ' still fetched so that EditValueChanged can read it with GetColumnValue.
            da.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim dt As New DataTable
            ' Fill opens the closed connection itself and closes it again, which is why there is
            ' no Open call before it.
            da.Fill(dt)
            Me.LueCUST_CODE.Properties.DataSource = dt
            Me.LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            Me.LueCUST_CODE.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            sqlconn.Open()

            Dim sqlcomm7 As SqlCommand = sqlconn.CreateCommand()
            ' This query has no CANCEL_FLAG filter, so cancelled customer codes can still be
            ' chosen as Branch Of.
            sqlcomm7.CommandText = "SELECT CUST_CODE from CS_CUSTOMER ORDER BY CUST_CODE "
            Dim dr As SqlDataReader = sqlcomm7.ExecuteReader()

            ' Clearing the items first keeps a repeated call from adding duplicate entries.
            Me.CboBRANCH_OF.Properties.Items.Clear()
            While dr.Read = True
                Me.CboBRANCH_OF.Properties.Items.Add(dr("CUST_CODE").ToString())
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Blanks every detail field but leaves the customer lookup and BtnSave alone.
    ''' </summary>
    Private Sub ClearControl()
        Me.TbxCUST_NAME.Text = ""
        Me.TbxCREDIT_TERM.Text = ""
        Me.TbxCREDIT_LINE.Text = ""
        Me.TbxBILL_DAY.Text = ""
        Me.TbxREMARK_ACC.Text = ""
        Me.TbxBANK_NAME.Text = ""
        Me.TbxSALE_MANAGER.Text = ""
        Me.ChkINV_AFTER_25.Checked = False
        Me.CboCONTI_SPOT.Text = ""
        Me.TbxAPPLIED_DATE.Text = ""
        Me.TbxAPPROVE_DATE.Text = ""
        Me.TbxVALIDITY_DATE.Text = ""
        Me.TbxAPPROVE_NAME.Text = ""
        Me.CboBRANCH_OF.Text = ""
        Me.RdoPAY_TYPE.EditValue = Nothing
        Me.TbxPAY_DAY.Text = ""
        Me.TbxBANK_CODE.Text = ""
        Me.TbxUserID.Text = ""
        Me.TbxUpdateTime.Text = ""
        Me.TbxUserIDFAC.Text = ""
        Me.TbxUpdateTimeFAC.Text = ""
    End Sub

    Private Sub LoadData()
        Try
            sqlconn.Open()
            Dim selectcomm As SqlCommand = sqlconn.CreateCommand()
            ' Dates are formatted on the server. Style 103 gives dd/mm/yyyy. Style 13 gives "dd
            ' mon yyyy hh:mi:ss:mmm", which is 24 characters, so VARCHAR(20) drops the ":mmm"
            ' milliseconds.
            selectcomm.CommandText = _
            " SELECT A.CUST_CODE, A.CUST_NAME, A.CREDIT, A.CREDIT_LINE, A.BILL_DAY, A.REMARK_ACC, A.BANK_NAME, " & _
            "A.SALE_MANAGER, A.INV_AFTER_25, A.USER_ID2, CONVERT(VARCHAR(20),A.UPDATE_TIME2,13) UPDATE_DATE ," & _
            " A.USER_ID USER_ID_FAC, CONVERT(VARCHAR(20),A.UPDATE_TIME,13) UPDATE_DATE_FAC, " & _
            " A.CONTI_SPOT, CONVERT(VARCHAR(10),A.APPLIED_DATE,103) APPLIED_DATE," & _
            " CONVERT(VARCHAR(10),A.APPROVE_DATE,103) APPROVE_DATE, CONVERT(VARCHAR(10),A.VALIDITY_DATE,103) VALIDITY_DATE," & _
            " A.APPROVE_NAME,  A.BRANCH_OF, A.PAY_TYPE, A.PAY_DAY, A.BANK_CODE " & _
            " FROM CS_CUSTOMER A " & _
            " WHERE A.CUST_CODE = @CUST_CODE "

            selectcomm.Parameters.AddWithValue("@CUST_CODE", LueCUST_CODE.EditValue)
            Dim dr As SqlDataReader = selectcomm.ExecuteReader()
            ' If no row matches, the fields keep the blank values from ClearControl and BtnSave is
            ' not enabled here.
            If dr.Read Then
                ' These two get the raw field value through EditValue, so a database null reaches
                ' the editor as DBNull rather than as text.
                Me.TbxCREDIT_TERM.EditValue = dr("CREDIT")
                Me.TbxCREDIT_LINE.EditValue = dr("CREDIT_LINE")
                Me.TbxBILL_DAY.Text = dr("BILL_DAY").ToString()
                Me.TbxREMARK_ACC.Text = dr("REMARK_ACC").ToString()
                Me.TbxBANK_NAME.Text = dr("BANK_NAME").ToString()
                Me.TbxSALE_MANAGER.Text = dr("SALE_MANAGER").ToString()
                ' Only a stored "*" counts as checked; null or any other value leaves the box
                ' unchecked. SaveData writes the reverse mapping.
                Me.ChkINV_AFTER_25.Checked = IIf(dr("INV_AFTER_25").ToString() = "*", True, False)
                Me.CboCONTI_SPOT.Text = dr("CONTI_SPOT").ToString()
                Me.TbxAPPLIED_DATE.Text = dr("APPLIED_DATE").ToString()
                Me.TbxAPPROVE_DATE.Text = dr("APPROVE_DATE").ToString()
                Me.TbxVALIDITY_DATE.Text = dr("VALIDITY_DATE").ToString()
                Me.TbxAPPROVE_NAME.Text = dr("APPROVE_NAME").ToString()
                Me.CboBRANCH_OF.Text = dr("BRANCH_OF").ToString()
                ' The radio group shows a selection only if one of its item values equals the
                ' stored PAY_TYPE.
                RdoPAY_TYPE.EditValue = dr("PAY_TYPE")
                Me.TbxPAY_DAY.Text = dr("PAY_DAY").ToString()
                Me.TbxBANK_CODE.Text = dr("BANK_CODE").ToString()
                ' USER_ID2 and UPDATE_TIME2 go to the plain boxes, while USER_ID and UPDATE_TIME
                ' go to the FAC boxes.
                Me.TbxUserID.Text = dr("USER_ID2").ToString()
                Me.TbxUpdateTime.Text = dr("UPDATE_DATE").ToString()
                Me.TbxUserIDFAC.Text = dr("USER_ID_FAC").ToString()
                Me.TbxUpdateTimeFAC.Text = dr("UPDATE_DATE_FAC").ToString()
                Me.BtnSave.Enabled = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Checks run in order and stop at the first empty field, which gets a message and the focus.
    ''' Only these four fields are required.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        ' EditValue is Nothing after BtnClear, or before any customer has been picked.
        If LueCUST_CODE.EditValue Is Nothing Then
            MsgBox("กรุณากรอก Cust Code ก่อนสั่งบันทึก")
            LueCUST_CODE.Focus()
            Return False
        End If

        'Credit Term
        If TbxCREDIT_TERM.Text = "" Then
            MsgBox("กรุณากรอก Credit Term ก่อนสั่งบันทึก")
            TbxCREDIT_TERM.Focus()
            Return False
        End If

        'Credit Line
        If TbxCREDIT_LINE.Text = "" Then
            MsgBox("กรุณากรอก Credit Line ก่อนสั่งบันทึก")
            TbxCREDIT_LINE.Focus()
            Return False
        End If

        'BRANCH_OF
        If CboBRANCH_OF.Text = "" Then
            MsgBox("กรุณากรอก Branch Of ก่อนสั่งบันทึก")
            CboBRANCH_OF.Focus()
            Return False

        End If
        Return True
    End Function

    Private Sub SaveData()
        Try
            sqlconn.Open()
            Dim comm As SqlCommand = sqlconn.CreateCommand()
            comm.CommandType = CommandType.StoredProcedure
            ' Parameter names must match those declared by RF016_SAVE.
            comm.CommandText = "[RF016_SAVE]"

            comm.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            ' Credit term, credit line and bill day are passed as the editors' raw values. Most
            ' text fields go through ParamText instead.
            comm.Parameters.AddWithValue("@P_CREDIT_TERM", TbxCREDIT_TERM.EditValue)
            comm.Parameters.AddWithValue("@P_CREDIT_LINE", TbxCREDIT_LINE.EditValue)
            comm.Parameters.AddWithValue("@P_BILL_DAY", TbxBILL_DAY.EditValue)
            comm.Parameters.AddWithValue("@P_REMARK_ACC", ParamText(TbxREMARK_ACC.Text))
            comm.Parameters.AddWithValue("@P_BANK_NAME", ParamText(TbxBANK_NAME.Text))
            comm.Parameters.AddWithValue("@P_SALE_MANAGER", ParamText(TbxSALE_MANAGER.Text))
            ' Writes "*" when checked and a database null otherwise, matching how LoadData reads
            ' the flag.
            comm.Parameters.AddWithValue("@P_INV_AFTER_25", IIf(ChkINV_AFTER_25.Checked, "*", DBNull.Value))
            comm.Parameters.AddWithValue("@P_CONTI_SPOT", ParamText(CboCONTI_SPOT.Text))
            ' The date boxes hold the dd/mm/yyyy text that LoadData produced. That text is
            ' converted with ThDate2DBDate before it reaches the procedure.
            comm.Parameters.AddWithValue("@P_APPLIED_DATE", ParamText(ThDate2DBDate(Me.TbxAPPLIED_DATE.Text)))
            comm.Parameters.AddWithValue("@P_APPROVE_DATE", ParamText(ThDate2DBDate(Me.TbxAPPROVE_DATE.Text)))
            comm.Parameters.AddWithValue("@P_VALIDITY_DATE", ParamText(ThDate2DBDate(Me.TbxVALIDITY_DATE.Text)))
            comm.Parameters.AddWithValue("@P_APPROVE_NAME", ParamText(TbxAPPROVE_NAME.Text))
            ' Passed without ParamText, since ValidateSave has already rejected an empty value.
            comm.Parameters.AddWithValue("@P_BRANCH_OF", CboBRANCH_OF.Text)
            comm.Parameters.AddWithValue("@P_PAY_TYPE", RdoPAY_TYPE.EditValue)
            comm.Parameters.AddWithValue("@P_PAY_DAY", ParamText(TbxPAY_DAY.Text))
            comm.Parameters.AddWithValue("@P_BANK_CODE", ParamText(TbxBANK_CODE.Text))
            comm.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            comm.ExecuteNonQuery()
            ' Shown only if the procedure ran without throwing; any error is reported by the Catch
            ' below instead.
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off in the designer and on at run time.
        If Me.DesignMode Then Return False Else Return True
    End Function

    Private Sub RF016_FormClosed(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Makes the menu entry for this form usable again once the form is closed.
        MainMenu.mnuRF016.Enabled = True
    End Sub

    Private Sub RF016_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lists are filled before the fields are blanked, so the form opens with data
        ' available but nothing shown.
        InitControl()
        ClearControl()

    End Sub

    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        ' Clearing first means a failed load, or a customer with no row, never leaves the previous
        ' customer's values on screen.
        ClearControl()
        If Not LueCUST_CODE.EditValue Is Nothing Then
            Me.TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString()
            LoadData()
        Else
            Me.TbxCUST_NAME.Text = ""
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Call ClearControl()
        ' When a customer was selected, this change fires EditValueChanged, which clears the form
        ' again and blanks the name.
        LueCUST_CODE.EditValue = Nothing
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Nothing is sent to the database unless all required fields pass.
        If ValidateSave() Then
            SaveData()
        End If
    End Sub


End Class
