' Prepares, runs and reports a monthly individual-cost process. On load, it reads the process_type
' '1' period from cs_acdate into both date pairs. It then uses the FG begin month and the branch
' code to fill the Tbx3–Tbx9 rows with the branch's other cost figures. Both Process buttons
' accept only dates that match the process_type '2' period (checked by IsDateCorrect) and then
' pass the form's weight, price and amount editors to a stored procedure; FG runs its procedure
' twice, once per consign value. Every database step shares sqlconn, opening it and closing it in
' Finally, so each block assumes the connection is closed when it starts.
Imports System.Data.SqlClient
Partial Public Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub CSP53_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's CSP53 entry back on when this form closes.
        MainMenu.mnuCSP53.Enabled = True
    End Sub

    Private Sub CSP53_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before the queries, so any box they don't fill (no row found, or an error) keeps
        ' the value ClearControl gives it.
        ClearControl()
        Try
            sqlconn.Open()
            Dim cm As SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns each date into dd/mm/yyyy text, and only the first process_type '1'
            ' row is read. The same begin and end dates go into both the MC and the FG boxes.
            cm.CommandText = " select CONVERT(VARCHAR(10), BDATE, 103) BDATE, CONVERT(VARCHAR(10), EDATE, 103) EDATE from cs_acdate where process_type = '1' "
            Dim dr As SqlDataReader = cm.ExecuteReader
            If dr.Read Then
                TbxMCDateFrom.Text = dr.Item("BDATE").ToString
                TbxMCDateTo.Text = dr.Item("EDATE").ToString
                TbxFGDateFrom.Text = dr.Item("BDATE").ToString
                TbxFGDateTo.Text = dr.Item("EDATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Skips the cost lookup when no FG begin date is present, such as when the period query
        ' above found no row.
        If TbxFGDateFrom.Text <> "" Then
            Try
                Dim cm As SqlCommand = sqlconn.CreateCommand
                sqlconn.Open()
                ' Expects at most one row per year, month and branch, and reads only the first
                ' row.
                cm.CommandText = " SELECT [YEAR], [MONTH], [BRANCH], [SECOND_GRADE_CR], [SECOND_GRADE_EG], [SECOND_GRADE_GI], [SECOND_GRADE_HR], [SECOND_GRADE_OT], [TOP_END_CR], [TOP_END_EG], [TOP_END_GI], [TOP_END_HR], [TOP_END_OT], [SCRAP_CR], [SCRAP_EG], [SCRAP_GI], [SCRAP_HR], [SCRAP_OT], [CLAIM_CR], [CLAIM_EG], [CLAIM_GI], [CLAIM_HR], [CLAIM_OT], [CLAIM_PART_CR], [CLAIM_PART_EG], [CLAIM_PART_GI], [CLAIM_PART_HR], [CLAIM_PART_OT], [SCRAP_CUTTING_CR], [SCRAP_CUTTING_EG], [SCRAP_CUTTING_GI], [SCRAP_CUTTING_HR], [SCRAP_CUTTING_OT], [C1C9_CR], [C1C9_EG], [C1C9_GI], [C1C9_HR], [C1C9_OT], [USER_ID], [UPDATE_TIME]  " & vbNewLine & _
                                      " FROM [CS_INDIVIDUAL_ANOTHER_COST] " & vbNewLine & _
                                      " WHERE YEAR = @YEAR AND MONTH = @MONTH AND BRANCH = @BRANCH "
                ' Year and month both come from the FG begin date only; the end date plays no
                ' part. For example, if ThDate2DBDate returns a date in March, @MONTH is 3 and
                ' @YEAR is that date's year.
                cm.Parameters.AddWithValue("@YEAR", Year(DateFunction.ThDate2DBDate(TbxFGDateFrom.Text.Trim)))
                cm.Parameters.AddWithValue("@MONTH", Month(DateFunction.ThDate2DBDate(TbxFGDateFrom.Text.Trim)))
                ' Limits the figures to the branch GlobalFunction.GetBranchCode reports, so each
                ' branch sees its own row.
                cm.Parameters.AddWithValue("@BRANCH", GlobalFunction.GetBranchCode)
                Dim dr As SqlDataReader = cm.ExecuteReader
                If dr.Read Then
                    ' Val of the ToString text turns a NULL column (empty string) into 0 and reads
                    ' only the leading numeric part. Rows 3 to 9 follow the column groups in the
                    ' SELECT, and the CR, EG, GI, HR and OT suffixes match the column suffixes.
                    Tbx3CR.EditValue = Val(dr.Item("SECOND_GRADE_CR").ToString)
                    Tbx3EG.EditValue = Val(dr.Item("SECOND_GRADE_EG").ToString)
                    Tbx3GI.EditValue = Val(dr.Item("SECOND_GRADE_GI").ToString)
                    Tbx3HR.EditValue = Val(dr.Item("SECOND_GRADE_HR").ToString)
                    Tbx3OT.EditValue = Val(dr.Item("SECOND_GRADE_OT").ToString)

                    Tbx4CR.EditValue = Val(dr.Item("TOP_END_CR").ToString)
                    Tbx4EG.EditValue = Val(dr.Item("TOP_END_EG").ToString)
                    Tbx4GI.EditValue = Val(dr.Item("TOP_END_GI").ToString)
                    Tbx4HR.EditValue = Val(dr.Item("TOP_END_HR").ToString)
                    Tbx4OT.EditValue = Val(dr.Item("TOP_END_OT").ToString)

                    Tbx5CR.EditValue = Val(dr.Item("SCRAP_CR").ToString)
                    Tbx5EG.EditValue = Val(dr.Item("SCRAP_EG").ToString)
                    Tbx5GI.EditValue = Val(dr.Item("SCRAP_GI").ToString)
                    Tbx5HR.EditValue = Val(dr.Item("SCRAP_HR").ToString)
                    Tbx5OT.EditValue = Val(dr.Item("SCRAP_OT").ToString)

                    Tbx6CR.EditValue = Val(dr.Item("CLAIM_CR").ToString)
                    Tbx6EG.EditValue = Val(dr.Item("CLAIM_EG").ToString)
                    Tbx6GI.EditValue = Val(dr.Item("CLAIM_GI").ToString)
                    Tbx6HR.EditValue = Val(dr.Item("CLAIM_HR").ToString)
                    Tbx6OT.EditValue = Val(dr.Item("CLAIM_OT").ToString)

                    Tbx7CR.EditValue = Val(dr.Item("CLAIM_PART_CR").ToString)
                    Tbx7EG.EditValue = Val(dr.Item("CLAIM_PART_EG").ToString)
                    Tbx7GI.EditValue = Val(dr.Item("CLAIM_PART_GI").ToString)
                    Tbx7HR.EditValue = Val(dr.Item("CLAIM_PART_HR").ToString)
                    Tbx7OT.EditValue = Val(dr.Item("CLAIM_PART_OT").ToString)

                    Tbx8CR.EditValue = Val(dr.Item("SCRAP_CUTTING_CR").ToString)
                    Tbx8EG.EditValue = Val(dr.Item("SCRAP_CUTTING_EG").ToString)
                    Tbx8GI.EditValue = Val(dr.Item("SCRAP_CUTTING_GI").ToString)
                    Tbx8HR.EditValue = Val(dr.Item("SCRAP_CUTTING_HR").ToString)
                    Tbx8OT.EditValue = Val(dr.Item("SCRAP_CUTTING_OT").ToString)

                    Tbx9CR.EditValue = Val(dr.Item("C1C9_CR").ToString)
                    Tbx9EG.EditValue = Val(dr.Item("C1C9_EG").ToString)
                    Tbx9GI.EditValue = Val(dr.Item("C1C9_GI").ToString)
                    Tbx9HR.EditValue = Val(dr.Item("C1C9_HR").ToString)
                    Tbx9OT.EditValue = Val(dr.Item("C1C9_OT").ToString)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub


    Private Sub BtnMCClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMCClear.Click
        ClearMC()
    End Sub
    Private Sub BtnFGClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFGClear.Click
        ClearFG()
    End Sub
    ''' <summary>
    ''' Returns True only when both strings equal the process_type '2' period, written as dd/mm/yyyy
    ''' text exactly as the query formats it. The match is plain text, so "1/3/2024" does not equal
    ''' "01/03/2024". No row, a mismatch or a database error all give False; an error also shows its
    ''' message.
    ''' </summary>
    Private Function IsDateCorrect(ByVal fromdate As String, ByVal todate As String) As Boolean
        Dim Result As Boolean = False
        Try
            sqlconn.Open()
            Dim cm As SqlCommand = sqlconn.CreateCommand
            ' Compares against process_type '2', while the load step fills the boxes from
            ' process_type '1'. Processing therefore proceeds only when the two periods agree or
            ' the user edits the dates to the type '2' period.
            cm.CommandText = " select convert(varchar(10),bdate,103) bdate,convert(varchar(10),edate,103) edate " & vbNewLine & _
                             " from cs_acdate  " & vbNewLine & _
                             " where process_type = '2' "
            Dim dr As SqlDataReader = cm.ExecuteReader
            If dr.Read Then
                If dr.Item("bdate").ToString = fromdate And dr.Item("edate").ToString = todate Then
                    Result = True
                Else
                    Result = False
                End If
            Else
                Result = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return Result
    End Function
    Private Sub BtnMCProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMCProcess.Click
        ' Either empty box stops the run. The message asks the user to fill in both Date From and
        ' Date To first.
        If TbxMCDateFrom.Text = "" Or TbxMCDateTo.Text = "" Then
            MsgBox("กรุณากรอก Date From และ Date To ให้ครบถ้วนก่อน")
            Exit Sub
        End If
        ' The Else branch tells the user that processing can't run because the dates don't match
        ' the factory data.
        If IsDateCorrect(TbxMCDateFrom.Text, TbxMCDateTo.Text) = True Then

            Try
                sqlconn.Open()
                Dim cm As SqlCommand = sqlconn.CreateCommand
                cm.CommandType = CommandType.StoredProcedure
                cm.CommandText = "[CS_INDIVIDUAL_COST_MC_EXEC]"
                ' Only the dates are converted; every other parameter passes the editor's
                ' EditValue unchanged, and AddWithValue infers each SQL type from that value.
                cm.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxMCDateFrom.Text.Trim))
                cm.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxMCDateTo.Text.Trim))
                cm.Parameters.AddWithValue("@O_CR_WT", TbxMC_CR_WT.EditValue)
                cm.Parameters.AddWithValue("@O_EG_WT", TbxMC_EG_WT.EditValue)
                cm.Parameters.AddWithValue("@O_GI_WT", TbxMC_GI_WT.EditValue)
                cm.Parameters.AddWithValue("@O_HR_WT", TbxMC_HR_WT.EditValue)
                cm.Parameters.AddWithValue("@O_OT_WT", TbxMC_OT_WT.EditValue)
                cm.Parameters.AddWithValue("@S_CR_OPRC", TbxMC_CR_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_EG_OPRC", TbxMC_EG_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_GI_OPRC", TbxMC_GI_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_HR_OPRC", TbxMC_HR_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_OT_OPRC", TbxMC_OT_OPRC.EditValue)
                cm.Parameters.AddWithValue("@O_CR_AMT", TbxMC_CR_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_EG_AMT", TbxMC_EG_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_GI_AMT", TbxMC_GI_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_HR_AMT", TbxMC_HR_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_OT_AMT", TbxMC_OT_AMT.EditValue)
                ' The two deduction percentages and the baht deduction are MC-only inputs; the FG
                ' procedure call does not send them.
                cm.Parameters.AddWithValue("@DEDUCT_PCT1", TbxMC_DEDUCT_PCT1.EditValue)
                cm.Parameters.AddWithValue("@DEDUCT_PCT2", TbxMC_DEDUCT_PCT2.EditValue)
                cm.Parameters.AddWithValue("@DEDUCT_BAHT", TbxMC_DEDUCT_BAHT.EditValue)

                ' Records which logged-in user ran the process.
                cm.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)

                cm.ExecuteNonQuery()
                ' Reached only if ExecuteNonQuery did not throw, so the success message means the
                ' procedure finished.
                MsgBox("ประมวลผลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            MessageBox.Show("ไม่สามารถประมวลผลได้ เนื่องจากวันที่ที่ต้องการประมวลผลไม่ตรงกับข้อมูล factory")
            Exit Sub
        End If
    End Sub
    Private Sub BtnFGProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFGProcess.Click
        If TbxFGDateFrom.Text = "" Or TbxFGDateTo.Text = "" Then
            MsgBox("กรุณากรอก Date From และ Date To ให้ครบถ้วนก่อน")
            Exit Sub
        End If
        If IsDateCorrect(TbxFGDateFrom.Text, TbxFGDateTo.Text) = True Then
            ' Collects failure from either of the two runs below, so the single success message
            ' appears only when both succeed.
            Dim runFailed As Boolean = False

            Try
                sqlconn.Open()
                Dim cm As SqlCommand = sqlconn.CreateCommand
                cm.CommandType = CommandType.StoredProcedure
                ' CommandTimeout is in seconds, so each run may take up to 6000 s (100 minutes)
                ' before the client gives up.
                cm.CommandTimeout = 6000
                cm.CommandText = "[CS_INDIVIDUAL_COST_FG_EXEC]"
                cm.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxFGDateFrom.Text.Trim))
                cm.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxFGDateTo.Text.Trim))
                cm.Parameters.AddWithValue("@O_CR_WT", TbxFG_CR_WT.EditValue)
                cm.Parameters.AddWithValue("@O_EG_WT", TbxFG_EG_WT.EditValue)
                cm.Parameters.AddWithValue("@O_GI_WT", TbxFG_GI_WT.EditValue)
                cm.Parameters.AddWithValue("@O_HR_WT", TbxFG_HR_WT.EditValue)
                cm.Parameters.AddWithValue("@O_OT_WT", TbxFG_OT_WT.EditValue)
                cm.Parameters.AddWithValue("@S_CR_OPRC", TbxFG_CR_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_EG_OPRC", TbxFG_EG_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_GI_OPRC", TbxFG_GI_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_HR_OPRC", TbxFG_HR_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_OT_OPRC", TbxFG_OT_OPRC.EditValue)
                cm.Parameters.AddWithValue("@O_CR_AMT", TbxFG_CR_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_EG_AMT", TbxFG_EG_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_GI_AMT", TbxFG_GI_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_HR_AMT", TbxFG_HR_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_OT_AMT", TbxFG_OT_AMT.EditValue)
                ' The first run uses consign "1". The second block repeats the same call with
                ' every other parameter identical and only @CONSIGN changed to "2".
                cm.Parameters.AddWithValue("@CONSIGN", "1")
                cm.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
                cm.ExecuteNonQuery()
            Catch ex As Exception
                runFailed = True
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' Runs even when the first call failed, because the first block only sets runFailed
            ' and does not exit. A failure in each run shows two error messages.
            Try
                sqlconn.Open()
                Dim cm As SqlCommand = sqlconn.CreateCommand
                cm.CommandType = CommandType.StoredProcedure
                cm.CommandTimeout = 6000
                cm.CommandText = "[CS_INDIVIDUAL_COST_FG_EXEC]"
                cm.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxFGDateFrom.Text.Trim))
                cm.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxFGDateTo.Text.Trim))
                cm.Parameters.AddWithValue("@O_CR_WT", TbxFG_CR_WT.EditValue)
                cm.Parameters.AddWithValue("@O_EG_WT", TbxFG_EG_WT.EditValue)
                cm.Parameters.AddWithValue("@O_GI_WT", TbxFG_GI_WT.EditValue)
                cm.Parameters.AddWithValue("@O_HR_WT", TbxFG_HR_WT.EditValue)
                cm.Parameters.AddWithValue("@O_OT_WT", TbxFG_OT_WT.EditValue)
                cm.Parameters.AddWithValue("@S_CR_OPRC", TbxFG_CR_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_EG_OPRC", TbxFG_EG_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_GI_OPRC", TbxFG_GI_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_HR_OPRC", TbxFG_HR_OPRC.EditValue)
                cm.Parameters.AddWithValue("@S_OT_OPRC", TbxFG_OT_OPRC.EditValue)
                cm.Parameters.AddWithValue("@O_CR_AMT", TbxFG_CR_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_EG_AMT", TbxFG_EG_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_GI_AMT", TbxFG_GI_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_HR_AMT", TbxFG_HR_AMT.EditValue)
                cm.Parameters.AddWithValue("@O_OT_AMT", TbxFG_OT_AMT.EditValue)
                ' Consign "2" is the only difference from the first call.
                cm.Parameters.AddWithValue("@CONSIGN", "2")
                cm.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
                cm.ExecuteNonQuery()
            Catch ex As Exception
                runFailed = True
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' With one or both runs failed, the user sees only the error message(s) and no
            ' completion message.
            If Not runFailed Then
                MsgBox("ประมวลผลเรียบร้อยแล้ว")
            End If

        Else
            MessageBox.Show("ไม่สามารถประมวลผลได้ เนื่องจากวันที่ที่ต้องการประมวลผลไม่ตรงกับข้อมูล factory")
            Exit Sub
        End If
    End Sub
    Private Sub BtnViewReportMC_Old_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReportMC_Old.Click
        ' The viewer must be given the report by InitReport before parameters are added and
        ' ViewReport shows it. Year and Month pass the boxes' raw text, which is not validated
        ' here.
        ReportViewMC_Old.InitReport(New ZENRATOR013_OLD_IND)
        ReportViewMC_Old.AddParameterWithValue("Year", TbxYEAR_MC_OLD.Text)
        ReportViewMC_Old.AddParameterWithValue("Month", TbxMONTH_MC_OLD.Text)
        ' Stock is fixed at "1" for all three MC reports.
        ReportViewMC_Old.AddParameterWithValue("Stock", "1")
        ReportViewMC_Old.ViewReport()
    End Sub
    Private Sub BtnViewReportMC_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReportMC_New.Click
        ' Same sequence as the old-format report, with a different report class and its own year
        ' and month boxes.
        ReportViewMC_New.InitReport(New ZENRATOR013_NEW_IND)
        ReportViewMC_New.AddParameterWithValue("Year", TbxYEAR_MC_NEW.Text)
        ReportViewMC_New.AddParameterWithValue("Month", TbxMONTH_MC_NEW.Text)
        ReportViewMC_New.AddParameterWithValue("Stock", "1")
        ReportViewMC_New.ViewReport()
    End Sub
    Private Sub BtnViewReportMC_Ind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReportMC_Ind.Click
        ReportViewMC_Ind.InitReport(New ZENRATOR013_IND)
        ReportViewMC_Ind.AddParameterWithValue("Year", TbxYEAR_MC_IND.Text)
        ReportViewMC_Ind.AddParameterWithValue("Month", TbxMONTH_MC_IND.Text)
        ReportViewMC_Ind.AddParameterWithValue("Stock", "1")
        ' Only this individual report also receives Consign, fixed at "1"; the Old and New reports
        ' get no Consign parameter.
        ReportViewMC_Ind.AddParameterWithValue("Consign", "1")
        ReportViewMC_Ind.ViewReport()
    End Sub

End Class
