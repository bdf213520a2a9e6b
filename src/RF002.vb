Imports System.Data.SqlClient

''' <summary>
''' Customer maintenance form over the CS_CUSTOMER table. Typing or leaving the customer code loads
''' the matching row; the buttons then add, update, delete or re-use it through stored procedures.
''' </summary>
Public Class RF002
    ''' <summary>
    ''' A single connection is shared by every data method. Each method opens it and closes it
    ''' again, so these calls must run one after another: opening it while it is already open would
    ''' throw.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)

    ''' <summary>
    ''' Puts the form back into its blank "Add" state. TbxCUST_CODE, TbxUserID and TbxUpdateTime are
    ''' left as they are, so callers that need an empty code clear it themselves, as BtnClear_Click
    ''' does.
    ''' </summary>
    Private Sub ClearControl()
        TbxCUST_ABV.Text = ""
        TbxCUST_NAME.Text = ""
        TbxOFFICE.Text = ""
        TbxOFFICE_ZIP.Text = ""
        TbxOFFICE_TEL.Text = ""
        TbxFACTORY.Text = ""
        TbxFACTORY_ZIP.Text = ""
        TbxFACTORY_TEL.Text = ""
        TbxBOI.Text = ""
        TbxPRODUCT.Text = ""
        TbxCREDIT.Text = ""
        TbxCONTACT.Text = ""
        TbxPOSITION.Text = ""
        TbxSALEMAN.Text = ""
        TbxADDRESS1.Text = ""
        TbxADDRESS2.Text = ""
        RdoPAY_TYPE.EditValue = Nothing
        TbxPAY_DAY.Text = ""
        TbxBANK_CODE.Text = ""
        ChkSTICKER_FLAG.Checked = False
        ChkSPC_TWOLINE.Checked = False
        ChkSPC_TWOLINE2.Checked = False
        ChkCPO_FLAG.Checked = False
        ChkCANCEL.Checked = False
        BtnCancel.Visible = False
        BtnCancel.Text = "Cancel"
        BtnSave.Text = "Add"
    End Sub

    ''' <summary>
    ''' Looks up the row whose code matches the trimmed code box and fills the controls from it. The
    ''' button captions it sets decide what BtnSave and BtnCancel will do next.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand

            sqlComm.CommandText = " SELECT CUST_CODE, CUST_ABV, CUST_NAME, OFFICE, OFFICE_ZIP, OFFICE_TEL, FACTORY, FACTORY_ZIP, FACTORY_TEL " & _
            " 	, BOI, PRODUCT, CREDIT, CONTACT, POSITION, SALEMAN, ADDRESS1, ADDRESS2 " & _
            " 	, STICKER_FLAG, SPC_TWOLINE, SPC_TWOLINE2, CPO_FLAG " & _
            " 	, PAY_TYPE, PAY_DAY, BANK_CODE " & _
            " 	, CANCEL_FLAG, [USER_ID], UPDATE_TIME " & _
            " FROM CS_CUSTOMER " & _
            " WHERE CUST_CODE = @CUST_CODE "


            sqlComm.Parameters.AddWithValue("@CUST_CODE", TbxCUST_CODE.Text.Trim)

            Dim drcus As SqlDataReader = sqlComm.ExecuteReader()
            ' At most one row is read. If no row matches, the form stays in Add mode with the
            ' cancel button hidden.
            If drcus.Read() Then
                TbxCUST_CODE.Text = drcus("CUST_CODE").ToString
                TbxCUST_ABV.Text = drcus("CUST_ABV").ToString
                TbxCUST_NAME.Text = drcus("CUST_NAME").ToString
                TbxOFFICE.Text = drcus("OFFICE").ToString
                TbxOFFICE_ZIP.Text = drcus("OFFICE_ZIP").ToString
                TbxOFFICE_TEL.Text = drcus("OFFICE_TEL").ToString
                TbxFACTORY.Text = drcus("FACTORY").ToString
                TbxFACTORY_ZIP.Text = drcus("FACTORY_ZIP").ToString
                TbxFACTORY_TEL.Text = drcus("FACTORY_TEL").ToString
                TbxBOI.Text = drcus("BOI").ToString
                TbxPRODUCT.Text = drcus("PRODUCT").ToString
                TbxCREDIT.Text = drcus("CREDIT").ToString
                TbxCONTACT.Text = drcus("CONTACT").ToString
                TbxPOSITION.Text = drcus("POSITION").ToString
                TbxSALEMAN.Text = drcus("SALEMAN").ToString
                TbxADDRESS1.Text = drcus("ADDRESS1").ToString
                TbxADDRESS2.Text = drcus("ADDRESS2").ToString

                ' EditValue takes the raw column value, so a DBNull in PAY_TYPE goes straight to
                ' the radio group rather than through ToString.
                RdoPAY_TYPE.EditValue = drcus("PAY_TYPE")
                TbxPAY_DAY.Text = drcus("PAY_DAY").ToString
                TbxBANK_CODE.Text = drcus("BANK_CODE").ToString
                ' The flags are read by marker: STICKER_FLAG and CANCEL_FLAG count as set when
                ' they hold "*", and the two SPC_TWOLINE flags and CPO_FLAG when they hold "Y".
                ' Any other value, including NULL, leaves the box unchecked.
                ChkSTICKER_FLAG.Checked = IIf(drcus("STICKER_FLAG").ToString = "*", True, False)
                ChkSPC_TWOLINE.Checked = IIf(drcus("SPC_TWOLINE").ToString = "Y", True, False)
                ChkSPC_TWOLINE2.Checked = IIf(drcus("SPC_TWOLINE2").ToString = "Y", True, False)
                ChkCPO_FLAG.Checked = IIf(drcus("CPO_FLAG").ToString = "Y", True, False)
                ChkCANCEL.Checked = IIf(drcus("CANCEL_FLAG").ToString = "*", True, False)
                TbxUserID.Text = drcus("USER_ID").ToString
                TbxUpdateTime.Text = drcus("UPDATE_TIME").ToString

                BtnSave.Text = "Update"
                BtnCancel.Visible = True
                ' A row already flagged as cancelled gets the "RE-USE" caption, which sends
                ' BtnCancel_Click to ReuseData. An active row gets "Delete", which sends it to
                ' DeleteData.
                If ChkCANCEL.Checked = True Then
                    BtnCancel.Text = "RE-USE"
                    ChkCANCEL.Checked = True
                Else
                    BtnCancel.Text = "Delete"
                    ChkCANCEL.Checked = False
                End If

            Else
                BtnSave.Text = "Add"
                BtnCancel.Visible = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the required fields in a fixed order and stops at the first empty one, putting focus
    ''' there. The test is against an exact empty string, so a field holding only spaces passes.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If TbxCUST_CODE.Text = "" Then
            MsgBox("Please Fill [Customer Code] Before Save.")
            TbxCUST_CODE.Focus()
            Return False
        End If
        If TbxCUST_ABV.Text = "" Then
            MsgBox("Please Fill [Abbr Name] Before Save.")
            TbxCUST_ABV.Focus()
            Return False
        End If
        If TbxCUST_NAME.Text = "" Then
            MsgBox("Please Fill [Customer Name] Before Save.")
            TbxCUST_NAME.Focus()
            Return False
        End If
        If TbxOFFICE.Text = "" Then
            MsgBox("Please Fill [Office Address] Before Save.")
            TbxOFFICE.Focus()
            Return False
        End If
        If TbxFACTORY.Text = "" Then
            MsgBox("Please Fill [Factory Address] Before Save.")
            TbxFACTORY.Focus()
            Return False
        End If
        If TbxCREDIT.Text = "" Then
            MsgBox("Please Fill [Credit] Before Save.")
            TbxCREDIT.Focus()
            Return False
        End If
        If TbxADDRESS1.Text = "" Then
            MsgBox("Please Fill [Delivery Place] Before Save.")
            TbxADDRESS1.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Sends the whole form to RF002_PROC001 in one transaction. The action letter is "U" when
    ''' TbxCUST_CODE.IsDataExist() returns true and "A" otherwise.
    ''' </summary>
    Private Sub SaveData()
        Dim ACTION As String = IIf(TbxCUST_CODE.IsDataExist(), "U", "A")

        Dim bComplete As Boolean = False
        ' The connection is opened and the transaction started before the Try. A failure at this
        ' point is not rolled back or shown here; it goes to the caller.
        sqlconn.Open()
        Dim sqlTran As SqlTransaction
        sqlTran = sqlconn.BeginTransaction

        Try
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.Transaction = sqlTran

            sqlComm.CommandText = "[RF002_PROC001]"
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.Parameters.AddWithValue("@P_ACTION", ACTION)
            sqlComm.Parameters.AddWithValue("@p_cust_code", TbxCUST_CODE.Text.Trim)
            sqlComm.Parameters.AddWithValue("@p_cust_abv", TbxCUST_ABV.Text)
            sqlComm.Parameters.AddWithValue("@p_cust_name", TbxCUST_NAME.Text)
            sqlComm.Parameters.AddWithValue("@p_office", GlobalFunction.ParamText(TbxOFFICE.Text))
            sqlComm.Parameters.AddWithValue("@p_office_zip", GlobalFunction.ParamText(TbxOFFICE_ZIP.Text))
            sqlComm.Parameters.AddWithValue("@p_office_tel", GlobalFunction.ParamText(TbxOFFICE_TEL.Text))
            sqlComm.Parameters.AddWithValue("@p_factory", GlobalFunction.ParamText(TbxFACTORY.Text))
            sqlComm.Parameters.AddWithValue("@p_factory_zip", GlobalFunction.ParamText(TbxFACTORY_ZIP.Text))
            sqlComm.Parameters.AddWithValue("@p_factory_tel", GlobalFunction.ParamText(TbxFACTORY_TEL.Text))
            sqlComm.Parameters.AddWithValue("@p_boi", GlobalFunction.ParamText(TbxBOI.Text))
            ' The checkboxes are written as "*" when checked and DBNull when not.
            sqlComm.Parameters.AddWithValue("@p_sticker_flag", IIf(ChkSTICKER_FLAG.Checked = True, "*", DBNull.Value))
            sqlComm.Parameters.AddWithValue("@p_spc_twoline", IIf(ChkSPC_TWOLINE.Checked = True, "*", DBNull.Value))
            sqlComm.Parameters.AddWithValue("@p_spc_twoline2", IIf(ChkSPC_TWOLINE2.Checked = True, "*", DBNull.Value))
            sqlComm.Parameters.AddWithValue("@p_cpo_flag", IIf(ChkCPO_FLAG.Checked = True, "*", DBNull.Value))

            sqlComm.Parameters.AddWithValue("@p_product", GlobalFunction.ParamText(TbxPRODUCT.Text))
            sqlComm.Parameters.AddWithValue("@p_credit", GlobalFunction.ParamText(TbxCREDIT.Text))
            sqlComm.Parameters.AddWithValue("@p_contact", GlobalFunction.ParamText(TbxCONTACT.Text))
            sqlComm.Parameters.AddWithValue("@p_position", GlobalFunction.ParamText(TbxPOSITION.Text))
            sqlComm.Parameters.AddWithValue("@p_saleman", GlobalFunction.ParamText(TbxSALEMAN.Text))
            sqlComm.Parameters.AddWithValue("@p_address1", GlobalFunction.ParamText(TbxADDRESS1.Text))
            sqlComm.Parameters.AddWithValue("@p_address2", GlobalFunction.ParamText(TbxADDRESS2.Text))
            ' The payment type goes to the procedure as the raw EditValue, so after ClearControl
            ' it is Nothing unless the user picks a value.
            sqlComm.Parameters.AddWithValue("@p_PAY_TYPE", RdoPAY_TYPE.EditValue)
            sqlComm.Parameters.AddWithValue("@p_PAY_DAY", GlobalFunction.ParamText(TbxPAY_DAY.Text))
            sqlComm.Parameters.AddWithValue("@p_BANK_CODE", GlobalFunction.ParamText(TbxBANK_CODE.Text))
            sqlComm.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            sqlComm.ExecuteNonQuery()
            ' The commit is reached only if the procedure call raised no exception. Any error
            ' rolls back, so no partial save is kept.
            sqlTran.Commit()
            bComplete = True
            MessageBox.Show("Save complete.", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            sqlTran.Rollback()
            bComplete = False
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Calls RF002_PROC002 for the current code inside its own transaction. The success message
    ''' appears only after the commit has succeeded and the connection is closed.
    ''' </summary>
    Private Sub DeleteData()
        Dim bComplete As Boolean = False

        sqlconn.Open()
        Dim sqlTran As SqlTransaction
        sqlTran = sqlconn.BeginTransaction
        Try
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.Transaction = sqlTran

            sqlComm.CommandText = "[RF002_PROC002]"
            sqlComm.CommandType = CommandType.StoredProcedure
            ' Unlike the save and load paths, the code is sent untrimmed here.
            sqlComm.Parameters.AddWithValue("@p_cust_code", TbxCUST_CODE.Text)
            sqlComm.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            sqlComm.ExecuteNonQuery()
            sqlTran.Commit()
            bComplete = True
        Catch ex As Exception
            sqlTran.Rollback()
            bComplete = False
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            sqlconn.Close()
        End Try


        If bComplete Then
            MessageBox.Show("Delete complete.", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    ''' <summary>
    ''' Calls RF002_PROC003 for the current code. On success it clears the controls, and the caller
    ''' then reloads the row.
    ''' </summary>
    Private Sub ReuseData()

        Dim bComplete As Boolean = False
        sqlconn.Open()
        Dim sqlTran As SqlTransaction
        sqlTran = sqlconn.BeginTransaction
        Try
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.Transaction = sqlTran

            sqlComm.CommandText = "[RF002_PROC003]"
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.Parameters.AddWithValue("@p_cust_code", TbxCUST_CODE.Text)
            sqlComm.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            sqlComm.ExecuteNonQuery()
            sqlTran.Commit()
            bComplete = True
        Catch ex As Exception
            sqlTran.Rollback()
            bComplete = False
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The close comes after the Try rather than in a Finally, but the Catch handles every
        ' exception, so this line is still reached when the procedure fails.
        sqlconn.Close()

        If bComplete Then

            MessageBox.Show("Data reused.", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ClearControl()
        End If

    End Sub

    ''' <summary>
    ''' Skinning is switched off while the form is open in the designer and switched on at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub RF002_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main-menu entry for this form back on when the form closes.
        MainMenu.mnuRF002.Enabled = True
    End Sub

    Private Sub RF002_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Hands the shared connection, key column and table to the code box before anything else
        ' uses it. The box's KeyChange event is handled below.
        TbxCUST_CODE.InitControl(sqlconn, "CUST_CODE", "CS_CUSTOMER")

        ClearControl()
    End Sub

    ''' <summary>
    ''' Each change of key resets the form first, so nothing from the previous customer is left on
    ''' screen. An empty code stops at the blank Add state.
    ''' </summary>
    Private Sub TbxCUST_CODE_KeyChange(ByVal key As String) Handles TbxCUST_CODE.KeyChange
        ClearControl()

        If TbxCUST_CODE.Text.Trim = "" Then
            Exit Sub
        End If

        LoadDetail()
    End Sub

    ''' <summary>
    ''' Does the same reset and lookup as KeyChange, so a code typed in and tabbed away from also
    ''' loads its row.
    ''' </summary>
    Private Sub TbxCUST_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCUST_CODE.Leave
        ClearControl()

        If TbxCUST_CODE.Text.Trim = "" Then
            Exit Sub
        End If

        LoadDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxCUST_CODE.Text = ""
        TbxCUST_CODE.Focus()
    End Sub

    ''' <summary>
    ''' Reloading after the save turns a newly added customer's caption into "Update" and shows the
    ''' values now stored. If the save failed, the reload just shows the row as it was.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            SaveData()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' The path is chosen by the caption LoadDetail set. "RE-USE" re-activates without asking;
    ''' anything else asks for confirmation before deleting.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If BtnCancel.Text = "RE-USE" Then
            ReuseData()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' After the delete, the form is cleared and then reloaded from the same code. If
                ' the row still exists it shows again with the caption its cancel flag gives; if
                ' it is gone the form stays in Add mode.
                ClearControl()
                LoadDetail()
            End If
        End If
    End Sub
End Class
