' Stand-in for Microsoft SQL Server: it speaks TDS 7.4 to SqlClient and hands the work to PostgreSQL.
' Usage: sqlserver [port] [--sample] [--root DIR]. The port may also come from SQLSTANDIN_PORT (default 1433),
' the PostgreSQL connection from PGSTANDIN. On start it recreates the schema dbo from DIR/sql/schema.sql
' and, with --sample, loads DIR/sql/beispieldaten.sql.
Imports System.IO
Imports System.Threading

Module Program

    Public PgConn As String = "Host=localhost;Username=quatanex;Password=quatanex;Database=quatanex"

    Function Main(args As String()) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = 1433
        If Environment.GetEnvironmentVariable("SQLSTANDIN_PORT") IsNot Nothing Then port = CInt(Environment.GetEnvironmentVariable("SQLSTANDIN_PORT"))
        If Environment.GetEnvironmentVariable("PGSTANDIN") IsNot Nothing Then PgConn = Environment.GetEnvironmentVariable("PGSTANDIN")
        Dim sample = False
        Dim root As String = Nothing
        For i = 0 To args.Length - 1
            If args(i) = "--sample" Then
                sample = True
            ElseIf args(i) = "--root" Then
                i += 1 : root = args(i)
            ElseIf IsNumeric(args(i)) Then
                port = CInt(args(i))
            End If
        Next
        If root Is Nothing Then
            ' The repository root holds sql/; look upwards from the executable.
            Dim d = New DirectoryInfo(AppContext.BaseDirectory)
            While d IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(d.FullName, "sql")) : d = d.Parent : End While
            root = If(d Is Nothing, ".", d.FullName)
        End If
        PgConn &= ";Search Path=dbo,public;Include Error Detail=true"
        ' Only the loopback address is served, so unlike SQL Server no other machine can connect.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        ' Every start thus throws away all data of the previous run, which SQL Server would keep
        ' in its database.
        LoadSchema(Path.Combine(root, "sql", "schema.sql"), If(sample, Path.Combine(root, "sql", "beispieldaten.sql"), Nothing))
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Dim spid = 50
        Do
            Dim client = listener.AcceptTcpClient()
            spid += 1
            Dim s As New Session(client, spid)
            Dim th As New Thread(AddressOf s.Run)
            th.IsBackground = True
            th.Start()
        Loop
    End Function

    Private Sub LoadSchema(schemaFile As String, sampleFile As String)
        Using c As New NpgsqlConnection(PgConn)
            c.Open()
            Exec(c, "DROP SCHEMA IF EXISTS dbo CASCADE; CREATE SCHEMA dbo;" &
                 "CREATE FUNCTION dbo.tsql_concat(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1 || $2';" &
                 "CREATE OPERATOR dbo.+ (LEFTARG = text, RIGHTARG = text, FUNCTION = dbo.tsql_concat)")
            For Each f In {schemaFile, sampleFile}
                If f Is Nothing OrElse Not File.Exists(f) Then
                    If f IsNot Nothing Then Console.Error.WriteLine("not found: " & f)
                    Continue For
                End If
                ' GO lines separate the batches of a script.
                For Each batch In Text.RegularExpressions.Regex.Split(File.ReadAllText(f), "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
                    For Each st In Rewriter.Split(batch)
                        Dim pg = Rewriter.Translate(st)
                        If f Is schemaFile Then
                            For Each kv In pg.Names
                                If Not Rewriter.SchemaNames.ContainsKey(kv.Key) Then Rewriter.SchemaNames(kv.Key) = kv.Value
                            Next
                        End If
                        If pg.Sql Is Nothing Then Continue For
                        Try
                            Exec(c, pg.Sql)
                        Catch ex As PostgresException
                            Console.Error.WriteLine(Path.GetFileName(f) & ": " & ex.MessageText & vbLf & "  in: " & pg.Sql)
                        End Try
                    Next
                Next
            Next
            ' Rows loaded with their own keys leave the identity sequences behind; move them on.
            Dim ids As New List(Of String)
            Using cmd As New NpgsqlCommand("SELECT table_name, column_name FROM information_schema.columns WHERE table_schema = 'dbo' AND is_identity = 'YES'", c)
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        ids.Add(String.Format("SELECT setval(pg_get_serial_sequence('dbo.""{0}""', '{1}'), COALESCE((SELECT max(""{1}"") FROM dbo.""{0}""), 0) + 1, false)", rd.GetString(0), rd.GetString(1)))
                    End While
                End Using
            End Using
            For Each q In ids
                Exec(c, q)
            Next
        End Using
    End Sub

    Private Sub Exec(c As NpgsqlConnection, sql As String)
        Using cmd As New NpgsqlCommand(sql, c)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
