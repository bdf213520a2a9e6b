Imports System.Data.SqlClient
Public Class ZENRATOR014B
    ''' <summary>
    ''' One connection is shared by LoadData and BtnProcess_Click. Each block opens it and closes it
    ''' in its own Finally, so the next block can call Open again.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)

    ''' <summary>
    ''' Defaults the period to today. In March, for example, TbxMONTH gets "3", not "03", because
    ''' Month.ToString does not pad.
    ''' </summary>
    Private Sub InitControl()
        TbxYEAR.Text = Date.Now.Year.ToString
        TbxMONTH.Text = Date.Now.Month.ToString
    End Sub
    ''' <summary>
    ''' Resets all twenty numeric inputs to 0. When a query finds no row, its fields keep these
    ''' zeros. The five *_AMT boxes are never filled by LoadData, so they stay 0 unless the user
    ''' types a value.
    ''' </summary>
    Private Sub ClearControl()
        Me.TbxS_CR_OPRC.EditValue = 0
        Me.TbxS_EG_OPRC.EditValue = 0
        Me.TbxS_GI_OPRC.EditValue = 0
        Me.TbxS_HR_OPRC.EditValue = 0
        Me.TbxS_OT_OPRC.EditValue = 0

        Me.TbxO_CR_WT.EditValue = 0
        Me.TbxO_EG_WT.EditValue = 0
        Me.TbxO_GI_WT.EditValue = 0
        Me.TbxO_HR_WT.EditValue = 0
        Me.TbxO_OT_WT.EditValue = 0

        Me.TbxCR_AMT.EditValue = 0
        Me.TbxEG_AMT.EditValue = 0
        Me.TbxGI_AMT.EditValue = 0
        Me.TbxHR_AMT.EditValue = 0
        Me.TbxOT_AMT.EditValue = 0

        Me.TbxDEDUCT_PCT1.EditValue = 0
        Me.TbxDEDUCT_PCT2.EditValue = 0
        Me.TbxDEDUCT_BAHTS.EditValue = 0
    End Sub

    ''' <summary>
    ''' Runs three queries one after another. If the first or second fails, the message is shown and
    ''' Exit Sub skips the rest; the Finally still closes the connection first.
    ''' </summary>
    Private Sub LoadData()
        Try
            sqlconn.Open()

            Dim CMD As SqlCommand
            CMD = sqlconn.CreateCommand
            ' ISNULL turns null columns into 0, so the boxes get numbers rather than DBNull. This
            ' row (MAT_TYPE 1, ITEM 1) fills the S_ *_OPRC boxes.
            CMD.CommandText = " SELECT ISNULL(CR_OPRC,0) CR_OPRC," &
                              "ISNULL(EG_OPRC,0) EG_OPRC," &
                              "ISNULL(GI_OPRC,0) GI_OPRC," &
                              "ISNULL(HR_OPRC,0) HR_OPRC," &
                              "ISNULL(OT_OPRC,0) OT_OPRC " &
                              " FROM CS_RM_FG_WEIGHT_AMOUNT " &
                              " WHERE [YEAR] = @YEAR " &
                              " AND [MONTH] = @MONTH " &
                              " AND MAT_TYPE = '1' " &
                              " AND ITEM = '1' "

            CMD.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            CMD.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)

            Dim dr As SqlDataReader = CMD.ExecuteReader
            ' Only the first matching row is used. With no row, the boxes keep the values
            ' ClearControl set.
            If dr.Read Then
                Me.TbxS_CR_OPRC.EditValue = dr.Item("CR_OPRC")
                Me.TbxS_EG_OPRC.EditValue = dr.Item("EG_OPRC")
                Me.TbxS_GI_OPRC.EditValue = dr.Item("GI_OPRC")
                Me.TbxS_HR_OPRC.EditValue = dr.Item("HR_OPRC")
                Me.TbxS_OT_OPRC.EditValue = dr.Item("OT_OPRC")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        Try
            sqlconn.Open()

            Dim CMD As SqlCommand
            CMD = sqlconn.CreateCommand
            ' Same period filter as the first query, but this row is ITEM 90, and its five weight
            ' columns fill the O_ *_WT boxes.
            CMD.CommandText = " SELECT ISNULL(CR_WT,0) CR_WT," &
                              "ISNULL(EG_WT,0) EG_WT," &
                              "ISNULL(GI_WT,0) GI_WT," &
                              "ISNULL(HR_WT,0) HR_WT," &
                              "ISNULL(OT_WT,0) OT_WT " &
                              " FROM CS_RM_FG_WEIGHT_AMOUNT " &
                              " WHERE [YEAR] = @YEAR " &
                              " AND [MONTH] = @MONTH " &
                              " AND MAT_TYPE = '1' " &
                              " AND ITEM = '90' "

            CMD.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            CMD.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)

            Dim dr As SqlDataReader = CMD.ExecuteReader
            If dr.Read Then
                Me.TbxO_CR_WT.EditValue = dr.Item("CR_WT")
                Me.TbxO_EG_WT.EditValue = dr.Item("EG_WT")
                Me.TbxO_GI_WT.EditValue = dr.Item("GI_WT")
                Me.TbxO_HR_WT.EditValue = dr.Item("HR_WT")
                Me.TbxO_OT_WT.EditValue = dr.Item("OT_WT")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        Try
            sqlconn.Open()

            Dim CMD As SqlCommand
            CMD = sqlconn.CreateCommand
            ' There is no FROM, so this always returns exactly one row. A subquery with no
            ' matching PARAM yields NULL, which reaches the box as DBNull. A VALUE that CONVERT
            ' cannot turn into an int raises an error, which the Catch shows.
            CMD.CommandText = " SELECT (SELECT CONVERT(INT,[VALUE]) FROM CS_LOV_MASTER WHERE PARAM = 'DEDUCT_PCT1') DEDUCT_PCT1  " &
                              ", (SELECT CONVERT(INT,[VALUE]) FROM CS_LOV_MASTER WHERE PARAM = 'DEDUCT_PCT2') DEDUCT_PCT2  " &
                              ", (SELECT CONVERT(INT,[VALUE]) FROM CS_LOV_MASTER WHERE PARAM = 'DEDUCT_BAHT') DEDUCT_BAHTS "

            Dim dr As SqlDataReader = CMD.ExecuteReader
            If dr.Read Then
                Me.TbxDEDUCT_PCT1.EditValue = dr.Item("DEDUCT_PCT1")
                Me.TbxDEDUCT_PCT2.EditValue = dr.Item("DEDUCT_PCT2")
                Me.TbxDEDUCT_BAHTS.EditValue = dr.Item("DEDUCT_BAHTS")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns False in the designer and True at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub ZENRATOR014B_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's entry on the main menu when the form closes.
        MainMenu.mnuZENRATOR014B.Enabled = True
    End Sub
    ''' <summary>
    ''' Order matters: the period must be set before ClearControl zeroes the fields and LoadData
    ''' filters on YEAR and MONTH.
    ''' </summary>
    Private Sub ZENRATOR014B_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call InitControl()
        Call ClearControl()
        Call LoadData()
    End Sub

    Private Sub TbxYEAR_Leave(sender As Object, e As EventArgs) Handles TbxYEAR.Leave
        ' The fields are cleared even when the next check fails. Leaving either period box blank
        ' therefore leaves all values at 0, with nothing reloaded.
        Call ClearControl()
        If TbxYEAR.Text.Trim <> "" And TbxMONTH.Text.Trim <> "" Then
            Call LoadData()
        End If
    End Sub

    Private Sub TbxMONTH_Leave(sender As Object, e As EventArgs) Handles TbxMONTH.Leave
        ' Same behaviour as TbxYEAR_Leave, so a reload can start from either period box.
        Call ClearControl()
        If TbxYEAR.Text.Trim <> "" And TbxMONTH.Text.Trim <> "" Then
            Call LoadData()
        End If
    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ' Only zeroes the value fields. The year and month are kept, and nothing is reloaded.
        Call ClearControl()
    End Sub

    ''' <summary>
    ''' Sends the period, all twenty box values (including any the user edited) and LoginUser to the
    ''' stored procedure ZENRATOR014B_EXEC.
    ''' </summary>
    Private Sub BtnProcess_Click(sender As Object, e As EventArgs) Handles BtnProcess.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            sqlconn.Open()

            Dim CMD As SqlCommand
            CMD = sqlconn.CreateCommand

            CMD.CommandType = CommandType.StoredProcedure
            CMD.CommandText = "[ZENRATOR014B_EXEC]"

            CMD.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            CMD.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)

            ' EditValue is passed as-is. AddWithValue infers the SQL type from its runtime type,
            ' so a DBNull from the deduction query is passed as DBNull.
            CMD.Parameters.AddWithValue("@S_CR_OPRC", Me.TbxS_CR_OPRC.EditValue)
            CMD.Parameters.AddWithValue("@S_EG_OPRC", Me.TbxS_EG_OPRC.EditValue)
            CMD.Parameters.AddWithValue("@S_GI_OPRC", Me.TbxS_GI_OPRC.EditValue)
            CMD.Parameters.AddWithValue("@S_HR_OPRC", Me.TbxS_HR_OPRC.EditValue)
            CMD.Parameters.AddWithValue("@S_OT_OPRC", Me.TbxS_OT_OPRC.EditValue)

            CMD.Parameters.AddWithValue("@O_CR_WT", Me.TbxO_CR_WT.EditValue)
            CMD.Parameters.AddWithValue("@O_EG_WT", Me.TbxO_EG_WT.EditValue)
            CMD.Parameters.AddWithValue("@O_GI_WT", Me.TbxO_GI_WT.EditValue)
            CMD.Parameters.AddWithValue("@O_HR_WT", Me.TbxO_HR_WT.EditValue)
            CMD.Parameters.AddWithValue("@O_OT_WT", Me.TbxO_OT_WT.EditValue)

            CMD.Parameters.AddWithValue("@O_CR_AMT", Me.TbxCR_AMT.EditValue)
            CMD.Parameters.AddWithValue("@O_EG_AMT", Me.TbxEG_AMT.EditValue)
            CMD.Parameters.AddWithValue("@O_GI_AMT", Me.TbxGI_AMT.EditValue)
            CMD.Parameters.AddWithValue("@O_HR_AMT", Me.TbxHR_AMT.EditValue)
            CMD.Parameters.AddWithValue("@O_OT_AMT", Me.TbxOT_AMT.EditValue)

            CMD.Parameters.AddWithValue("@DEDUCT_PCT1", Me.TbxDEDUCT_PCT1.EditValue)
            CMD.Parameters.AddWithValue("@DEDUCT_PCT2", Me.TbxDEDUCT_PCT2.EditValue)
            CMD.Parameters.AddWithValue("@DEDUCT_BAHT", Me.TbxDEDUCT_BAHTS.EditValue)

            CMD.Parameters.AddWithValue("@USER_ID", LoginUser)

            CMD.ExecuteNonQuery()

            ' Shown only when ExecuteNonQuery returns without an exception.
            MsgBox("ประมวลผลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on failure, so the wait cursor is always removed and the shared
            ' connection closed.
            Me.Cursor = Cursors.Default
            sqlconn.Close()
        End Try
    End Sub
End Class
