' Runs a stored procedure for a chosen year and month and shows the rows it returns in a grid. On
' load, the year and month boxes are filled from the current date. Clear empties both boxes and
' the grid. Process requires both boxes to be filled, then passes them with the logged-in user to
' the procedure. Closing the form re-enables its menu entry.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Public Class CSP44

    ''' <summary>
    ''' Fill opens this shared connection when it is closed and closes it again afterwards, so no
    ''' explicit open is needed.
    ''' </summary>
    Dim sqlconn As New SqlConnection(CStr(Configuration.GetAccountSqlConnString))

    Protected Overrides Function GetAllowSkin() As Boolean
        If DesignMode Then Return False
        Return True
    End Function

    Private Sub CSP44_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuCSP44.Enabled = True
    End Sub

    Private Sub CSP44_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        TbxYEAR.Text = DateTime.Now.Year.ToString
        TbxMONTH.Text = DateTime.Now.Month.ToString

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        TbxYEAR.Text = ""
        TbxMONTH.Text = ""

        GridControl1.DataSource = Nothing

    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click

        ' Only empty text is rejected, so non-numeric input still reaches the procedure and any
        ' error lands in the catch.
        If TbxMONTH.Text = "" Then
            MsgBox("กรุณากรอก เดือน ก่อนสั่งดำเนินการ")
            TbxMONTH.Focus()
            Exit Sub
        End If

        If TbxYEAR.Text = "" Then
            MsgBox("กรุณากรอก ปี ก่อนสั่งดำเนินการ")
            TbxYEAR.Focus()
            Exit Sub
        End If


        Try

            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[CSP44_EXEC]"
            da.SelectCommand.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text)
            da.SelectCommand.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text)
            da.SelectCommand.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            Dim dt As New DataTable
            da.Fill(dt)

            GridControl1.DataSource = dt
            ' Grid columns are rebuilt from the returned table, because the result shape comes
            ' from the procedure.
            GridView1.PopulateColumns()
            ' An empty result is still bound, so the grid shows no rows.
            If dt.Rows.Count > 0 Then
                MsgBox("ดำเนินการเรียบร้อยแล้ว")
            Else
                MsgBox("ไม่มีผลลัพธ์")
            End If

        Catch ex As Exception
            ' If Fill throws, the grid keeps its previous data.
            MsgBox(ex.Message)
        End Try


    End Sub
End Class
