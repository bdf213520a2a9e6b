' Part of the SQL Server stand-in (stands in for the Microsoft SQL Server service): reads
' sqlserver.ini (beside the exe, or the path given), starts the engine, listens for TDS clients.
' Usage: mono SqlServerStandIn.exe [sqlserver.ini] [--port N] [--data DIR] [--db DIR]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' Settings come from built-in defaults, then the ini file, then the command-line overrides, and
''' the data directories are resolved against the repository root found above the ini. Each accepted
''' socket gets a background thread running a TdsConnection, and all connections share one engine.
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        Dim exeDir = AppDomain.CurrentDomain.BaseDirectory
        Dim ini = Path.Combine(exeDir, "sqlserver.ini")
        Dim over As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim i = 0
        Do While i < args.Length
            Select Case args(i).ToLowerInvariant()
                Case "--port" : over("Port") = args(i + 1) : i += 1
                Case "--data" : over("DataDir") = Path.GetFullPath(args(i + 1)) : i += 1
                Case "--db" : over("DbDir") = Path.GetFullPath(args(i + 1)) : i += 1
                Case Else : ini = Path.GetFullPath(args(i))
            End Select
            i += 1
        Loop
        Dim cfg As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"Port", "1433"}, {"Bind", "127.0.0.1"}, {"User", "jaltetra"}, {"Password", "YOUR_SQL_PASSWORD"}, {"DataDir", ".data"}, {"DbDir", "db"}}
        If File.Exists(ini) Then
            For Each line In File.ReadAllLines(ini)
                Dim l = line.Trim(), eq = l.IndexOf("="c)
                If eq > 0 AndAlso Not l.StartsWith(";") AndAlso Not l.StartsWith("#") Then cfg(l.Substring(0, eq).Trim()) = l.Substring(eq + 1).Trim()
            Next
        Else
            Console.Error.WriteLine("no " & ini & "; using defaults")
        End If
        For Each kv In over : cfg(kv.Key) = kv.Value : Next
        Dim root = RepoRoot(If(File.Exists(ini), Path.GetDirectoryName(ini), exeDir))
        Dim dataDir = Path.GetFullPath(Path.Combine(root, cfg("DataDir")))
        Dim dbDir = Path.GetFullPath(Path.Combine(root, cfg("DbDir")))
        Directory.CreateDirectory(dataDir)
        Dim engine As ISqlEngine = New SqliteEngine(dataDir, dbDir, cfg("User"), cfg("Password"))
        Dim listener As New TcpListener(IPAddress.Parse(cfg("Bind")), CInt(cfg("Port")))
        listener.Start()
        Console.WriteLine("listening on " & cfg("Bind") & ":" & CInt(cfg("Port")))
        Console.Out.Flush()
        Do
            Dim sock = listener.AcceptSocket()
            sock.NoDelay = True
            Dim conn As New TdsConnection(sock, engine)
            Dim th As New Thread(AddressOf conn.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    ''' <summary>The nearest folder upwards holding src/ and stubs/ (the repository); else the start folder.</summary>
    Private Function RepoRoot(start As String) As String
        Dim d = New DirectoryInfo(start)
        Do While d IsNot Nothing
            If Directory.Exists(Path.Combine(d.FullName, "src")) AndAlso Directory.Exists(Path.Combine(d.FullName, "stubs")) Then Return d.FullName
            d = d.Parent
        Loop
        Return start
    End Function
End Module
