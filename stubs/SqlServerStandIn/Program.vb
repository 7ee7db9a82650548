' Stand-in for SQL Server written for the TalsaVik project (not part of the program itself).
'
' TalsaVik talks to Microsoft SQL Server through System.Data.SqlClient and LINQ to SQL. Where no
' SQL Server can be had, this program listens for SqlClient's TDS connections on 127.0.0.1 and
' hands each statement on to PostgreSQL, which stores and queries all data. It translates only
' the T-SQL that the program and its schema script (src/dbTalsavik2.sql) send; see Translator.vb.
'
' Usage
'   SqlServerStandIn                       listen (one thread per connection) until killed
'   SqlServerStandIn --script FILE DATABASE USER PASSWORD
'                                          run a T-SQL file, split on GO lines, through the same
'                                          translation into the PostgreSQL database DATABASE (which
'                                          must exist), in one transaction; exit code 0 on success,
'                                          1 on the first error (nothing of the file is kept then)
'
' Environment
'   STANDIN_PORT              TCP port to listen on, on 127.0.0.1 (default 1433)
'   PGHOST, PGPORT            the PostgreSQL server (default 127.0.0.1, 5432)
'   STANDIN_DEFAULT_DB        database for a login that names none (default postgres)
'   STANDIN_COLLATION_LOCALE  ICU locale of the case-insensitive collation given to text columns
'                             (default pl-u-ks-level2: Polish order, case-insensitive)
'   STANDIN_LOG=1             print every translated statement to stderr
'
' Clients: SQL logins only (User ID/Password; the PostgreSQL role and password are checked by
' opening the PostgreSQL connection), no encryption, no MARS:
'   Data Source=127.0.0.1,1433;Initial Catalog=dbTalsavik2;User ID=talsavik;Password=talsavik

Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Data
Imports Npgsql

Public Module Settings
    Public ReadOnly Property Port As Integer = EnvInt("STANDIN_PORT", 1433)
    Public ReadOnly Property PgHost As String = If(Environment.GetEnvironmentVariable("PGHOST"), "127.0.0.1")
    Public ReadOnly Property PgPort As Integer = EnvInt("PGPORT", 5432)
    Public ReadOnly Property DefaultDatabase As String = If(Environment.GetEnvironmentVariable("STANDIN_DEFAULT_DB"), "postgres")

    Private Function EnvInt(name As String, def As Integer) As Integer
        Dim v = Environment.GetEnvironmentVariable(name)
        Dim n As Integer
        Return If(v IsNot Nothing AndAlso Integer.TryParse(v, n), n, def)
    End Function

    Public Function OpenPostgres(db As String, user As String, password As String, app As String) As NpgsqlConnection
        Dim cs As New NpgsqlConnectionStringBuilder() With {
            .Host = PgHost, .Port = PgPort, .Database = db, .Username = user, .Password = password,
            .ApplicationName = "standin " & app, .IncludeErrorDetail = True}
        Dim c As New NpgsqlConnection(cs.ToString())
        Try
            c.Open()
        Catch
            c.Dispose()
            Throw
        End Try
        Return c
    End Function
End Module

Module Program
    Function Main(args As String()) As Integer
        Text.Encoding.RegisterProvider(Text.CodePagesEncodingProvider.Instance)
        If args.Length > 0 AndAlso args(0) = "--script" Then
            If args.Length <> 5 Then
                Console.Error.WriteLine("usage: SqlServerStandIn --script FILE DATABASE USER PASSWORD")
                Return 2
            End If
            Try
                Return RunScript(args(1), args(2), args(3), args(4))
            Catch ex As Exception
                Console.Error.WriteLine($"{args(1)}: {ex.Message}")
                Return 1
            End Try
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, Settings.Port)
        listener.Start()
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{Settings.Port}, data in PostgreSQL at {Settings.PgHost}:{Settings.PgPort}")
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim t As New Thread(Sub() Call New Session(client).Run()) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Private Function RunScript(file As String, db As String, user As String, password As String) As Integer
        Dim text = IO.File.ReadAllText(file)
        Using pg = Settings.OpenPostgres(db, user, password, "script")
            Dim eng As New Engine(pg)
            eng.BeginTransaction(IsolationLevel.ReadCommitted)
            eng.EnsureHelpers()
            Dim n = 0
            For Each batch In SqlText.SplitGo(text)
                n += 1
                For Each stmt In Engine.ParseStatements(batch)
                    Try
                        eng.Execute(stmt, Nothing)
                    Catch ex As Exception
                        Console.Error.WriteLine($"{file}: batch {n}: {ex.Message}")
                        Console.Error.WriteLine("  T-SQL: " & String.Join(" ", stmt.Select(Function(t) t.Text)))
                        Console.Error.WriteLine("  PostgreSQL: " & eng.LastSql)
                        eng.EndTransaction(False)
                        Return 1
                    End Try
                Next
            Next
            ' Rows inserted with explicit ids: move every identity past them, as SQL Server does.
            Using cmd As New NpgsqlCommand(
                "DO $$ DECLARE r record; BEGIN FOR r IN SELECT c.relname, a.attname FROM pg_attribute a " &
                "JOIN pg_class c ON c.oid = a.attrelid JOIN pg_namespace n ON n.oid = c.relnamespace " &
                "WHERE n.nspname = 'public' AND a.attidentity <> '' LOOP EXECUTE format(" &
                "'SELECT setval(pg_get_serial_sequence(%L, %L), COALESCE(MAX(%I), 1), MAX(%I) IS NOT NULL) FROM %I', " &
                "quote_ident(r.relname), r.attname, r.attname, r.attname, r.relname); END LOOP; END $$", pg, eng.Tx)
                cmd.ExecuteNonQuery()
            End Using
            eng.EndTransaction(True)
            Console.WriteLine($"{file}: {n} batches loaded into {db}")
        End Using
        Return 0
    End Function
End Module
