' Runs two server-side processing jobs, one per button, each through a stored procedure on the
' shared sqlconn connection. Each handler opens the connection and fills a stored-procedure
' command with named parameters read from the form's editors plus LoginUser. It executes the
' command without reading any result, then reports success or the exception text in a message box.
' The Finally blocks restore the cursor and close the connection, so sqlconn is closed again
' before either button runs next.
Imports System.Data.SqlClient

Partial Public Class ZENRATOR012
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sends the full set of inputs to ZENRATOR012C_EXEC: the OPRC, WT and AMT groups, followed by
    ''' eight price groups.
    ''' </summary>
    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click

        Dim Complete As Boolean = False
        Try
            Me.Cursor = Cursors.WaitCursor

            ' ExecuteNonQuery needs an open connection. If Open throws, for example because the
            ' connection is already open, the Catch shows the message and the Finally still closes
            ' it.
            sqlconn.Open()
            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[ZENRATOR012C_EXEC]"

            ' Stored-procedure parameters bind by name, not by position, so each name must match
            ' the procedure's declaration. Each group repeats the same five suffixes (CR, EG, GI,
            ' HR, OT), one editor per suffix. AddWithValue infers the SQL type from the runtime
            ' type of EditValue. An editor whose EditValue is Nothing leaves the parameter value
            ' unset, which SQL Server treats as not supplied.
            Cmd.Parameters.AddWithValue("@S_CR_OPRC", TbxCR_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@S_EG_OPRC", TbxEG_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@S_GI_OPRC", TbxGI_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@S_HR_OPRC", TbxHR_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@S_OT_OPRC", TbxOT_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@O_CR_WT", TbxCR_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_EG_WT", TbxEG_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_GI_WT", TbxGI_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_HR_WT", TbxHR_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_OT_WT", TbxOT_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_CR_AMT", TbxCR_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@O_EG_AMT", TbxEG_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@O_GI_AMT", TbxGI_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@O_HR_AMT", TbxHR_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@O_OT_AMT", TbxOT_AMT.EditValue)
            ' The price groups from here to the C1 group are sent only by this handler, not by
            ' BtnIndProcess_Click.
            Cmd.Parameters.AddWithValue("@SCRAP_PRICE_CR", TbxScrapCR.EditValue)
            Cmd.Parameters.AddWithValue("@SCRAP_PRICE_EG", TbxScrapEG.EditValue)
            Cmd.Parameters.AddWithValue("@SCRAP_PRICE_GI", TbxScrapGI.EditValue)
            Cmd.Parameters.AddWithValue("@SCRAP_PRICE_HR", TbxScrapHR.EditValue)
            Cmd.Parameters.AddWithValue("@SCRAP_PRICE_OT", TbxScrapOT.EditValue)
            Cmd.Parameters.AddWithValue("@SG_PRICE_CR", TbxSGCR.EditValue)
            Cmd.Parameters.AddWithValue("@SG_PRICE_EG", TbxSGEG.EditValue)
            Cmd.Parameters.AddWithValue("@SG_PRICE_GI", TbxSGGI.EditValue)
            Cmd.Parameters.AddWithValue("@SG_PRICE_HR", TbxSGHR.EditValue)
            Cmd.Parameters.AddWithValue("@SG_PRICE_OT", TbxSGOT.EditValue)
            Cmd.Parameters.AddWithValue("@TE_PRICE_CR", TbxTECR.EditValue)
            Cmd.Parameters.AddWithValue("@TE_PRICE_EG", TbxTEEG.EditValue)
            Cmd.Parameters.AddWithValue("@TE_PRICE_GI", TbxTEGI.EditValue)
            Cmd.Parameters.AddWithValue("@TE_PRICE_HR", TbxTEHR.EditValue)
            Cmd.Parameters.AddWithValue("@TE_PRICE_OT", TbxTEOT.EditValue)
            Cmd.Parameters.AddWithValue("@SC_PRICE_CR", TbxSpCR.EditValue)
            Cmd.Parameters.AddWithValue("@SC_PRICE_EG", TbxSpEG.EditValue)
            Cmd.Parameters.AddWithValue("@SC_PRICE_GI", TbxSpGI.EditValue)
            Cmd.Parameters.AddWithValue("@SC_PRICE_HR", TbxSpHR.EditValue)
            Cmd.Parameters.AddWithValue("@SC_PRICE_OT", TbxSpOT.EditValue)

            Cmd.Parameters.AddWithValue("@CF_PRICE_CR", TbxCFCR.EditValue)
            Cmd.Parameters.AddWithValue("@CF_PRICE_EG", TbxCFEG.EditValue)
            Cmd.Parameters.AddWithValue("@CF_PRICE_GI", TbxCFGI.EditValue)
            Cmd.Parameters.AddWithValue("@CF_PRICE_HR", TbxCFHR.EditValue)
            Cmd.Parameters.AddWithValue("@CF_PRICE_OT", TbxCFOT.EditValue)
            Cmd.Parameters.AddWithValue("@CP_PRICE_CR", TbxCPCR.EditValue)
            Cmd.Parameters.AddWithValue("@CP_PRICE_EG", TbxCPEG.EditValue)
            Cmd.Parameters.AddWithValue("@CP_PRICE_GI", TbxCPGI.EditValue)
            Cmd.Parameters.AddWithValue("@CP_PRICE_HR", TbxCPHR.EditValue)
            Cmd.Parameters.AddWithValue("@CP_PRICE_OT", TbxCPOT.EditValue)
            Cmd.Parameters.AddWithValue("@C1_PRICE_CR", TbxC1CR.EditValue)
            Cmd.Parameters.AddWithValue("@C1_PRICE_EG", TbxC1EG.EditValue)
            Cmd.Parameters.AddWithValue("@C1_PRICE_GI", TbxC1GI.EditValue)
            Cmd.Parameters.AddWithValue("@C1_PRICE_HR", TbxC1HR.EditValue)
            Cmd.Parameters.AddWithValue("@C1_PRICE_OT", TbxC1OT.EditValue)

            ' Sends the logged-in user to the procedure along with the inputs.
            Cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            ' No result set is read back. A server-side error surfaces as an exception and skips
            ' the success message.
            Cmd.ExecuteNonQuery()
            Complete = True

            MsgBox("ประมวลผลเรียบร้อยแล้ว")

        Catch ex As Exception
            ' The exception is shown and swallowed, so nothing above this handler learns that the
            ' run failed.
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            ' Runs on both success and failure. Close on an already closed SqlConnection does
            ' nothing.
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs CS_INDIVIDUAL_COST_FG_EXEC for a date range. It reuses the same fifteen OPRC, WT and
    ''' AMT parameters as BtnProcess_Click but sends none of the price groups.
    ''' </summary>
    Private Sub BtnIndProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnIndProcess.Click
        Dim Complete As Boolean = False
        Try
            Me.Cursor = Cursors.WaitCursor

            sqlconn.Open()
            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[CS_INDIVIDUAL_COST_FG_EXEC]"

            ' The begin and end dates come from the trimmed text of the date boxes, passed through
            ' ThDate2DBDate before binding. Any exception that conversion throws is caught below
            ' like a database error.
            Cmd.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxBEGIN_DATE.Text.Trim))
            Cmd.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxEND_DATE.Text.Trim))
            Cmd.Parameters.AddWithValue("@S_CR_OPRC", TbxCR_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@S_EG_OPRC", TbxEG_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@S_GI_OPRC", TbxGI_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@S_HR_OPRC", TbxHR_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@S_OT_OPRC", TbxOT_OPRC.EditValue)
            Cmd.Parameters.AddWithValue("@O_CR_WT", TbxCR_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_EG_WT", TbxEG_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_GI_WT", TbxGI_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_HR_WT", TbxHR_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_OT_WT", TbxOT_WT.EditValue)
            Cmd.Parameters.AddWithValue("@O_CR_AMT", TbxCR_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@O_EG_AMT", TbxEG_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@O_GI_AMT", TbxGI_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@O_HR_AMT", TbxHR_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@O_OT_AMT", TbxOT_AMT.EditValue)
            Cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            ' Same execution and error path as the other handler: a failure shows ex.Message and
            ' skips the success box.
            Cmd.ExecuteNonQuery()
            Complete = True

            MsgBox("ประมวลผลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            ' Closes the shared connection so the next button click can open it again.
            sqlconn.Close()
        End Try
    End Sub
End Class
