Imports System.Data.SqlClient

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: points the program's settings at the SQL Server stand-in that scripts/test.sh
''' starts, and answers the message boxes a screen shows, keeping their texts.
''' </summary>
Public Module TestSupport
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>Fills the CF* settings from CFG_MULTISERVER.INI's first server, as the server choice does.</summary>
    Public Sub UseFirstServer()
        Dim Ini As New JALTETRA.IniFile("CFG_MULTISERVER.INI")
        JALTETRA.Configuration.CFDataSource = Ini.GetString("DATABASE_01", "DATASOURCE", "")
        Dim Port As String = Environment.GetEnvironmentVariable("JALTETRA_SQL_PORT")
        If Not String.IsNullOrEmpty(Port) AndAlso Port <> "1433" Then JALTETRA.Configuration.CFDataSource &= "," & Port
        JALTETRA.Configuration.CFDatabase = Ini.GetString("DATABASE_01", "DATABASE_FACTORY", "")
        JALTETRA.Configuration.CFAccountDatabase = Ini.GetString("DATABASE_01", "DATABASE_ACCOUNT", "")
        JALTETRA.Configuration.CFGLDatabase = Ini.GetString("DATABASE_01", "DATABASE_GL", "")
        JALTETRA.Configuration.CFUser = Ini.GetString("DATABASE_01", "SQLUSER", "")
        JALTETRA.Configuration.CFPasswd = "YOUR_SQL_PASSWORD"
        JALTETRA.Configuration.LoginUser = "ADMIN"
    End Sub

    ''' <summary>Runs one statement on the account catalog with @p0.. parameters; returns the first table.</summary>
    Public Function Query(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
        Using cnn As New SqlConnection(JALTETRA.Configuration.GetAccountSqlConnString())
            Dim cmd As New SqlCommand(Sql, cnn)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(Values(i), DBNull.Value))
            Next
            Dim dt As New DataTable()
            Using da As New SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

    ''' <summary>
    ''' The main window as the start opens it after a login (AuthenStatus set), the server choice
    ''' answered with Cancel so the settings stay as UseFirstServer made them.
    ''' </summary>
    Public Function OpenMainWindow() As JALTETRA.MainMenu
        UseFirstServer()
        JALTETRA.Configuration.AuthenStatus = True
        Dim M As JALTETRA.MainMenu = JALTETRA.My.MyProject.Forms.MainMenu
        AnswerMessages(Sub() M.Show(), GetType(JALTETRA.selectServerForm))
        Return M
    End Function

    ''' <summary>
    ''' Runs Action while a timer closes every message box that opens, keeping its text in Messages.
    ''' </summary>
    Public Sub AnswerMessages(ByVal Action As Action)
        AnswerMessages(Action, Nothing)
    End Sub

    ''' <summary>As AnswerMessages, and also cancels every dialog of type CloseType that opens.</summary>
    Public Sub AnswerMessages(ByVal Action As Action, ByVal CloseType As Type)
        Messages.Clear()
        Dim T As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If F.GetType().Name.Contains("MessageBox") Then
                                       Messages.Add(String.Join(" ", F.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                                   .Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(F)))))
                                       F.Close()
                                   ElseIf CloseType IsNot Nothing AndAlso CloseType.IsInstanceOfType(F) AndAlso F.Visible Then
                                       F.DialogResult = DialogResult.Cancel
                                   End If
                               Next
                           End Sub
        T.Start()
        Try
            Action()
        Finally
            T.Stop()
            T.Dispose()
        End Try
    End Sub
End Module
