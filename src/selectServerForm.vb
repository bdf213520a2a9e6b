''' <summary>
''' Runs before login and picks the database server from CFG_MULTISERVER.INI. When the settings'
''' auto-select finds exactly one [DATABASE_nn] for this machine, ConfigLoader has already filled the
''' CF* settings and the list is skipped; otherwise the user picks one. Then the login follows.
''' </summary>
Public Class selectServerForm

    Private CFGFile As IniFile
    Private AutoSelected As Boolean = False

    Private Sub selectServerForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Matches As ArrayList = ConfigLoader(MainMenu.INIPATH)
        CFGFile = New IniFile(MainMenu.INIPATH)
        If Matches.Count = 1 Then
            AutoSelected = True
            Exit Sub
        End If
        CboServer.Properties.Items.Clear()
        Dim Count As Integer = Val(CFGFile.GetString("GENERAL", "DATABASE_COUNT", "5"))
        For i As Integer = 1 To Count
            CboServer.Properties.Items.Add(i.ToString("00") & " : " & CFGFile.GetString("DATABASE_" & i.ToString("00"), "DESCRIPTION", "") & _
                " (" & CFGFile.GetString("DATABASE_" & i.ToString("00"), "DATASOURCE", "") & ")")
        Next
        If CboServer.Properties.Items.Count > 0 Then CboServer.SelectedIndex = 0
    End Sub

    Private Sub selectServerForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If AutoSelected Then
            SetDomainUser()
            Me.Hide()
            OpenLogin()
        End If
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        If CboServer.SelectedIndex < 0 Then
            MsgBox("Please select a database server.")
            Exit Sub
        End If
        Dim Section As String = "DATABASE_" & (CboServer.SelectedIndex + 1).ToString("00")
        CFDescription = CFGFile.GetString(Section, "DESCRIPTION", "")
        CFDataSource = CFGFile.GetString(Section, "DATASOURCE", "XXX")
        CFDatabase = CFGFile.GetString(Section, "DATABASE_FACTORY", "XXX")
        CFAccountDatabase = CFGFile.GetString(Section, "DATABASE_ACCOUNT", "XXX")
        CFGLDatabase = CFGFile.GetString(Section, "DATABASE_GL", "XXX")
        CFUser = CFGFile.GetString(Section, "SQLUSER", "XXX")
        CFPasswd = "YOUR_SQL_PASSWORD"
        UseDomain = CFGFile.GetString(Section, "USE_DOMAIN", "FALSE").ToUpper = "TRUE"
        If UseDomain Then
            DomainName = CFGFile.GetString(Section, "DOMAIN_NAME", "CS")
            DomainServer = CFGFile.GetString(Section, "DOMAIN_SERVER", "CS")
        End If
        SetDomainUser()
        Me.Hide()
        OpenLogin()
    End Sub

    ''' <summary>With domain login on, the Windows account is the one MainMenu looks up in CS_USER.</summary>
    Private Sub SetDomainUser()
        If UseDomain Then DomainUser = DomainName & "\" & Environment.UserName
    End Sub

    Private Sub OpenLogin()
        loginForm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub
End Class
