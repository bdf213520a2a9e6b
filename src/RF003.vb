''' <summary>
''' Maintains material records in CS_MATERIAL: the user enters a material code, the form loads that
''' row into its controls, and the buttons save, delete or restore it through stored procedures. All
''' database work shares the single sqlconn field, and each method opens it and closes it in its
''' Finally block, so one method must finish before the next opens it, because calling Open on an
''' already open connection throws. Changing or leaving the code box clears the form and reloads it,
''' and each save, delete or re-use is followed by LoadDetail so the form shows the stored state.
''' The spec and spec-prefix combos are linked: the prefix comes from the first one or two
''' characters of the spec, and choosing a prefix narrows the spec list.
''' </summary>
Public Class RF003
    ''' <summary>
    ''' The one connection shared by every query and procedure call; its open or closed state is the
    ''' only state the methods share besides the controls.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString())

#Region "Control"
    ''' <summary>
    ''' Resets every detail control to blank, but not the material code box itself, so the
    ''' key-change and leave handlers can clear first and then reload the code that is still typed.
    ''' </summary>
    Private Sub ClearControl()
         TbxMatKind.Text = ""
         TbxMatType.Text = ""
         CboMatSpec.Text = ""
         CboMatSpecPrefix.Text = ""
         ' The abbreviation goes back to its first list entry instead of being blanked.
         CboAbbr.SelectedIndex = 0
         TbxThickness.Text = ""
         TbxRemark.Text = ""
         TbxCoating.Text = ""
         TbxChemTreatment.Text = ""
         TbxNominal.Text = ""
         TbxQuality.Text = ""
         TbxMakerName.Text = ""
         TbxSmallLot.Text = ""
         TbxPackingWt.Text = ""
         TbxTolUnitPrice.Text = ""
         TbxOtherUnitPrice.Text = ""
         TbxCommission.Text = ""
         ChkISO.Checked = False
         ChkRoHS.Checked = False
         ChkSoC.Checked = False
         TbxUserID.Text = ""
         TbxUpdateTime.Text = ""
         ChkCANCEL.Checked = False

        ' Only LoadDetail's not-found branch touches this caption besides this line, so it reads
        ' ADD after every clear.
        BtnSave.Text = "ADD"
        ' Hidden until LoadDetail finds a row, so delete and re-use are only offered for a code
        ' that exists.
        BtnCancel.Visible = False

    End Sub

    ''' <summary>
    ''' Narrows the spec list to active specs beginning with the chosen prefix, for example prefix
    ''' "S4" becomes LIKE 'S4%'; a prefix of ALL, in any case and with surrounding spaces, shows the
    ''' full list instead.
    ''' </summary>
    Private Sub MatSpecFilter()

        If CboMatSpecPrefix.Text.Trim.ToUpper = "ALL" Then
            GenMatSpecCombo()
            ' Leaves before opening the connection, because GenMatSpecCombo opens the shared
            ' connection itself.
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The prefix is passed as a parameter and joined to '%' inside SQL, so any % or _
            ' typed in the prefix still acts as a LIKE wildcard.
            Cmd.CommandText = " SELECT MAT_SPEC " & _
                              " FROM CS_MATERIAL_SPEC " & _
                              " WHERE MAT_SPEC LIKE @V_PF + '%' " & _
                              " AND CANCEL_FLAG IS NULL " & _
                              " ORDER BY MAT_SPEC "
            Cmd.Parameters.AddWithValue("@V_PF", CboMatSpecPrefix.Text.Trim)
            Dim Rdr As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' Cleared only after the query has run, so a failing query leaves the previous list in
            ' place.
            CboMatSpec.Properties.Items.Clear()
            While Rdr.Read = True
                CboMatSpec.Properties.Items.Add(Rdr("MAT_SPEC").ToString)
            End While

        Catch ex As Exception
            MsgBox([ex].Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the spec list with every spec whose CANCEL_FLAG is null, sorted by spec.
    ''' </summary>
    Private Sub GenMatSpecCombo()
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = "SELECT MAT_SPEC FROM CS_MATERIAL_SPEC WHERE CANCEL_FLAG IS NULL ORDER BY MAT_SPEC"
            Dim Rdr As SqlClient.SqlDataReader = Cmd.ExecuteReader
            CboMatSpec.Properties.Items.Clear()
            While Rdr.Read = True
                CboMatSpec.Properties.Items.Add(Rdr("MAT_SPEC").ToString)
            End While

        Catch ex As Exception
            MsgBox([ex].Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Builds the prefix list: a spec starting with S gives its first two characters and any other
    ''' spec its first one, so "SPCC" gives "SP" and "A5052" gives "A", and DISTINCT collapses the
    ''' repeats.
    ''' </summary>
    Private Sub GenMatSpecPrefixCombo()
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = " SELECT DISTINCT " & _
                              " CASE WHEN SUBSTRING(MAT_SPEC,1,1)='S' " & _
                              " THEN SUBSTRING(MAT_SPEC,1,2) " & _
                              " ELSE SUBSTRING(MAT_SPEC,1,1) " & _
                              " END MAT_SPEC_PREFIX " & _
                              " FROM CS_MATERIAL_SPEC " & _
                              " WHERE CANCEL_FLAG IS NULL " & _
                              " ORDER BY MAT_SPEC_PREFIX "
            Dim Rdr As SqlClient.SqlDataReader = Cmd.ExecuteReader
            CboMatSpecPrefix.Properties.Items.Clear()
            While Rdr.Read = True
                CboMatSpecPrefix.Properties.Items.Add(Rdr("MAT_SPEC_PREFIX").ToString)
            End While
            ' Inserted after the sorted rows so ALL is always the first entry whatever it sorts
            ' as.
            CboMatSpecPrefix.Properties.Items.Insert(0, "ALL")
        Catch ex As Exception
            MsgBox([ex].Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reads the row for the typed code and copies each column into its control as text, so a null
    ''' column shows as blank.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = " select MAT_CODE, MAT_KIND, MAT_TYPE, MAT_SPEC " & _
                              " ,CASE WHEN SUBSTRING(MAT_SPEC,1,1)='S' " & _
                              " THEN SUBSTRING(MAT_SPEC,1,2) " & _
                              " ELSE SUBSTRING(MAT_SPEC,1,1) " & _
                              "  END MAT_SPEC_PREFIX, MAT_ABV, MAT_THICK, REMARKS, logo_id1, logo_id2, logo_id3 " & _
                              "  , COATING, CHEM_TREATMENT, NOMINAL, QUALITY, MAKER_NAME " & _
                              " , SMALL_LOT, PACKING_WT, TOL_UNIT_PRICE, OTHER_UNIT_PRICE, COMMISSION " & _
                              " , USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG " & _
                              " from CS_MATERIAL " & _
                              " where MAT_CODE = @MAT_CODE "
            Cmd.Parameters.AddWithValue("@MAT_CODE", TbxMAT_CODE.Text.Trim)
            Dim Rdr As SqlClient.SqlDataReader = Cmd.ExecuteReader
            If Rdr.Read Then
                TbxMAT_CODE.Text = Rdr("MAT_CODE").ToString
                TbxMatKind.Text = Rdr("MAT_KIND").ToString
                TbxMatType.Text = Rdr("MAT_TYPE").ToString
                CboMatSpec.Text = Rdr("MAT_SPEC").ToString
                ' Only the prefix text is set here; the spec list is not filtered until the prefix
                ' box is left.
                CboMatSpecPrefix.Text = Rdr("MAT_SPEC_PREFIX").ToString
                CboAbbr.Text = Rdr("MAT_ABV").ToString
                TbxThickness.Text = Rdr("MAT_THICK").ToString
                TbxRemark.Text = Rdr("REMARKS").ToString
                TbxCoating.Text = Rdr("COATING").ToString
                TbxNominal.Text = Rdr("NOMINAL").ToString
                TbxQuality.Text = Rdr("QUALITY").ToString
                TbxMakerName.Text = Rdr("MAKER_NAME").ToString
                TbxChemTreatment.Text = Rdr("CHEM_TREATMENT").ToString
                TbxSmallLot.Text = Rdr("SMALL_LOT").ToString
                TbxPackingWt.Text = Rdr("PACKING_WT").ToString
                TbxTolUnitPrice.Text = Rdr("TOL_UNIT_PRICE").ToString
                TbxOtherUnitPrice.Text = Rdr("OTHER_UNIT_PRICE").ToString
                TbxCommission.Text = Rdr("COMMISSION").ToString

                ' Each logo box is checked only when its column holds exactly the label SaveData
                ' writes; the comparison is case-sensitive under the default binary compare.
                ChkISO.Checked = IIf(Rdr("LOGO_ID1").ToString = "ISO", True, False)
                ChkRoHS.Checked = IIf(Rdr("LOGO_ID2").ToString = "RoHS", True, False)
                ChkSoC.Checked = IIf(Rdr("LOGO_ID3").ToString = "SoC", True, False)

                TbxUserID.Text = Rdr("USER_ID").ToString
                TbxUpdateTime.Text = Rdr("UPDATE_TIME").ToString
                ' A "*" in CANCEL_FLAG marks the row as cancelled.
                ChkCANCEL.Checked = IIf(Rdr("CANCEL_FLAG").ToString = "*", True, False)
                ' This caption is what BtnDelete_Click reads to choose between restoring and
                ' deleting.
                BtnCancel.Text = IIf(ChkCANCEL.Checked, "RE-USE", "DELETE")
                BtnCancel.Visible = True
            Else
                ' No row for the code: the form stays blank in add mode with the cancel button
                ' hidden.
                BtnSave.Text = "ADD"

            End If
        Catch ex As Exception
            MsgBox([ex].Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

#End Region

#Region "VALIDATION"

    ''' <summary>
    ''' Checks the three required fields in order, and focuses the first empty one and returns
    ''' False. It tests the raw text, so a value of only spaces passes here and is trimmed later in
    ''' SaveData.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxMAT_CODE.Text = "" Then
            MsgBox("Please Fill [Mat Code] Before Save.")
            TbxMAT_CODE.Focus()
            Return False
        End If
        If CboMatSpec.Text = "" Then
            MsgBox("Please select [Mat Spec] Before Save.")
            CboMatSpec.Focus()
            Return False
        End If

        If TbxThickness.Text = "" Then
            MsgBox("Please Fill [Thickness] Before Save.")
            TbxThickness.Focus()
            Return False
        End If
        Return True
    End Function

#End Region

#Region "Execute Data"
    Private Sub SaveData()
        ' Worked out before the connection opens: "U" when the code box reports an existing row,
        ' otherwise "A".
        Dim _Action As String = IIf(TbxMAT_CODE.IsDataExist, "U", "A")
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[RF003_PROC001]"
            Cmd.Parameters.AddWithValue("@p_ACTION", _Action)
            Cmd.Parameters.AddWithValue("@p_mat_code", TbxMAT_CODE.Text.Trim)
            ' Blank optional fields go as DBNull rather than empty strings, and the same pattern
            ' repeats for every optional text below.
            Cmd.Parameters.AddWithValue("@p_mat_kind", IIf(TbxMatKind.Text.Trim = "", DBNull.Value, TbxMatKind.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_mat_type", IIf(TbxMatType.Text.Trim = "", DBNull.Value, TbxMatType.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_mat_spec", CboMatSpec.Text.Trim)
            Cmd.Parameters.AddWithValue("@p_mat_abv", CboAbbr.Text.Trim)
            Cmd.Parameters.AddWithValue("@p_mat_thick", TbxThickness.Text.Trim)
            Cmd.Parameters.AddWithValue("@p_remarks", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))

            Cmd.Parameters.AddWithValue("@p_coating", IIf(TbxCoating.Text.Trim = "", DBNull.Value, TbxCoating.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_chem_treatment", IIf(TbxChemTreatment.Text.Trim = "", DBNull.Value, TbxChemTreatment.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_nominal", IIf(TbxNominal.Text.Trim = "", DBNull.Value, TbxNominal.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_QUALITY", IIf(TbxQuality.Text.Trim = "", DBNull.Value, TbxQuality.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_SMALL_LOT", IIf(TbxSmallLot.Text.Trim = "", DBNull.Value, TbxSmallLot.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_PACKING_WT", IIf(TbxPackingWt.Text.Trim = "", DBNull.Value, TbxPackingWt.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_TOL_UNIT_PRICE", IIf(TbxTolUnitPrice.Text.Trim = "", DBNull.Value, TbxTolUnitPrice.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_OTHER_UNIT_PRICE", IIf(TbxOtherUnitPrice.Text.Trim = "", DBNull.Value, TbxOtherUnitPrice.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_COMMISSION", IIf(TbxCommission.Text.Trim = "", DBNull.Value, TbxCommission.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_MAKER_NAME", IIf(TbxMakerName.Text.Trim = "", DBNull.Value, TbxMakerName.Text.Trim))

            ' Each checked box sends the same label LoadDetail tests for, so a saved "RoHS"
            ' reloads as a checked RoHS box; an unchecked box sends DBNull.
            Cmd.Parameters.AddWithValue("@p_logo_id1", IIf(ChkISO.Checked, "ISO", DBNull.Value))
            Cmd.Parameters.AddWithValue("@p_logo_id2", IIf(ChkRoHS.Checked, "RoHS", DBNull.Value))
            Cmd.Parameters.AddWithValue("@p_logo_id3", IIf(ChkSoC.Checked, "SoC", DBNull.Value))

            ' LoginUser is passed to the procedure as the acting user.
            Cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            Cmd.ExecuteNonQuery()
            ' Reached only when the procedure ran without throwing; any error is shown by the
            ' Catch instead.
            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox([ex].Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs RF003_PROC002 with the trimmed code and the login user; what the row looks like
    ''' afterwards is shown by the LoadDetail that follows in the click handler.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[RF003_PROC002]"

            Cmd.Parameters.AddWithValue("@p_mat_code", TbxMAT_CODE.Text.Trim)

            Cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            Cmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox([ex].Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs RF003_PROC003 with the trimmed code and the login user, and is chosen only when the
    ''' button reads RE-USE.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[RF003_PROC003]"

            Cmd.Parameters.AddWithValue("@p_mat_code", TbxMAT_CODE.Text.Trim)

            Cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            Cmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox([ex].Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

#Region "Handle"
    ''' <summary>
    ''' Skinning is turned off in the designer and on at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If DesignMode Then Return False
        Return True
    End Function

#End Region

#Region "FormEvent"
    Private Sub RF003_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the main menu entry for this form again once the form is closed.
        MainMenu.mnuRF003.Enabled = True
    End Sub

    Private Sub RF003_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The code box is set up with the shared connection and the code column and table before
        ' any list is filled.
        TbxMAT_CODE.InitControl(sqlconn, "MAT_CODE", "CS_MATERIAL")
        GenMatSpecCombo()
        GenMatSpecPrefixCombo()
        ' Runs last so the form opens blank in add mode with the abbreviation on its first entry.
        ClearControl()
    End Sub

    ''' <summary>
    ''' Same steps as the Leave handler: clear, then reload only when a code is present, so a blank
    ''' code leaves the form empty.
    ''' </summary>
    Private Sub TbxMAT_CODE_KeyChange(ByVal key As String) Handles TbxMAT_CODE.KeyChange
        ClearControl()
        If TbxMAT_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub
    Private Sub TbxMAT_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_CODE.Leave
        ClearControl()
        If TbxMAT_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub
    ''' <summary>
    ''' Derives the prefix from the spec as the prefix query does; Mid on a one-character spec such
    ''' as "S" returns just "S" without error, and the blank check above keeps Substring from
    ''' failing.
    ''' </summary>
    Private Sub CboMatSpec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboMatSpec.Leave
        If CboMatSpec.Text.Trim = "" Then Exit Sub
        If CboMatSpec.Text.Trim.Substring(0, 1).ToUpper = "S" Then
            CboMatSpecPrefix.Text = Mid(CboMatSpec.Text.Trim, 1, 2)
        Else
            CboMatSpecPrefix.Text = CboMatSpec.Text.Trim.Substring(0, 1)
        End If

    End Sub
    ''' <summary>
    ''' Keeps the spec list in step with a newly chosen prefix and remembers the current spec before
    ''' the list is replaced.
    ''' </summary>
    Private Sub CboMatSpecPrefix_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboMatSpecPrefix.Leave
        If CboMatSpecPrefix.Text = "" Then Exit Sub
        Dim Spec As String = CboMatSpec.Text
        MatSpecFilter()
        ' The spec list has just been replaced by the filtered one, so the spec shown is kept
        ' when the list holds it, and the first match is selected otherwise.
        CboMatSpec.SelectedIndex = Math.Max(0, CboMatSpec.Properties.Items.IndexOf(Spec))
    End Sub

    ''' <summary>
    ''' Reloads after saving so the user and update time from the database appear, along with the
    ''' cancel button.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Me.ValidateSave Then
            SaveData()
            LoadDetail()
        End If
    End Sub
    
    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' ClearControl leaves the code box alone, so it is blanked here and given focus for the
        ' next entry.
        TbxMAT_CODE.Text = ""
        TbxMAT_CODE.Focus()
    End Sub

    ''' <summary>
    ''' The caption set by LoadDetail picks the action: RE-USE restores at once, and anything else
    ''' asks for confirmation first.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If BtnCancel.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' Clears before reloading, so if no row remains for the code the form stays blank
                ' in add mode.
                ClearControl()
                LoadDetail()
            End If
        End If
    End Sub


#End Region


End Class
