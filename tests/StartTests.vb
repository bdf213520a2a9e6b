Imports Xunit

''' <summary>The program's start: the settings file and the login against CS_USER.</summary>
Public Class StartTests

    <Fact>
    Public Sub IniFile_ReadsKeysOfItsSectionOnly()
        Dim Path As String = IO.Path.GetTempFileName()
        ' The file mixes a comment line, a lowercase key with spaces around "=", and two sections.
        IO.File.WriteAllText(Path, "[GENERAL]" & vbLf & "DATABASE_COUNT=2" & vbLf & "; comment" & vbLf & "[DATABASE_01]" & vbLf & "datasource = 127.0.0.1" & vbLf)
        Dim Ini As New JALTETRA.IniFile(Path)
        Assert.True(Ini.IsCFGFileExit())
        ' Section and key are matched regardless of case, and the spaces around the value are
        ' dropped.
        Assert.Equal("127.0.0.1", Ini.GetString("database_01", "DATASOURCE", "XXX"))
        ' A key that exists only in another section is not found, so the default comes back.
        Assert.Equal("XXX", Ini.GetString("GENERAL", "DATASOURCE", "XXX"))
        Assert.False(New JALTETRA.IniFile(Path & ".none").IsCFGFileExit())
    End Sub

    <Fact>
    Public Sub Login_SeededUserGetsIn_WrongPasswordAndEmptyIdAreRefused()
        UseFirstServer()
        Dim F As New JALTETRA.loginForm()
        F.Show()
        ' Earlier tests may leave AuthenStatus True, so it is cleared here to make each attempt's
        ' outcome visible.
        JALTETRA.Configuration.AuthenStatus = False

        F.TbxUser.Text = ""
        AnswerMessages(Sub() F.BtnLogin.PerformClick())
        ' An empty user ID is refused with a message before any password check.
        Assert.Contains("user ID", Messages(0))
        Assert.False(JALTETRA.Configuration.AuthenStatus)

        F.TbxUser.Text = "ADMIN"
        F.TbxPassword.Text = "wrong"
        AnswerMessages(Sub() F.BtnLogin.PerformClick())
        ' A wrong password gives exactly one message box and leaves AuthenStatus False.
        Assert.Single(Messages)
        Assert.False(JALTETRA.Configuration.AuthenStatus)

        F.TbxPassword.Text = "admin"
        AnswerMessages(Sub() F.BtnLogin.PerformClick())
        Assert.Empty(Messages)
        Assert.True(JALTETRA.Configuration.AuthenStatus)
        ' A successful login raises no message, sets AuthenStatus and records the user ID as
        ' LoginUser.
        Assert.Equal("ADMIN", JALTETRA.Configuration.LoginUser)
    End Sub

    <Fact>
    Public Sub MainWindow_AfterLoginShowsWholeMenuAndStatusCaption()
        JALTETRA.Configuration.LoginUser = "ADMIN"
        Dim M As JALTETRA.MainMenu = OpenMainWindow()
        Assert.True(M.Visible)
        ' The status caption is built from LoginUser and the settings UseFirstServer loaded. Only
        ' its start is compared.
        Assert.StartsWith("User ID : ADMIN, Database : ALVINOR_SRI, Server : 127.0.0.1", M.BarInfo.Caption)
        Assert.True(M.Controls.OfType(Of MenuStrip)().First().Items.Count >= 5)
        M.Close()
    End Sub
End Class
