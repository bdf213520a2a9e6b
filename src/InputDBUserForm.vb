Imports System
Imports System.Math
Imports System.Data.SqlClient

Public Class InputDBUserForm

    ''' <summary>
    ''' The connection string is read once, when the form is created, so ConfigLoader must have set
    ''' the CF fields before then; the same connection is opened and closed around each operation.
    ''' </summary>
    Private sqlconn As SqlConnection = New SqlConnection(GetSqlConnString())


    ''' <summary>
    ''' Returns True only when a CS_USER row matches both the ID and the password, and in that case
    ''' copies that row into the shared Login fields; errors are shown and yield False.
    ''' </summary>
    Private Function IsExist(ByVal ID As String, ByVal Pwd As String) As Boolean
        Dim Ret As Boolean = False
        Try
            sqlconn.Open()

            Dim scm As SqlCommand = sqlconn.CreateCommand()
            Dim LoginSqlCom As String = "SELECT [ID], [NAME], LEVEL, GL_LEVEL, " & _
                                        "MANAGER_FLAG, ACCOUNT_FLAG, GROUP_ID, DOMAIN_USER, DEP, EDIT_ASSET_STATUS " & _
                                        " FROM CS_USER WHERE ID = @ID AND PASSWORD = @PASSWORD "
            scm.CommandText = LoginSqlCom
            scm.Parameters.AddWithValue("@ID", ID)
            scm.Parameters.AddWithValue("@PASSWORD", Pwd)

            Dim dr As SqlDataReader = scm.ExecuteReader()
            If dr.Read Then
                Ret = True
                LoginUser = ID
                LoginName = dr("NAME").ToString()
                LoginLevel = dr("LEVEL").ToString()
                LoginManagerFlag = dr("MANAGER_FLAG").ToString()
                LoginAccountFlag = dr("ACCOUNT_FLAG").ToString()
                LoginUserGroup = dr("GROUP_ID").ToString()
                UserDEP = dr("DEP").ToString()
                LoginEditDepreStatus = dr("EDIT_ASSET_STATUS").ToString()
            Else
                Ret = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return Ret
    End Function

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        End
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click


        ' The same trimmed ID is used for both the check and the update, so surrounding spaces
        ' never reach the database.
        If IsExist(TbxUser.Text.Trim, TbxPassword.Text.Trim) Then
            Dim Complete As Boolean = False
            Try
                sqlconn.Open()

                Dim scm As SqlCommand = sqlconn.CreateCommand()

                scm.CommandText = "UPDATE CS_USER SET DOMAIN_USER = @DOMAIN_USER WHERE [ID] = @ID"
                scm.Parameters.AddWithValue("@DOMAIN_USER", Configuration.DomainUser)
                scm.Parameters.AddWithValue("@ID", TbxUser.Text.Trim)
                scm.ExecuteNonQuery()
                Complete = True
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' The form closes only after the update has succeeded; after a failure it stays open
            ' so the user can try again.
            If Complete Then
                MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
                Me.Close()
            End If

        Else
            ' A failed login clears only the password box and returns focus to the user box,
            ' keeping the typed ID.
            MessageBox.Show("ชื่อผู้ใช้หรือรหัสผ่านไม่ถูกต้อง")
            TbxUser.Focus()
            TbxPassword.Text = ""
            Exit Sub
        End If


    End Sub
End Class
