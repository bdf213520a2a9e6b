Public Class PF005
    ''' <summary>
    ''' Every method below opens this one connection and closes it in its Finally block, as in RF003.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString())

#Region "Control"
    ''' <summary>
    ''' Blanks every field of the coil. The Pack No box itself is left alone, as RF003 leaves its code.
    ''' </summary>
    Private Sub ClearControl()
        For Each ctl As Control In GroupControl2.Controls
            If TypeOf ctl Is DevExpress.XtraEditors.CheckEdit Then
                CType(ctl, DevExpress.XtraEditors.CheckEdit).Checked = False
            ElseIf TypeOf ctl Is DevExpress.XtraEditors.TextEdit Then
                ctl.Text = ""
            End If
        Next
        ChkCANCEL.Checked = False
    End Sub

    ''' <summary>
    ''' Shows the pack whose PACK_NO is typed. Each text box is named Tbx + the column it shows, so the
    ''' row is copied column by column. Returns False when no pack has that number.
    ''' </summary>
    Private Function LoadDetail() As Boolean
        Dim Found As Boolean = False
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Style 103 shows the dates as dd/mm/yyyy, as the other screens do.
            Cmd.CommandText = " SELECT FG.PACK_NO, FG.MAT_NO, FG.MAT_CODE, M.MAT_SPEC, FG.SIZE, FG.PART_CODE, FG.CONTRACT_NO " & _
                              " , FG.CUST_CODE, FG.NEW_SPEC, FG.NEW_SIZE, CONVERT(VARCHAR(10), FG.IN_DATE, 103) IN_DATE " & _
                              " , FG.IN_QTY, FG.IN_WT, FG.REMAIN_QTY, FG.REMAIN_WT, FG.WH_CODE, FG.OUT_NO, FG.OUT_FLAG, FG.OUT_MC " & _
                              " , FG.MATERIAL_COST, FG.CHGSPEC_FLAG, FG.CONSIGN_FLAG, FG.CANCEL_FLAG " & _
                              " FROM CS_FINISH_GOODS FG LEFT JOIN CS_MATERIAL M ON FG.MAT_CODE = M.MAT_CODE " & _
                              " WHERE FG.PACK_NO = @PACK_NO "
            Cmd.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)
            Dim Rdr As SqlClient.SqlDataReader = Cmd.ExecuteReader
            If Rdr.Read Then
                Found = True
                TbxPACK_NO.Text = Rdr("PACK_NO").ToString
                For i As Integer = 0 To Rdr.FieldCount - 1
                    Dim ctl() As Control = GroupControl2.Controls.Find("Tbx" & Rdr.GetName(i), False)
                    If ctl.Length > 0 Then ctl(0).Text = Rdr(i).ToString
                Next
                ' "*" marks a set flag, as everywhere in the program.
                ChkCHGSPEC_FLAG.Checked = (Rdr("CHGSPEC_FLAG").ToString = "*")
                ChkCONSIGN_FLAG.Checked = (Rdr("CONSIGN_FLAG").ToString = "*")
                ChkCANCEL.Checked = (Rdr("CANCEL_FLAG").ToString = "*")
            End If
        Catch ex As Exception
            MsgBox([ex].Message)
        Finally
            sqlconn.Close()
        End Try
        Return Found
    End Function
#End Region

#Region "Handle"
    Protected Overrides Function GetAllowSkin() As Boolean
        If DesignMode Then Return False
        Return True
    End Function
#End Region

#Region "FormEvent"
    Private Sub PF005_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The menu entry for this screen is turned back on once the form closes.
        MainMenu.mnuPF005.Enabled = True
    End Sub

    Private Sub PF005_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxPACK_NO.InitControl(sqlconn, "PACK_NO", "CS_FINISH_GOODS")
        ClearControl()
    End Sub

    Private Sub TbxPACK_NO_KeyChange(ByVal key As String) Handles TbxPACK_NO.KeyChange
        ' A blank number leaves the form cleared. Otherwise the stored pack is shown.
        ClearControl()
        If TbxPACK_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxPACK_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPACK_NO.Leave
        ClearControl()
        If TbxPACK_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub BtnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFind.Click
        ClearControl()
        If TbxPACK_NO.Text.Trim = "" Then
            MsgBox("Please Fill [Pack No] Before Find.")
            TbxPACK_NO.Focus()
            Exit Sub
        End If
        If Not LoadDetail() Then
            MsgBox("Pack No [" & TbxPACK_NO.Text.Trim & "] Not Found.")
            TbxPACK_NO.Focus()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPACK_NO.Text = ""
        TbxPACK_NO.Focus()
    End Sub
#End Region

End Class
