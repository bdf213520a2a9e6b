' Loads eight figures for one year and month from CS_RM_FG_WEIGHT_AMOUNT into editors. The user
' can adjust them and then send them, with the period and the login user, to the ZENRATOR012B_EXEC
' stored procedure. On load the period defaults to the current year and month, the editors are
' zeroed, and the data is read. Leaving either period box repeats that zero-then-read cycle. All
' database work shares one connection field, which each routine opens and then closes in Finally.
Imports System.Data.SqlClient
Public Class ZENRATOR012B
    ''' <summary>
    ''' One connection shared by LoadData and BtnProcess_Click. Opening it while it is already open
    ''' would throw, so each user closes it in its Finally block.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
    Private Sub InitControl()
        TbxYEAR.Text = Date.Now.Year.ToString
        TbxMONTH.Text = Date.Now.Month.ToString
    End Sub
    ''' <summary>
    ''' LoadData only writes editors when a row is found, so zeroing first makes a period with no
    ''' data show zeros instead of the previous period's values.
    ''' </summary>
    Private Sub ClearControl()
        TbxCR_OPRC.EditValue = 0
        TbxEG_OPRC.EditValue = 0
        TbxHR_OPRC.EditValue = 0
        TbxOT_OPRC.EditValue = 0
        TbxCR_WT.EditValue = 0
        TbxEG_WT.EditValue = 0
        TbxHR_WT.EditValue = 0
        TbxOT_WT.EditValue = 0
    End Sub

    ''' <summary>
    ''' Runs two separate queries: the _OPRC columns come from the ITEM '1' row and the _WT columns
    ''' from the ITEM '90' row, both with MAT_TYPE '2'. Only the first row of each result is read,
    ''' and a missing row leaves the editors as they were.
    ''' </summary>
    Private Sub LoadData()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT CR_OPRC,EG_OPRC,HR_OPRC,OT_OPRC " & _
                                 " FROM CS_RM_FG_WEIGHT_AMOUNT " & _
                                 " WHERE [YEAR] = @YEAR " & _
                                 " AND [MONTH] = @MONTH " & _
                                 " AND MAT_TYPE = '2' " & _
                                 " AND ITEM = '1' "
            ' AddWithValue sends the trimmed text as a string parameter, so the server converts it
            ' to the YEAR and MONTH column types.
            sqlcmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            Dim sqlReader As SqlDataReader
            sqlReader = sqlcmd.ExecuteReader
            If sqlReader.Read Then
                TbxCR_OPRC.EditValue = sqlReader.Item("CR_OPRC")
                TbxEG_OPRC.EditValue = sqlReader.Item("EG_OPRC")
                TbxHR_OPRC.EditValue = sqlReader.Item("HR_OPRC")
                TbxOT_OPRC.EditValue = sqlReader.Item("OT_OPRC")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Exit Sub skips the weight query once the first query fails, and Finally still closes
            ' the connection before returning.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT CR_WT,EG_WT,HR_WT,OT_WT " & _
                                 " FROM CS_RM_FG_WEIGHT_AMOUNT " & _
                                 " WHERE [YEAR] = @YEAR " & _
                                 " AND [MONTH] = @MONTH " & _
                                 " AND MAT_TYPE = '2' " & _
                                 " AND ITEM = '90' "
            sqlcmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            Dim sqlReader As SqlDataReader
            sqlReader = sqlcmd.ExecuteReader
            ' Fills the four weight editors in the same way, from the first ITEM '90' row only.
            If sqlReader.Read Then
                TbxCR_WT.EditValue = sqlReader.Item("CR_WT")
                TbxEG_WT.EditValue = sqlReader.Item("EG_WT")
                TbxHR_WT.EditValue = sqlReader.Item("HR_WT")
                TbxOT_WT.EditValue = sqlReader.Item("OT_WT")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Turns skinning off in the designer so the form renders there without the runtime skin.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then
            Return False
        Else
            Return True
        End If
    End Function
    Private Sub ZENRATOR012B_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's main-menu entry so it can be opened again.
        MainMenu.mnuZENRATOR012B.Enabled = True
    End Sub

    Private Sub ZENRATOR012B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
        LoadData()
    End Sub

    Private Sub TbxYEAR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxYEAR.Leave
        ClearControl()
        ' VB's And evaluates both sides. Data is reloaded only when both period boxes hold text;
        ' otherwise the editors stay at zero.
        If TbxYEAR.Text.Trim <> "" And TbxMONTH.Text.Trim <> "" Then
            LoadData()
        End If
    End Sub

    Private Sub TbxMONTH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMONTH.Leave
        ClearControl()
        If TbxYEAR.Text.Trim <> "" And TbxMONTH.Text.Trim <> "" Then
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Only zeroes the editors; nothing is written to the database.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[ZENRATOR012B_EXEC]"
            sqlcmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            ' Passes the editor values as they are, so the procedure receives the current,
            ' possibly user-edited figures rather than freshly read ones.
            sqlcmd.Parameters.AddWithValue("@S_CR_OPRC", TbxCR_OPRC.EditValue)
            sqlcmd.Parameters.AddWithValue("@S_EG_OPRC", TbxEG_OPRC.EditValue)
            sqlcmd.Parameters.AddWithValue("@S_HR_OPRC", TbxHR_OPRC.EditValue)
            sqlcmd.Parameters.AddWithValue("@S_OT_OPRC", TbxOT_OPRC.EditValue)
            sqlcmd.Parameters.AddWithValue("@O_CR_WT", TbxCR_WT.EditValue)
            sqlcmd.Parameters.AddWithValue("@O_EG_WT", TbxEG_WT.EditValue)
            sqlcmd.Parameters.AddWithValue("@O_HR_WT", TbxHR_WT.EditValue)
            sqlcmd.Parameters.AddWithValue("@O_OT_WT", TbxOT_WT.EditValue)
            sqlcmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()

            ' Reached only if ExecuteNonQuery returns without an exception; any error shows its
            ' message instead, and Finally restores the cursor and closes the connection.
            MsgBox("ประมวลผลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            sqlconn.Close()
        End Try
    End Sub
End Class
