Imports System.Net
Imports System.Net.Sockets


''' <summary>
''' Module-level fields shared across the program: ConfigLoader fills the CF fields, the three
''' connection string functions read them, and the login form fills the Login fields, so connection
''' strings are only meaningful after ConfigLoader has loaded exactly one database section.
''' </summary>
Module Configuration
    Public CFDescription As String
    Public CFDataSource As String
    Public CFDatabase As String
    Public CFAccountDatabase As String
    Public CFGLDatabase As String

    Public CFUser As String
    Public CFPasswd As String
    Public CF_ACC_BRANCH_CODE As String
    Public LoginUser As String
    Public LoginEditDepreStatus As String
    Public LoginName As String
    Public LoginLevel As String
    Public LoginManagerFlag As String
    Public LoginAccountFlag As String
    Public AuthenStatus As Boolean

    Public UserDEP As String
    Public LoginUserGroup As String

    Public UseDomain As Boolean
    Public DomainName As String = ""
    Public DomainServer As String = ""
    Public DomainUser As String = ""

    ''' <summary>
    ''' Returns the 1-based numbers of the DATABASE_nn sections whose IPFORMAT equals the first
    ''' three octets of a local IPv4 address. It returns an empty list when auto selection is off or
    ''' nothing matches, and it loads a section into the CF fields only when exactly one section
    ''' matches.
    ''' </summary>
    Function ConfigLoader(ByVal inipath As String) As ArrayList

        ' Resolving an empty host name gives the local machine's addresses, and only the IPv4 ones
        ' are kept for prefix matching.
        Dim ip As System.Net.IPAddress() = System.Net.Dns.GetHostEntry(String.Empty).AddressList
        Dim LocalIPList As Generic.List(Of String) = New List(Of String)

        For Each subip As System.Net.IPAddress In ip
            If subip.AddressFamily = AddressFamily.InterNetwork Then
                LocalIPList.Add(subip.ToString())
            End If
        Next


        Dim retArr As New ArrayList()

        Dim CFGFile As IniFile = New IniFile(inipath)
        Dim DBIPL As New ArrayList
        If Not CFGFile.IsCFGFileExit() Then
            MsgBox("Program Config File not Exit.")
            End
        Else

            Dim AutoServer As String
            Dim i As Integer
            ' Val turns non-numeric text into 0, so the section loop below then runs no times; a
            ' missing key counts as 5 sections.
            Dim retInt As Integer = Val(CFGFile.GetString("GENERAL", "DATABASE_COUNT", "5"))
            AutoServer = CFGFile.GetString("GENERAL", "AUTO_SELECT_SERVER", "")

            ' ToUpper makes the check case-insensitive, so any spelling of FALSE stops here, while
            ' an empty or missing value lets auto selection continue.
            If AutoServer.ToUpper.CompareTo("FALSE") = 0 Or LocalIPList.Count = 0 Then Return retArr

            For i = 1 To retInt
                ' Sections are named with two zero-padded digits, for example i = 3 reads
                ' DATABASE_03; its prefix lands at index 2 of DBIPL, which is why matches are
                ' stored below as i + 1.
                DBIPL.Add(CFGFile.GetString("DATABASE_" & i.ToString("00"), "IPFORMAT", "192.168.1"))
            Next

            Dim SelectedDBNumber As Integer = 0
            For i = 0 To DBIPL.Count - 1
                For Each IPAdress As String In LocalIPList
                    Dim IPSub As String = IPAdress.Substring(0, IPAdress.LastIndexOf("."))
                    ' The Contains check keeps a section from being listed twice when the machine
                    ' has several addresses on the same subnet.
                    If String.Compare(DBIPL(i).ToString, IPSub) = 0 AndAlso Not retArr.Contains(i + 1) Then
                        retArr.Add(i + 1)
                    End If
                Next
            Next

            ' With two or more matches the CF fields are left as they were and the caller receives
            ' every matching number.
            If retArr.Count = 0 Then Return retArr
            If retArr.Count = 1 Then
                SelectedDBNumber = CInt(retArr(0))

                Try
                    CFDescription = CFGFile.GetString("DATABASE_" & SelectedDBNumber.ToString("00"), "DESCRIPTION", "")
                    CFDataSource = CFGFile.GetString("DATABASE_" & SelectedDBNumber.ToString("00"), "DATASOURCE", "XXX")
                    CFDatabase = CFGFile.GetString("DATABASE_" & SelectedDBNumber.ToString("00"), "DATABASE_FACTORY", "XXX")
                    CFAccountDatabase = CFGFile.GetString("DATABASE_" & SelectedDBNumber.ToString("00"), "DATABASE_ACCOUNT", "XXX")
                    CFGLDatabase = CFGFile.GetString("DATABASE_" & SelectedDBNumber.ToString("00"), "DATABASE_GL", "XXX")
                    CFUser = CFGFile.GetString("DATABASE_" & SelectedDBNumber.ToString("00"), "SQLUSER", "XXX")

                    CFPasswd = "YOUR_SQL_PASSWORD"
                    ' Only TRUE, in any case, turns domain mode on; when it is off, DomainName and
                    ' DomainServer keep whatever values they already held.
                    UseDomain = IIf(CFGFile.GetString("DATABASE_" & SelectedDBNumber.ToString("00"), "USE_DOMAIN", "FALSE").ToUpper = "TRUE", True, False)

                    If UseDomain Then
                        DomainName = CFGFile.GetString("DATABASE_" & SelectedDBNumber.ToString("00"), "DOMAIN_NAME", "CS")
                        DomainServer = CFGFile.GetString("DATABASE_" & SelectedDBNumber.ToString("00"), "DOMAIN_SERVER", "CS")
                    End If

                Catch ex As Exception
                    ' After a read error the message is shown but the one-element list is still
                    ' returned, so some CF fields may already be set and others not.
                    MsgBox(ex.Message)
                End Try
            End If

        End If
        Return retArr
    End Function

    ''' <summary>
    ''' Builds a SQL Server connection string from the shared CF fields, with workstation id and
    ''' data source both taken from CFDataSource; the three builder functions differ only in the
    ''' initial catalog.
    ''' </summary>
    Function GetSqlConnString()

        Dim SqlConnString As String = "workstation id=" & CFDataSource & _
        ";packet size=4096;user id=" & CFUser & _
        ";Password=" & CFPasswd & _
        ";data source=" & CFDataSource & _
        ";persist security info=False;" & _
        "initial catalog=" & CFDatabase
        Return SqlConnString
    End Function

    Function GetAccountSqlConnString()

        Dim SqlConnString As String = "workstation id=" & CFDataSource & _
        ";packet size=4096;user id=" & CFUser & _
        ";Password=" & CFPasswd & _
        ";data source=" & CFDataSource & _
        ";persist security info=False;" & _
        "initial catalog=" & CFAccountDatabase
        Return SqlConnString

    End Function
    Function GetGLSqlConnString()

        Dim SqlConnString As String = "workstation id=" & CFDataSource & _
        ";packet size=4096;user id=" & CFUser & _
        ";Password=" & CFPasswd & _
        ";data source=" & CFDataSource & _
        ";persist security info=False;" & _
        "initial catalog=" & CFGLDatabase
        Return SqlConnString
    End Function
End Module
