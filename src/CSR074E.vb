' Loads the period of the cs_acdate row with process_type '1' into the year and month boxes when
' the form opens, then runs one of two stored procedures for the period in those boxes. Process
' runs CSR074_EXEC for the branch from GetBranchCodeCSR074E; Process All runs CSR074_ALL_EXEC with
' no branch. Every handler opens the one shared connection and closes it in Finally. Closing the
' form re-enables its main menu entry.
Imports System.Data.SqlClient
Public Class CSR074E
    ''' <summary>
    ''' Because each handler closes this connection in Finally, it is closed again before the next
    ''' handler opens it.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
    Private Sub CSR074E_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuCSR074E.Enabled = True
    End Sub

    Private Sub CSR074E_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            ' Only YEAR and MONTH are read, from the first row; if no row matches, the boxes keep
            ' their previous text.
            sqlCmd.CommandText = " select convert(varchar(10), bdate, 103) bdate, convert(varchar(10), edate, 103) edate, MONTH(BDATE) [MONTH], YEAR(BDATE) [YEAR] from cs_acdate where process_type = '1' "
            Dim Rd = sqlCmd.ExecuteReader
            If Rd.Read() Then
                TbxYEAR.Text = Rd("YEAR").ToString
                TbxMONTH.Text = Rd("MONTH").ToString
            End If
            Rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub BtnProcess_Click(sender As System.Object, e As System.EventArgs) Handles BtnProcess.Click
        ' A box holding only spaces passes this check, and Trim then sends an empty string.
        If TbxMONTH.Text = "" Or TbxYEAR.Text = "" Then
            MsgBox("กรุณากรอก [MONTH] และ [YEAR] ให้ครบถ้วนก่อน")
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            sqlCmd.CommandType = CommandType.StoredProcedure
            ' Timeout is in seconds, so 6000 allows 100 minutes before the call fails into the
            ' Catch.
            sqlCmd.CommandTimeout = 6000
            sqlCmd.CommandText = "[CSR074_EXEC]"
            sqlCmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@BRANCH", GetBranchCodeCSR074E)
            sqlCmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            sqlCmd.ExecuteNonQuery()
            MsgBox("ประมวลผลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnProcessAll_Click(sender As System.Object, e As System.EventArgs) Handles BtnProcessAll.Click
        If TbxMONTH.Text = "" Or TbxYEAR.Text = "" Then
            MsgBox("กรุณากรอก [MONTH] และ [YEAR] ให้ครบถ้วนก่อน")
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandTimeout = 6000
            sqlCmd.CommandText = "[CSR074_ALL_EXEC]"
            sqlCmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            ' Unlike the single-branch run, no @BRANCH parameter is passed.
            sqlCmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            sqlCmd.ExecuteNonQuery()
            MsgBox("ประมวลผลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
End Class
