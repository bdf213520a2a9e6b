' Runs the stored procedure CSR45_EXEC for a year the user enters, which defaults to the current
' year. The Process button asks for Yes/No confirmation, opens the shared connection, runs the
' procedure and reports success or the exception message. Closing the form re-enables its main
' menu entry.
Imports System.Data.SqlClient

Public Class CSR45

    ''' <summary>
    ''' One connection serves every click; it is opened inside Try and closed in Finally.
    ''' </summary>
    Private sqlconn As SqlConnection = New SqlConnection(Configuration.GetAccountSqlConnString())

    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub CSR45_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuCSR45.Enabled = True
    End Sub

    Private Sub CSR45_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxYEAR.Text = DateTime.Now.Year.ToString(New System.Globalization.CultureInfo("en-US"))

        TbxYEAR.Focus()
    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        ' Button2 makes No the default, so pressing Enter cancels.
        If MessageBox.Show("ต้องการดำเนินการใช่หรือไม่?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Try
                Me.Cursor = Cursors.WaitCursor
                sqlconn.Open()

                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand()
                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.CommandText = "[CSR45_EXEC]"
                ' The year is sent as trimmed text, not parsed here.
                sqlcomm.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                ' 3600 seconds is one hour.
                sqlcomm.CommandTimeout = 3600
                sqlcomm.ExecuteNonQuery()

                Me.Cursor = Cursors.Default
                MsgBox("ดำเนินการเรียบร้อยแล้ว")

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                Me.Cursor = Cursors.Default
                sqlconn.Close()
            End Try
        End If
    End Sub
End Class
