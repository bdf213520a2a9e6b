' Loads default cost inputs for the current accounting period into the form and passes them to one
' of two stored procedures. On load, InitControl reads the period's start and end dates. It then
' looks for saved unit rates for the start month. If that row exists, it also fills weights,
' amounts and deduction values from their own sources; otherwise it fills only the rates, from
' CSR47D_SELECT for the end month. Each button handler sends every input box's current value, plus
' the logged-in user, to its procedure. All database work shares one connection field, opened and
' closed around each step, so no step may start while another still holds it open.
Imports System.Data.SqlClient
Public Class ZENRATOR014
    ''' <summary>
    ''' Shared by every method. Each block opens it and closes it in Finally, and closing the
    ''' connection also releases the reader left open in that block.
    ''' </summary>
    Dim sqlconn As SqlConnection = New SqlConnection(GetAccountSqlConnString)
    Private Sub InitControl()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Style 103 formats the dates as dd/mm/yyyy text. Later code depends on this layout:
            ' the end date is cut up by character position, and both dates go through
            ' ThDate2DBDate. Only the first row is read.
            cmd.CommandText = "SELECT CONVERT(VARCHAR(10),BDATE,103) BDATE,CONVERT(VARCHAR(10),EDATE,103) EDATE FROM CS_ACDATE"
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.Read Then
                TbxBEGIN_DATE.Text = dr.Item("BDATE").ToString
                TbxEND_DATE.Text = dr.Item("EDATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Exit Sub still runs Finally, so the connection closes. Every later block is skipped,
            ' and those boxes keep their designer values.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' Set to True only when the start month's saved rate row is found; it then selects which
        ' branch below fills the form.
        Dim _ERRFLAG As Boolean = False
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' The ITEM '1' row holds one unit rate per material column for the start date's year
            ' and month. ISNULL turns a null column into 0, but if the row is missing nothing is
            ' read. Style 20 parses the parameter as yyyy-mm-dd text.
            cmd.CommandText = " SELECT ISNULL(CR_OPRC,0) CR_OPRC,ISNULL(EG_OPRC,0) EG_OPRC,ISNULL(GI_OPRC,0) GI_OPRC,ISNULL(HR_OPRC,0) HR_OPRC,ISNULL(OT_OPRC,0) OT_OPRC " & _
                                " FROM CS_RM_FG_WEIGHT_AMOUNT " & _
                                " WHERE [YEAR] = YEAR(CONVERT(DATETIME,@BDATE,20)) " & _
                                " AND [MONTH] = MONTH(CONVERT(DATETIME,@BDATE,20)) " & _
                                " AND MAT_TYPE = '1' " & _
                                " AND ITEM = '1' "
            cmd.Parameters.AddWithValue("@BDATE", ThDate2DBDate(Me.TbxBEGIN_DATE.Text))
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.Read Then
                TbxS_CR_OPRC.EditValue = dr.Item("CR_OPRC")
                TbxS_EG_OPRC.EditValue = dr.Item("EG_OPRC")
                TbxS_GI_OPRC.EditValue = dr.Item("GI_OPRC")
                TbxS_HR_OPRC.EditValue = dr.Item("HR_OPRC")
                TbxS_OT_OPRC.EditValue = dr.Item("OT_OPRC")
                _ERRFLAG = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' The saved-row path reads weights, amounts and deductions. The fallback path fills only
        ' the five rates and leaves every other box untouched.
        If _ERRFLAG Then
            Try
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                ' ITEM '90' holds the weights and is still keyed by the start date's month.
                cmd.CommandText = " SELECT ISNULL(CR_WT,0) CR_WT,ISNULL(EG_WT,0) EG_WT,ISNULL(GI_WT,0) GI_WT,ISNULL(HR_WT,0) HR_WT,ISNULL(OT_WT,0) OT_WT " & _
                                    " FROM CS_RM_FG_WEIGHT_AMOUNT " & _
                                    " WHERE [YEAR] = YEAR(CONVERT(DATETIME,@BDATE,20)) " & _
                                    " AND [MONTH] = MONTH(CONVERT(DATETIME,@BDATE,20)) " & _
                                    " AND MAT_TYPE = '1' " & _
                                    " AND ITEM = '90' "
                cmd.Parameters.AddWithValue("@BDATE", ThDate2DBDate(Me.TbxBEGIN_DATE.Text))
                Dim dr As SqlDataReader = cmd.ExecuteReader()
                If dr.Read Then
                    TbxO_CR_WT.EditValue = dr.Item("CR_WT")
                    TbxO_EG_WT.EditValue = dr.Item("EG_WT")
                    TbxO_GI_WT.EditValue = dr.Item("GI_WT")
                    TbxO_HR_WT.EditValue = dr.Item("HR_WT")
                    TbxO_OT_WT.EditValue = dr.Item("OT_WT")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try

            Try
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                ' ITEM '91' holds the amounts and is keyed by the end date. Unlike the two queries
                ' above, it passes the parameter to YEAR and MONTH without an explicit CONVERT
                ' style, so SQL Server's implicit date conversion decides how the text is read.
                cmd.CommandText = " SELECT ISNULL(CR_AMT,0) CR_AMT,ISNULL(EG_AMT,0) EG_AMT,ISNULL(GI_AMT,0) GI_AMT,ISNULL(HR_AMT,0) HR_AMT,ISNULL(OT_AMT,0) OT_AMT " & _
                                    " FROM CS_RM_FG_WEIGHT_AMOUNT " & _
                                    " WHERE [YEAR] = YEAR(@BDATE) " & _
                                    " AND [MONTH] = MONTH(@BDATE) " & _
                                    " AND MAT_TYPE = '1' " & _
                                    " AND ITEM = '91' "
                ' Only this value is trimmed before conversion; the start-date calls pass the text
                ' as it stands.
                cmd.Parameters.AddWithValue("@BDATE", ThDate2DBDate(Me.TbxEND_DATE.Text.Trim))
                Dim dr As SqlDataReader = cmd.ExecuteReader()
                If dr.Read Then
                    TbxCR_AMT.EditValue = dr.Item("CR_AMT")
                    TbxEG_AMT.EditValue = dr.Item("EG_AMT")
                    TbxGI_AMT.EditValue = dr.Item("GI_AMT")
                    TbxHR_AMT.EditValue = dr.Item("HR_AMT")
                    TbxOT_AMT.EditValue = dr.Item("OT_AMT")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try

            Try
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                ' Three scalar subqueries always yield exactly one row. A missing PARAM gives NULL
                ' in its column. A non-numeric VALUE, or a PARAM stored twice, raises an error
                ' that the Catch below shows. The third column is aliased DEDUCT_BAHTS although
                ' its PARAM is DEDUCT_BAHT.
                cmd.CommandText = " SELECT (SELECT CONVERT(INT,[VALUE]) FROM CS_LOV_MASTER WHERE PARAM = 'DEDUCT_PCT1') DEDUCT_PCT1 " & _
                                " , (SELECT CONVERT(INT,[VALUE]) FROM CS_LOV_MASTER WHERE PARAM = 'DEDUCT_PCT2') DEDUCT_PCT2 " & _
                                " , (SELECT CONVERT(INT,[VALUE]) FROM CS_LOV_MASTER WHERE PARAM = 'DEDUCT_BAHT') DEDUCT_BAHTS "
                Dim dr As SqlDataReader = cmd.ExecuteReader()
                If dr.Read Then
                    TbxDEDUCT_PCT1.EditValue = dr.Item("DEDUCT_PCT1")
                    TbxDEDUCT_PCT2.EditValue = dr.Item("DEDUCT_PCT2")
                    TbxDEDUCT_BAHTS.EditValue = dr.Item("DEDUCT_BAHTS")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try
        Else
            Try
                ' These positions assume the dd/mm/yyyy text from the first query: characters 6 to
                ' 9 are the year, and 3 to 4 are the month. Text shorter than ten characters
                ' throws, and the Catch below reports it.
                Dim i_YEAR As String = TbxEND_DATE.Text.Substring(6, 4)
                Dim i_MONTH As String = TbxEND_DATE.Text.Substring(3, 2)
                sqlconn.Open()
                Dim cmd As SqlCommand
                cmd = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CSR47D_SELECT]"
                ' Year and month are passed as strings, such as "2024" and "01", exactly as sliced
                ' from the text.
                cmd.Parameters.AddWithValue("@YEAR", i_YEAR)
                cmd.Parameters.AddWithValue("@MONTH", i_MONTH)
                Dim drr As SqlDataReader
                drr = cmd.ExecuteReader

                ' Every returned row is checked. Rows whose MAT_TYPE is not one of the five listed
                ' codes are ignored. If a code appears twice, the later row's AVG_RATE overwrites
                ' the earlier one.
                While drr.Read
                    If drr("MAT_TYPE").ToString = "CR" Then
                        TbxS_CR_OPRC.EditValue = drr("AVG_RATE")
                    ElseIf drr("MAT_TYPE").ToString = "EG" Then
                        TbxS_EG_OPRC.EditValue = drr("AVG_RATE")
                    ElseIf drr("MAT_TYPE").ToString = "GI" Then
                        TbxS_GI_OPRC.EditValue = drr("AVG_RATE")
                    ElseIf drr("MAT_TYPE").ToString = "HR" Then
                        TbxS_HR_OPRC.EditValue = drr("AVG_RATE")
                    ElseIf drr("MAT_TYPE").ToString = "OTHER" Then
                        TbxS_OT_OPRC.EditValue = drr("AVG_RATE")
                    End If
                End While
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Resets all eighteen numeric inputs to 0. The two date boxes are not changed.
    ''' </summary>
    Private Sub ClearControl()
        TbxS_CR_OPRC.EditValue = 0
        TbxS_EG_OPRC.EditValue = 0
        TbxS_GI_OPRC.EditValue = 0
        TbxS_HR_OPRC.EditValue = 0
        TbxS_OT_OPRC.EditValue = 0
        TbxO_CR_WT.EditValue = 0
        TbxO_EG_WT.EditValue = 0
        TbxO_GI_WT.EditValue = 0
        TbxO_HR_WT.EditValue = 0
        TbxO_OT_WT.EditValue = 0
        TbxCR_AMT.EditValue = 0
        TbxEG_AMT.EditValue = 0
        TbxGI_AMT.EditValue = 0
        TbxHR_AMT.EditValue = 0
        TbxOT_AMT.EditValue = 0
        TbxDEDUCT_PCT1.EditValue = 0
        TbxDEDUCT_PCT2.EditValue = 0
        TbxDEDUCT_BAHTS.EditValue = 0
    End Sub
    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off while the form is open in the designer and on at run time.
        If Me.DesignMode Then Return False
        Return True
    End Function
    Private Sub ZENRATOR014_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's entry for this form back on when the form closes.
        MainMenu.mnuZENRATOR014.Enabled = True
    End Sub


    Private Sub ZENRATOR014_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitControl()
    End Sub

    ''' <summary>
    ''' Sends the eighteen input values and the user id to ZENRATOR014_EXEC. No period dates are
    ''' passed, so the procedure receives only these values. The other button sends the same values
    ''' plus the two dates.
    ''' </summary>
    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            sqlconn.Open()
            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[ZENRATOR014_EXEC]"
            ' AddWithValue takes each EditValue as it stands, so the SQL parameter type follows
            ' whatever runtime type the box holds, such as a decimal or an int read from the
            ' database.
            cmd.Parameters.AddWithValue("@S_CR_OPRC", TbxS_CR_OPRC.EditValue)
            cmd.Parameters.AddWithValue("@S_EG_OPRC", TbxS_EG_OPRC.EditValue)
            cmd.Parameters.AddWithValue("@S_GI_OPRC", TbxS_GI_OPRC.EditValue)
            cmd.Parameters.AddWithValue("@S_HR_OPRC", TbxS_HR_OPRC.EditValue)
            cmd.Parameters.AddWithValue("@S_OT_OPRC", TbxS_OT_OPRC.EditValue)

            cmd.Parameters.AddWithValue("@O_CR_WT", TbxO_CR_WT.EditValue)
            cmd.Parameters.AddWithValue("@O_EG_WT", TbxO_EG_WT.EditValue)
            cmd.Parameters.AddWithValue("@O_GI_WT", TbxO_GI_WT.EditValue)
            cmd.Parameters.AddWithValue("@O_HR_WT", TbxO_HR_WT.EditValue)
            cmd.Parameters.AddWithValue("@O_OT_WT", TbxO_OT_WT.EditValue)

            cmd.Parameters.AddWithValue("@O_CR_AMT", TbxCR_AMT.EditValue)
            cmd.Parameters.AddWithValue("@O_EG_AMT", TbxEG_AMT.EditValue)
            cmd.Parameters.AddWithValue("@O_GI_AMT", TbxGI_AMT.EditValue)
            cmd.Parameters.AddWithValue("@O_HR_AMT", TbxHR_AMT.EditValue)
            cmd.Parameters.AddWithValue("@O_OT_AMT", TbxOT_AMT.EditValue)

            cmd.Parameters.AddWithValue("@DEDUCT_PCT1", TbxDEDUCT_PCT1.EditValue)
            cmd.Parameters.AddWithValue("@DEDUCT_PCT2", TbxDEDUCT_PCT2.EditValue)
            cmd.Parameters.AddWithValue("@DEDUCT_BAHT", TbxDEDUCT_BAHTS.EditValue)

            cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            ' Shown only when ExecuteNonQuery returns without throwing.
            MsgBox("ประมวลผลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ' Runs on success and on error, so the wait cursor never stays on and the shared
            ' connection is free for the next click.
            Me.Cursor = Cursors.Default
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as BtnProcess_Click, but it calls CS_INDIVIDUAL_COST_MC_EXEC and adds the start
    ''' and end dates converted from the two text boxes.
    ''' </summary>
    Private Sub BtnIndProcess_Click(sender As Object, e As EventArgs) Handles BtnIndProcess.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            sqlconn.Open()
            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CS_INDIVIDUAL_COST_MC_EXEC]"
            ' Neither date is trimmed here, unlike the end date in the amounts query.
            cmd.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(Me.TbxBEGIN_DATE.Text))
            cmd.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(Me.TbxEND_DATE.Text))

            cmd.Parameters.AddWithValue("@S_CR_OPRC", TbxS_CR_OPRC.EditValue)
            cmd.Parameters.AddWithValue("@S_EG_OPRC", TbxS_EG_OPRC.EditValue)
            cmd.Parameters.AddWithValue("@S_GI_OPRC", TbxS_GI_OPRC.EditValue)
            cmd.Parameters.AddWithValue("@S_HR_OPRC", TbxS_HR_OPRC.EditValue)
            cmd.Parameters.AddWithValue("@S_OT_OPRC", TbxS_OT_OPRC.EditValue)

            cmd.Parameters.AddWithValue("@O_CR_WT", TbxO_CR_WT.EditValue)
            cmd.Parameters.AddWithValue("@O_EG_WT", TbxO_EG_WT.EditValue)
            cmd.Parameters.AddWithValue("@O_GI_WT", TbxO_GI_WT.EditValue)
            cmd.Parameters.AddWithValue("@O_HR_WT", TbxO_HR_WT.EditValue)
            cmd.Parameters.AddWithValue("@O_OT_WT", TbxO_OT_WT.EditValue)

            cmd.Parameters.AddWithValue("@O_CR_AMT", TbxCR_AMT.EditValue)
            cmd.Parameters.AddWithValue("@O_EG_AMT", TbxEG_AMT.EditValue)
            cmd.Parameters.AddWithValue("@O_GI_AMT", TbxGI_AMT.EditValue)
            cmd.Parameters.AddWithValue("@O_HR_AMT", TbxHR_AMT.EditValue)
            cmd.Parameters.AddWithValue("@O_OT_AMT", TbxOT_AMT.EditValue)

            cmd.Parameters.AddWithValue("@DEDUCT_PCT1", TbxDEDUCT_PCT1.EditValue)
            cmd.Parameters.AddWithValue("@DEDUCT_PCT2", TbxDEDUCT_PCT2.EditValue)
            cmd.Parameters.AddWithValue("@DEDUCT_BAHT", TbxDEDUCT_BAHTS.EditValue)

            cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            ' Any error from the procedure, including a parameter it does not declare, is caught
            ' below and shown in a message box. The success message is skipped.
            cmd.ExecuteNonQuery()
            MsgBox("ประมวลผลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
            sqlconn.Close()
        End Try
    End Sub
End Class
