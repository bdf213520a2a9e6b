Imports System.Data.SqlClient

''' <summary>
''' Checks the user ID and password against CS_USER on the chosen server. Only a matching row
''' fills the Login* settings and sets AuthenStatus; Cancel leaves AuthenStatus False.
''' </summary>
Public Class loginForm

    Private Sub BtnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogin.Click
        ' A blank or all-space user ID is refused before any connection opens; a blank password is
        ' still sent.
        If TbxUser.Text.Trim = "" Then
            MsgBox("Please enter the user ID.")
            TbxUser.Focus()
            Exit Sub
        End If
        Dim cnn As New SqlConnection(GetSqlConnString())
        Try
            cnn.Open()
            Dim scm As SqlCommand = cnn.CreateCommand()
            scm.CommandText = "SELECT [ID], [NAME], [LEVEL], GL_LEVEL, MANAGER_FLAG, ACCOUNT_FLAG, GROUP_ID, DEP, EDIT_ASSET_STATUS " & _
                              "FROM CS_USER WHERE [ID] = @ID AND PASSWORD = @PASSWORD"
            ' Both inputs are trimmed and sent as SQL parameters rather than joined into the text,
            ' so a password is compared without its outer spaces.
            scm.Parameters.AddWithValue("@ID", TbxUser.Text.Trim)
            scm.Parameters.AddWithValue("@PASSWORD", TbxPassword.Text.Trim)
            Dim dr As SqlDataReader = scm.ExecuteReader()
            ' Only the first matching row is read; with no match, AuthenStatus is left as it was
            ' and the Login* values keep their previous contents.
            If dr.Read() Then
                LoginUser = dr("ID").ToString()
                LoginName = dr("NAME").ToString()
                LoginLevel = dr("LEVEL").ToString()
                LoginManagerFlag = dr("MANAGER_FLAG").ToString()
                LoginAccountFlag = dr("ACCOUNT_FLAG").ToString()
                LoginUserGroup = dr("GROUP_ID").ToString()
                UserDEP = dr("DEP").ToString()
                LoginEditDepreStatus = dr("EDIT_ASSET_STATUS").ToString()
                AuthenStatus = True
            End If
            dr.Close()
        Catch ex As Exception
            ' On a connection or query error the message is shown and the form stays open; Finally
            ' still closes the connection.
            MsgBox(ex.Message)
            Exit Sub
        Finally
            cnn.Close()
        End Try

        If AuthenStatus Then
            Me.Close()
        Else
            MsgBox("ชื่อผู้ใช้หรือรหัสผ่านไม่ถูกต้อง")
            ' Only the password is cleared, so the user ID stays for the next try.
            TbxPassword.Text = ""
            TbxPassword.Focus()
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub
End Class
