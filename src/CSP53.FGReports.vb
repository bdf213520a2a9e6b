' Runs the finished-goods tab of the CSP53 form: three report buttons and a fix-price button fill
' a report viewer with year, month and a flag and show it, while the cost-entry section saves and
' reprocesses per-branch cost figures. The cost figures sit in a 7 by 5 grid of boxes named Tbx3
' to Tbx9 with suffixes CR, EG, GI, HR and OT, matched one to one with the columns of
' CS_INDIVIDUAL_ANOTHER_COST and the parameters of the save procedure. Leaving the Date From box
' loads that grid for the month of the date and the current branch. The process button writes the
' grid back under the same key and then runs the processing procedure over the Date From to Date
' To range. Both database handlers share the form's sqlconn, opening it on entry and closing it in
' Finally.
Imports System.Data.SqlClient


Partial Public Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds a fresh ZENRATOR013_OLD_IND report on each click, so no parameters carry over from an
    ''' earlier view; year and month are passed as the raw box text without trimming or checks.
    ''' </summary>
    Private Sub BtnViewReportFG_Old_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReportFG_Old.Click
        ReportViewFG_Old.InitReport(New ZENRATOR013_OLD_IND)
        ReportViewFG_Old.AddParameterWithValue("Year", TbxYEAR_FG_OLD.Text)
        ReportViewFG_Old.AddParameterWithValue("Month", TbxMONTH_FG_OLD.Text)
        ' Stock is always sent as the fixed string "2" here and in the new-report handler; no
        ' control on this tab changes it.
        ReportViewFG_Old.AddParameterWithValue("Stock", "2")
        ReportViewFG_Old.ViewReport()


    End Sub

    ''' <summary>
    ''' Same steps as the old-report handler, but with its own viewer, year and month boxes and the
    ''' ZENRATOR013_NEW_IND report class.
    ''' </summary>
    Private Sub BtnViewReportFG_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReportFG_New.Click
        ReportViewFG_New.InitReport(New ZENRATOR013_NEW_IND)
        ReportViewFG_New.AddParameterWithValue("Year", TbxYEAR_FG_NEW.Text)
        ReportViewFG_New.AddParameterWithValue("Month", TbxMONTH_FG_NEW.Text)
        ReportViewFG_New.AddParameterWithValue("Stock", "2")
        ReportViewFG_New.ViewReport()
    End Sub

    Private Sub BtnViewReportFG_Ind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReportFG_Ind.Click
        ReportViewFG_Ind.InitReport(New ZENRATOR013A_IND)
        ReportViewFG_Ind.AddParameterWithValue("Year", TbxYEAR_FG_IND.Text)
        ReportViewFG_Ind.AddParameterWithValue("Month", TbxMONTH_FG_IND.Text)
        ' Consign becomes "2" when ChkConsign1 is ticked and "1" otherwise, always as a string.
        ReportViewFG_Ind.AddParameterWithValue("Consign", IIf(ChkConsign1.Checked = True, "2", "1"))
        ReportViewFG_Ind.ViewReport()
    End Sub

    ''' <summary>
    ''' Saves the grid of figures for the month of Date From and then runs the processing procedure
    ''' over the chosen date range, both on one opening of sqlconn.
    ''' </summary>
    Private Sub BtnAnotherTypeProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnotherTypeProcess.Click
        ' เงื่อนไขกรณี ข้าม Operation สีเงิน สีทอง
        If TbxFGDateFrom.Text = "" Or TbxFGDateTo.Text = "" Then
            ' Both dates are required because Date From sets the saved month and both dates bound
            ' the processing run; the check compares untrimmed text, so a box holding only spaces
            ' gets past it.
            MsgBox("กรุณากรอก Date From และ Date To ให้ครบถ้วนก่อน")
            Exit Sub
        End If

        Try
            ' sqlconn must be closed when this runs, as opening an already open SqlConnection
            ' throws; that error would show through the Catch below.
            sqlconn.Open()

            Dim sqlCmd_Save As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlCmd_Save.CommandType = CommandType.StoredProcedure
            sqlCmd_Save.CommandText = "[CSP53_SAVE_INDIVIDUAL_ANOTHER_COST]"

            ' Year and month come from Date From alone, e.g. a Date From that converts to a day in
            ' March gives @MONTH = 3 even when Date To lies in April; the Leave handler reads with
            ' the same key, so a save and a later reload match.
            sqlCmd_Save.Parameters.AddWithValue("@YEAR", Year(DateFunction.ThDate2DBDate(TbxFGDateFrom.Text.Trim)))
            sqlCmd_Save.Parameters.AddWithValue("@MONTH", Month(DateFunction.ThDate2DBDate(TbxFGDateFrom.Text.Trim)))
            ' The branch comes from GlobalFunction.GetBranchCode, so each branch keeps its own row
            ' for a given year and month.
            sqlCmd_Save.Parameters.AddWithValue("@BRANCH", GlobalFunction.GetBranchCode())
            'สีเงิน  CR  EG  GI  HR  OT
            sqlCmd_Save.Parameters.AddWithValue("@SECOND_GRADE_CR", IIf(Tbx3CR.Text.Trim = "", DBNull.Value, Tbx3CR.Text.Trim))
            ' For each grid box, text that is empty after trimming goes as DBNull; other text goes
            ' as a string, so a non-numeric entry reaches the server unchanged and any conversion
            ' error returns as the exception shown in the Catch.
            sqlCmd_Save.Parameters.AddWithValue("@SECOND_GRADE_EG", IIf(Tbx3EG.Text.Trim = "", DBNull.Value, Tbx3EG.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SECOND_GRADE_GI", IIf(Tbx3GI.Text.Trim = "", DBNull.Value, Tbx3GI.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SECOND_GRADE_HR", IIf(Tbx3HR.Text.Trim = "", DBNull.Value, Tbx3HR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SECOND_GRADE_OT", IIf(Tbx3OT.Text.Trim = "", DBNull.Value, Tbx3OT.Text.Trim))
            'สีทอง 
            sqlCmd_Save.Parameters.AddWithValue("@TOP_END_CR", IIf(Tbx4CR.Text.Trim = "", DBNull.Value, Tbx4CR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@TOP_END_EG", IIf(Tbx4EG.Text.Trim = "", DBNull.Value, Tbx4EG.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@TOP_END_GI", IIf(Tbx4GI.Text.Trim = "", DBNull.Value, Tbx4GI.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@TOP_END_HR", IIf(Tbx4HR.Text.Trim = "", DBNull.Value, Tbx4HR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@TOP_END_OT", IIf(Tbx4OT.Text.Trim = "", DBNull.Value, Tbx4OT.Text.Trim))
            'SCRAP
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_CR", IIf(Tbx5CR.Text.Trim = "", DBNull.Value, Tbx5CR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_EG", IIf(Tbx5EG.Text.Trim = "", DBNull.Value, Tbx5EG.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_GI", IIf(Tbx5GI.Text.Trim = "", DBNull.Value, Tbx5GI.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_HR", IIf(Tbx5HR.Text.Trim = "", DBNull.Value, Tbx5HR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_OT", IIf(Tbx5OT.Text.Trim = "", DBNull.Value, Tbx5OT.Text.Trim))
            'Claim                                 
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_CR", IIf(Tbx6CR.Text.Trim = "", DBNull.Value, Tbx6CR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_EG", IIf(Tbx6EG.Text.Trim = "", DBNull.Value, Tbx6EG.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_GI", IIf(Tbx6GI.Text.Trim = "", DBNull.Value, Tbx6GI.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_HR", IIf(Tbx6HR.Text.Trim = "", DBNull.Value, Tbx6HR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_OT", IIf(Tbx6OT.Text.Trim = "", DBNull.Value, Tbx6OT.Text.Trim))
            'Claim Part
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_PART_CR", IIf(Tbx7CR.Text.Trim = "", DBNull.Value, Tbx7CR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_PART_EG", IIf(Tbx7EG.Text.Trim = "", DBNull.Value, Tbx7EG.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_PART_GI", IIf(Tbx7GI.Text.Trim = "", DBNull.Value, Tbx7GI.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_PART_HR", IIf(Tbx7HR.Text.Trim = "", DBNull.Value, Tbx7HR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@CLAIM_PART_OT", IIf(Tbx7OT.Text.Trim = "", DBNull.Value, Tbx7OT.Text.Trim))
            'SCRAP CUTTING                       
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_CUTTING_CR", IIf(Tbx8CR.Text.Trim = "", DBNull.Value, Tbx8CR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_CUTTING_EG", IIf(Tbx8EG.Text.Trim = "", DBNull.Value, Tbx8EG.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_CUTTING_GI", IIf(Tbx8GI.Text.Trim = "", DBNull.Value, Tbx8GI.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_CUTTING_HR", IIf(Tbx8HR.Text.Trim = "", DBNull.Value, Tbx8HR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@SCRAP_CUTTING_OT", IIf(Tbx8OT.Text.Trim = "", DBNull.Value, Tbx8OT.Text.Trim))
            'C1C9                     
            sqlCmd_Save.Parameters.AddWithValue("@C1C9_CR", IIf(Tbx9CR.Text.Trim = "", DBNull.Value, Tbx9CR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@C1C9_EG", IIf(Tbx9EG.Text.Trim = "", DBNull.Value, Tbx9EG.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@C1C9_GI", IIf(Tbx9GI.Text.Trim = "", DBNull.Value, Tbx9GI.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@C1C9_HR", IIf(Tbx9HR.Text.Trim = "", DBNull.Value, Tbx9HR.Text.Trim))
            sqlCmd_Save.Parameters.AddWithValue("@C1C9_OT", IIf(Tbx9OT.Text.Trim = "", DBNull.Value, Tbx9OT.Text.Trim))
            'Common                   
            sqlCmd_Save.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            ' The processing command below is only built and run after this call returns; if the
            ' save throws, control jumps straight to the Catch and nothing is processed.
            sqlCmd_Save.ExecuteNonQuery()

            ' A second command on the same open connection; no transaction is opened around the
            ' two calls.
            Dim sqlCmd_Exec As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlCmd_Exec.CommandType = CommandType.StoredProcedure
            sqlCmd_Exec.CommandText = "[CS_INDIVIDUAL_COST_ANOTHER_EXEC]"

            ' Unlike the save, the processing call gets the full converted dates, so its range can
            ' span more than the one month whose figures were just saved.
            sqlCmd_Exec.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxFGDateFrom.Text.Trim))
            sqlCmd_Exec.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxFGDateTo.Text.Trim))
            sqlCmd_Exec.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)

            sqlCmd_Exec.ExecuteNonQuery()

            ' Only reached when both procedures finish without an exception.
            MsgBox("ประมวลผลเรียบร้อยแล้ว")

        Catch ex As Exception
            ' Any failure, from date conversion to either procedure, ends up here as a message box
            ' and is not rethrown.
            MsgBox(ex.Message)
        Finally
            ' Closing here runs on success and on failure, which leaves the connection closed for
            ' the next handler that opens it.
            sqlconn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Reloads the grid whenever focus leaves Date From, overwriting anything typed into the boxes,
    ''' so the date has to be set before the figures are entered.
    ''' </summary>
    Private Sub TbxFGDateFrom_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxFGDateFrom.Leave
        ' Nothing is read for an empty date, and the grid keeps whatever it showed before.
        If TbxFGDateFrom.Text = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sqlCmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlCmd.CommandText = " SELECT [YEAR], [MONTH], [BRANCH], [SECOND_GRADE_CR], [SECOND_GRADE_EG], [SECOND_GRADE_GI], [SECOND_GRADE_HR], [SECOND_GRADE_OT], [TOP_END_CR], [TOP_END_EG], [TOP_END_GI], [TOP_END_HR], [TOP_END_OT], [SCRAP_CR], [SCRAP_EG], [SCRAP_GI], [SCRAP_HR], [SCRAP_OT], [CLAIM_CR], [CLAIM_EG], [CLAIM_GI], [CLAIM_HR], [CLAIM_OT], [CLAIM_PART_CR], [CLAIM_PART_EG], [CLAIM_PART_GI], [CLAIM_PART_HR], [CLAIM_PART_OT], [SCRAP_CUTTING_CR], [SCRAP_CUTTING_EG], [SCRAP_CUTTING_GI], [SCRAP_CUTTING_HR], [SCRAP_CUTTING_OT], [C1C9_CR], [C1C9_EG], [C1C9_GI], [C1C9_HR], [C1C9_OT], [USER_ID], [UPDATE_TIME]  " & vbCrLf & _
                                " FROM [CS_INDIVIDUAL_ANOTHER_COST] " & vbCrLf & _
                                " WHERE YEAR = @YEAR AND MONTH = @MONTH AND BRANCH = @BRANCH "
            ' Same year, month and branch key as the save in BtnAnotherTypeProcess_Click, taken
            ' again from Date From.
            sqlCmd.Parameters.AddWithValue("@YEAR", Year(DateFunction.ThDate2DBDate(TbxFGDateFrom.Text.Trim)))
            sqlCmd.Parameters.AddWithValue("@MONTH", Month(DateFunction.ThDate2DBDate(TbxFGDateFrom.Text.Trim)))
            sqlCmd.Parameters.AddWithValue("@BRANCH", GlobalFunction.GetBranchCode())

            Dim myReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
            ' Only the first matching row is used. When there is no row, the boxes go back to 0,
            ' as ClearFG leaves them, so that no figures from a different month remain.
            If myReader.Read = True Then
                ' A NULL column turns into "" through ToString and Val gives 0 for it; Val also
                ' stops at the first character it can't read, so text such as "12,5" would load as
                ' 12.
                Tbx3CR.EditValue = Val(myReader("SECOND_GRADE_CR").ToString)
                Tbx3EG.EditValue = Val(myReader("SECOND_GRADE_EG").ToString)
                Tbx3GI.EditValue = Val(myReader("SECOND_GRADE_GI").ToString)
                Tbx3HR.EditValue = Val(myReader("SECOND_GRADE_HR").ToString)
                Tbx3OT.EditValue = Val(myReader("SECOND_GRADE_OT").ToString)
                'สีทอง 
                Tbx4CR.EditValue = Val(myReader("TOP_END_CR").ToString)
                Tbx4EG.EditValue = Val(myReader("TOP_END_EG").ToString)
                Tbx4GI.EditValue = Val(myReader("TOP_END_GI").ToString)
                Tbx4HR.EditValue = Val(myReader("TOP_END_HR").ToString)
                Tbx4OT.EditValue = Val(myReader("TOP_END_OT").ToString)
                'SCRAP
                Tbx5CR.EditValue = Val(myReader("SCRAP_CR").ToString)
                Tbx5EG.EditValue = Val(myReader("SCRAP_EG").ToString)
                Tbx5GI.EditValue = Val(myReader("SCRAP_GI").ToString)
                Tbx5HR.EditValue = Val(myReader("SCRAP_HR").ToString)
                Tbx5OT.EditValue = Val(myReader("SCRAP_OT").ToString)
                'Claim                                 
                Tbx6CR.EditValue = Val(myReader("CLAIM_CR").ToString)
                Tbx6EG.EditValue = Val(myReader("CLAIM_EG").ToString)
                Tbx6GI.EditValue = Val(myReader("CLAIM_GI").ToString)
                Tbx6HR.EditValue = Val(myReader("CLAIM_HR").ToString)
                Tbx6OT.EditValue = Val(myReader("CLAIM_OT").ToString)
                'Claim Part
                Tbx7CR.EditValue = Val(myReader("CLAIM_PART_CR").ToString)
                Tbx7EG.EditValue = Val(myReader("CLAIM_PART_EG").ToString)
                Tbx7GI.EditValue = Val(myReader("CLAIM_PART_GI").ToString)
                Tbx7HR.EditValue = Val(myReader("CLAIM_PART_HR").ToString)
                Tbx7OT.EditValue = Val(myReader("CLAIM_PART_OT").ToString)
                'SCRAP CUTTING                       
                Tbx8CR.EditValue = Val(myReader("SCRAP_CUTTING_CR").ToString)
                Tbx8EG.EditValue = Val(myReader("SCRAP_CUTTING_EG").ToString)
                Tbx8GI.EditValue = Val(myReader("SCRAP_CUTTING_GI").ToString)
                Tbx8HR.EditValue = Val(myReader("SCRAP_CUTTING_HR").ToString)
                Tbx8OT.EditValue = Val(myReader("SCRAP_CUTTING_OT").ToString)
                'C1C9                     
                Tbx9CR.EditValue = Val(myReader("C1C9_CR").ToString)
                Tbx9EG.EditValue = Val(myReader("C1C9_EG").ToString)
                Tbx9GI.EditValue = Val(myReader("C1C9_GI").ToString)
                Tbx9HR.EditValue = Val(myReader("C1C9_HR").ToString)
                Tbx9OT.EditValue = Val(myReader("C1C9_OT").ToString)
            Else
                ' All 35 boxes, seven rows of five, are set to 0.0 when the key has no saved row.
                For Each tb As DevExpress.XtraEditors.BaseEdit In New DevExpress.XtraEditors.BaseEdit() { _
                        Tbx3CR, Tbx3EG, Tbx3GI, Tbx3HR, Tbx3OT, Tbx4CR, Tbx4EG, Tbx4GI, Tbx4HR, Tbx4OT, _
                        Tbx5CR, Tbx5EG, Tbx5GI, Tbx5HR, Tbx5OT, Tbx6CR, Tbx6EG, Tbx6GI, Tbx6HR, Tbx6OT, _
                        Tbx7CR, Tbx7EG, Tbx7GI, Tbx7HR, Tbx7OT, Tbx8CR, Tbx8EG, Tbx8GI, Tbx8HR, Tbx8OT, _
                        Tbx9CR, Tbx9EG, Tbx9GI, Tbx9HR, Tbx9OT}
                    tb.EditValue = 0.0
                Next
            End If

        Catch ex As Exception
            ' A bad date or a failed query only shows a message; the grid is left as it was before
            ' the handler ran.
            MsgBox(ex.Message)
        Finally
            ' The reader is not closed by itself; closing the connection here ends it as well.
            sqlconn.Close()
        End Try



    End Sub

    ''' <summary>
    ''' Works like the individual report button but with the ZENRATOR013A_IND_REV report class and
    ''' its own year, month and flag controls.
    ''' </summary>
    Private Sub TbxFixPriceViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxFixPriceViewReport.Click
        ReportFixPrice.InitReport(New ZENRATOR013A_IND_REV)
        ReportFixPrice.AddParameterWithValue("Year", TbxFixPriceYear.Text)
        ReportFixPrice.AddParameterWithValue("Month", TbxFixPriceMonth.Text)
        ' ChkCONSIGN_FLAG ticked sends "2" and unticked sends "1", the same mapping as ChkConsign1
        ' above.
        ReportFixPrice.AddParameterWithValue("Consign", IIf(ChkCONSIGN_FLAG.Checked = True, "2", "1"))
        ReportFixPrice.ViewReport()
    End Sub


End Class
