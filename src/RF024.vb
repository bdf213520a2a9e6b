' Runs the UPDATE_CREDIT_BALANCE stored procedure when Save is clicked, showing completion or the
' error message in a message box; closing the form re-enables its main-menu item.
Imports System.Data.SqlClient
Imports CrystalDecisions
Public Class RF024
    ''' <summary>
    ''' Shared by every Save click, so it is closed in Finally to let the next click reopen it.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[UPDATE_CREDIT_BALANCE]"
            cmd.ExecuteNonQuery()
            MsgBox("UPDATE CREDIT BALANCE COMPLETED")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    Private Sub RF024_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuRF024.Enabled = True
    End Sub

    Private Sub RF024_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
