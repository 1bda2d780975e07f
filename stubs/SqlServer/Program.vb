' SQL Server stand-in over PostgreSQL, written for this program: the entry point. It reads settings.ini, listens
' on 127.0.0.1 at its port and gives each SqlClient connection a TdsSession of its own.
Module Program

    Public Settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Function Main(args As String()) As Integer
        Dim settingsPath = If(args.Length > 0, args(0), Path.Combine(AppContext.BaseDirectory, "settings.ini"))
        For Each line In File.ReadAllLines(settingsPath)
            Dim t = line.Trim()
            If t = "" OrElse t.StartsWith(";") OrElse t.StartsWith("#") Then Continue For
            Dim eq = t.IndexOf("="c)
            If eq > 0 Then Settings(t.Substring(0, eq).Trim()) = t.Substring(eq + 1).Trim()
        Next
        ' varchar parameters arrive in the Thai code page of the collation the login announces.
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)

        Dim listener As New TcpListener(IPAddress.Loopback, CInt(Settings("port")))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & Settings("port") & ", PostgreSQL at " &
                          Settings("pg_host") & ":" & Settings("pg_port"))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New TdsSession(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Function

    ''' <summary>The Npgsql connection string for one database (the catalog the login named).</summary>
    Function PgConnectionString(database As String) As String
        Dim b As New NpgsqlConnectionStringBuilder()
        b.Host = Settings("pg_host")
        b.Port = CInt(Settings("pg_port"))
        b.Username = Settings("pg_user")
        b.Database = database
        b.Pooling = False
        b.SearchPath = "public,tds"
        b.CommandTimeout = 0
        b.IncludeErrorDetail = True
        Return b.ConnectionString
    End Function

End Module
