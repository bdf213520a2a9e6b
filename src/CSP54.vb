' Lets a user run two machine-cost stored procedures and view a report for a chosen month and
' year. On load, the form fills the process and machine month/year boxes from the first row of
' cs_acdate with process_type '1', and leaves the report parameter boxes blank. Every database
' handler shares the one connection field. Each handler opens it at the start of its Try and
' closes it in Finally, so one command runs on it at a time. Month and year go as text straight
' from the boxes into the procedure and report parameters.
Imports System
Imports System.Linq
Imports System.Data
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class CSP54
    ''' <summary>
    ''' Created once per form with the GL connection string, then opened and closed by each handler
    ''' instead of staying open.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(Configuration.GetGLSqlConnString)

    Private Sub ClearControl()
        TbxProcessMonth.Text = ""
        TbxProcessYear.Text = ""
        TbxMachineMonth.Text = ""
        TbxMachineYear.Text = ""

        TbxParamMonth.Text = ""
        TbxParamYear.Text = ""
    End Sub

    Private Function GetBranchCode() As String
        Select Case Configuration.CFGLDatabase
            Case "CS_GL_SRI"
                Return "0"
            Case "CS_GL_WELLGROW"
                Return "1"
            Case "CS_GL_BLANKING"
                Return "2"
            Case "CS_GL_BRIVAVIO"
                Return "4"
            Case "CS_GL_BOI"
                Return "5"
            Case Else
                Return ""
        End Select
    End Function

    Private Sub CSP54_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the menu item back on when this form closes.
        MainMenu.mnuCSP54.Enabled = True
    End Sub

    Private Sub CSP54_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearControl()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " select month(bdate) [month], year(bdate) [year] " & _
            "from cs_acdate where process_type = '1' "

            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            ' Only the first row is used. If no row matches, the boxes stay empty as cleared
            ' above, and the Process and Get buttons then refuse to run until the user types
            ' values.
            If dr.Read Then
                TbxProcessYear.Text = dr("YEAR").ToString
                TbxProcessMonth.Text = dr("MONTH").ToString
                TbxMachineYear.Text = dr("YEAR").ToString
                TbxMachineMonth.Text = dr("MONTH").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        ' Only checks for empty text, so a value that is not a number still reaches the procedure.
        If TbxProcessMonth.Text = "" Or TbxProcessYear.Text = "" Then
            MsgBox("กรุณากรอก Process Month และ Process Year ให้ครบถ้วนก่อน")
            Return
        End If

        Dim strBranchCode = ""
        strBranchCode = GetBranchCode()

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            ' The timeout is raised to 6000 seconds for this per-branch run, while the all-branch
            ' call below keeps the default.
            sqlcmd.CommandTimeout = 6000
            sqlcmd.CommandText = "[GL_MACHINE_COST_EXEC2]"
            sqlcmd.Parameters.AddWithValue("@YEAR", TbxProcessYear.Text)
            sqlcmd.Parameters.AddWithValue("@MONTH", TbxProcessMonth.Text)
            sqlcmd.Parameters.AddWithValue("@BRANCH", strBranchCode)
            sqlcmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)


            sqlcmd.ExecuteNonQuery()
            MsgBox("ประมวลผลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGet.Click
        If TbxMachineMonth.Text = "" Or TbxMachineYear.Text = "" Then
            MsgBox("กรุณากรอก Machine Month และ Machine Year ให้ครบถ้วนก่อน")
            Return
        End If

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            ' Unlike the process call, this one sends no branch or user, only year and month.
            sqlcmd.CommandText = "[GL_MACHINE_COST_ALL_BRANCH]"
            sqlcmd.Parameters.AddWithValue("@YEAR", TbxMachineYear.Text)
            sqlcmd.Parameters.AddWithValue("@MONTH", TbxMachineMonth.Text)

            sqlcmd.ExecuteNonQuery()
            MsgBox("ประมวลผลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnClearProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearProcess.Click
        TbxProcessMonth.Text = ""
        TbxProcessYear.Text = ""
    End Sub
    Private Sub BtnClearMachine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearMachine.Click
        TbxMachineMonth.Text = ""
        TbxMachineYear.Text = ""
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        If TbxParamMonth.Text = "" Or TbxParamYear.Text = "" Then
            MsgBox("กรุณากรอก Parameter Month และ Parameter Year ให้ครบถ้วนก่อน")
            Return
        End If

        ' Builds a new report instance on each click, then gives it YEAR and MONTH before showing
        ' it.
        ReportView1.InitReport(New CSR092)

        ReportView1.AddParameterWithValue("YEAR", TbxParamYear.Text)
        ReportView1.AddParameterWithValue("MONTH", TbxParamMonth.Text)

        ReportView1.ViewReport()

    End Sub

End Class
