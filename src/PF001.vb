Public Class PF001
    ''' <summary>
    ''' Every method below opens this one connection and closes it in its Finally block, as in RF003.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString())

#Region "Control"
    ''' <summary>
    ''' Blanks every field of the coil. The Mat No box itself is left alone, as RF003 leaves its code.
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
    ''' Shows the coil whose MAT_NO is typed. Each text box is named Tbx + the column it shows, so the
    ''' row is copied column by column. Returns False when no coil has that number.
    ''' </summary>
    Private Function LoadDetail() As Boolean
        Dim Found As Boolean = False
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Style 103 shows the dates as dd/mm/yyyy, as the other screens do.
            Cmd.CommandText = " SELECT MC.MAT_NO, MC.MAT_CODE, M.MAT_SPEC, MC.SIZE, MC.CONTRACT_NO, MC.LC_NO, MC.HEAT_NO " & _
                              " , MC.IN_TYPE, MC.IN_FLAG, CONVERT(VARCHAR(10), MC.IN_DATE, 103) IN_DATE " & _
                              " , CONVERT(VARCHAR(10), MC.WL_DATE, 103) WL_DATE, MC.IN_QTY, MC.IN_WT, MC.MATERIAL_COST " & _
                              " , MC.CONSIGN_FLAG, MC.CANCEL_FLAG " & _
                              " FROM CS_MOTHER_COIL MC LEFT JOIN CS_MATERIAL M ON MC.MAT_CODE = M.MAT_CODE " & _
                              " WHERE MC.MAT_NO = @MAT_NO "
            Cmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            Dim Rdr As SqlClient.SqlDataReader = Cmd.ExecuteReader
            If Rdr.Read Then
                Found = True
                TbxMAT_NO.Text = Rdr("MAT_NO").ToString
                For i As Integer = 0 To Rdr.FieldCount - 1
                    Dim ctl() As Control = GroupControl2.Controls.Find("Tbx" & Rdr.GetName(i), False)
                    If ctl.Length > 0 Then ctl(0).Text = Rdr(i).ToString
                Next
                ' "*" marks a set flag, as everywhere in the program.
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
    Private Sub PF001_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The menu entry for this screen is turned back on once the form closes.
        MainMenu.mnuPF001.Enabled = True
    End Sub

    Private Sub PF001_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxMAT_NO.InitControl(sqlconn, "MAT_NO", "CS_MOTHER_COIL")
        ClearControl()
    End Sub

    Private Sub TbxMAT_NO_KeyChange(ByVal key As String) Handles TbxMAT_NO.KeyChange
        ' A blank number leaves the form cleared. Otherwise the stored coil is shown.
        ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxMAT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_NO.Leave
        ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub BtnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFind.Click
        ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then
            MsgBox("Please Fill [Mat No] Before Find.")
            TbxMAT_NO.Focus()
            Exit Sub
        End If
        If Not LoadDetail() Then
            MsgBox("Mat No [" & TbxMAT_NO.Text.Trim & "] Not Found.")
            TbxMAT_NO.Focus()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxMAT_NO.Text = ""
        TbxMAT_NO.Focus()
    End Sub
#End Region

End Class
