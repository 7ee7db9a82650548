' Stand-in for SQL Server written for the TalsaVik project (not part of the program itself).
' Engine.vb: runs translated statements on one PostgreSQL connection (shared by the TDS session
' and the --script mode): the catalog of names, transactions, SCOPE_IDENTITY, row counts, and
' the mapping of PostgreSQL result columns to the SQL Server types the program expects.

Imports System.Data
Imports Npgsql
Imports NpgsqlTypes

''' <summary>Table, view and column names of one database, for case-insensitive lookup.</summary>
Public Class Catalog
    Private ReadOnly _spelled As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _exact As New HashSet(Of String)(StringComparer.Ordinal)
    Private ReadOnly _identity As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _bigint As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Private Shared ReadOnly Cache As New Dictionary(Of String, Catalog)
    Private Shared ReadOnly Lock As New Object()

    Public Shared Function [Get](conn As NpgsqlConnection) As Catalog
        Dim key = conn.Host & ":" & conn.Port & "/" & conn.Database
        SyncLock Lock
            Dim c As Catalog = Nothing
            If Cache.TryGetValue(key, c) Then Return c
        End SyncLock
        Dim loaded = Load(conn)
        SyncLock Lock
            Cache(key) = loaded
        End SyncLock
        Return loaded
    End Function

    Public Shared Sub Invalidate(conn As NpgsqlConnection)
        SyncLock Lock
            Cache.Remove(conn.Host & ":" & conn.Port & "/" & conn.Database)
        End SyncLock
    End Sub

    Private Shared Function Load(conn As NpgsqlConnection) As Catalog
        Dim c As New Catalog()
        Using cmd As New NpgsqlCommand(
            "SELECT cl.relname, a.attname, COALESCE(a.attidentity::text, ''), COALESCE(a.atttypid = 'int8'::regtype, false) " &
            "FROM pg_class cl JOIN pg_namespace n ON n.oid = cl.relnamespace " &
            "LEFT JOIN pg_attribute a ON a.attrelid = cl.oid AND a.attnum > 0 AND NOT a.attisdropped " &
            "WHERE n.nspname = 'public' AND cl.relkind IN ('r', 'v', 'm', 'p', 'f') ORDER BY cl.oid, a.attnum", conn)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim table = r.GetString(0)
                    c.Add(table)
                    If r.IsDBNull(1) Then Continue While
                    Dim col = r.GetString(1)
                    c.Add(col)
                    If r.GetString(2) <> "" Then c._identity(table) = col
                    If r.GetBoolean(3) Then c._bigint.Add(col)
                End While
            End Using
        End Using
        Return c
    End Function

    Private Sub Add(name As String)
        _exact.Add(name)
        If Not _spelled.ContainsKey(name) Then _spelled(name) = name
    End Sub

    Public Function Knows(name As String) As Boolean
        Return _spelled.ContainsKey(name)
    End Function

    ''' <summary>The name as the schema spells it; unknown names as written.</summary>
    Public Function Spell(name As String) As String
        If _exact.Contains(name) Then Return name
        Dim s As String = Nothing
        Return If(_spelled.TryGetValue(name, s), s, name)
    End Function

    Public Function IdentityColumn(table As String) As String
        Dim s As String = Nothing
        Return If(_identity.TryGetValue(table, s), s, Nothing)
    End Function

    Public Function IsBigintColumn(name As String) As Boolean
        Return _bigint.Contains(name)
    End Function
End Class

''' <summary>What one statement produced.</summary>
Public Class StatementResult
    Public Columns As List(Of ResultColumn)   ' Nothing when there is no result set
    Public Rows As New List(Of Object())
    Public Count As Long
    Public HasCount As Boolean
    Public CurCmd As UShort = CmdOther
    Public TxChange As Integer                ' ENVCHANGE type 8/9/10 for BEGIN/COMMIT/ROLLBACK TRAN text
End Class

Public Class Engine
    Public ReadOnly Pg As NpgsqlConnection
    Public Tx As NpgsqlTransaction
    Public TxId As Long
    Public NoCount As Boolean
    Public LastIdentity As Object = DBNull.Value
    Public LastRowCount As Long
    Public TdsVersion As UInteger = &H74000004UI
    Public LastSql As String = ""
    Public Shared Log As Boolean = Environment.GetEnvironmentVariable("STANDIN_LOG") = "1"
    Private Shared _nextTxId As Long
    Private _helpersReady As Boolean

    Public Sub New(pg As NpgsqlConnection)
        Me.Pg = pg
    End Sub

    ''' <summary>Objects the translation relies on: the case-insensitive collation of text columns
    ''' (SQL Server's *_CI_AS), Polish ordering. STANDIN_COLLATION_LOCALE overrides the ICU locale.</summary>
    Public Sub EnsureHelpers()
        If _helpersReady Then Return
        Dim locale = If(Environment.GetEnvironmentVariable("STANDIN_COLLATION_LOCALE"), "pl-u-ks-level2")
        Using cmd As New NpgsqlCommand($"CREATE COLLATION IF NOT EXISTS {Translator.Collation} " &
                                       $"(provider = icu, locale = '{locale.Replace("'", "")}', deterministic = false)", Pg, Tx)
            cmd.ExecuteNonQuery()
        End Using
        _helpersReady = True
    End Sub

    Public Shared Function ParseStatements(sql As String) As List(Of List(Of Tok))
        Return SqlText.SplitStatements(SqlText.Tokenize(sql))
    End Function

    ''' <summary>Translates and runs one T-SQL statement. params maps "@name" to (value, type).</summary>
    Public Function Execute(stmt As List(Of Tok), params As Dictionary(Of String, Tuple(Of Object, NpgsqlDbType))) As StatementResult
        Dim cat = Catalog.Get(Pg)
        LastSql = String.Join(" ", stmt.Select(Function(t) t.Text))
        Dim st = New Translator(cat).Translate(stmt)
        LastSql = st.Sql
        If Log Then Console.Error.WriteLine("[standin] " & st.Kind.ToString() & ": " & st.Sql)
        Dim res As New StatementResult()
        Select Case st.Kind
            Case StmtKind.Skip
                If st.NoCount >= 0 Then NoCount = st.NoCount = 1
                Return res
            Case StmtKind.TxBegin
                ' A BEGIN TRANSACTION written in statement text always opens at ReadCommitted,
                ' unlike SQL Server, which uses the session's current isolation level.
                BeginTransaction(IsolationLevel.ReadCommitted) : res.TxChange = 8 : Return res
            Case StmtKind.TxCommit
                If Tx Is Nothing Then Throw New StandInException(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                EndTransaction(True) : res.TxChange = 9 : Return res
            Case StmtKind.TxRollback
                If Tx Is Nothing Then Throw New StandInException(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                EndTransaction(False) : res.TxChange = 10 : Return res
            Case StmtKind.Ddl
                EnsureHelpers()
        End Select

        Using cmd As New NpgsqlCommand(st.Sql, Pg, Tx)
            For Each name In st.ParamNames
                cmd.Parameters.Add(BindParam(name, params))
            Next
            ' Inside a transaction a failed statement must not doom the transaction (SQL Server
            ' undoes only the statement), so each statement runs under a savepoint.
            If Tx IsNot Nothing Then Tx.Save("standin_stmt")
            Try
                Using r = cmd.ExecuteReader()
                    If r.FieldCount > 0 Then
                        While r.Read()
                            Dim row(r.FieldCount - 1) As Object
                            r.GetValues(row)
                            res.Rows.Add(row)
                        End While
                        If st.ReturnsIdentity Then
                            If res.Rows.Count > 0 Then LastIdentity = Convert.ToDecimal(res.Rows.Last()(0))
                        ElseIf st.Kind <> StmtKind.Internal Then
                            res.Columns = MapColumns(r, res.Rows, cat)
                        End If
                    End If
                    r.Close()
                    res.Count = If(res.Columns IsNot Nothing, res.Rows.Count, Math.Max(0, r.RecordsAffected))
                End Using
                If Tx IsNot Nothing Then Tx.Release("standin_stmt")
            Catch ex As PostgresException
                If Tx IsNot Nothing Then Tx.Rollback("standin_stmt")
                Throw
            End Try
        End Using
        If st.Kind = StmtKind.Ddl Then Catalog.Invalidate(Pg)
        If st.Kind = StmtKind.Internal Then Return New StatementResult()

        res.CurCmd = If(st.Kind = StmtKind.Query, CmdSelect, If(st.Kind = StmtKind.Insert, CmdInsert,
                     If(st.Kind = StmtKind.Update, CmdUpdate, If(st.Kind = StmtKind.Delete, CmdDelete, CmdOther))))
        res.HasCount = Not NoCount AndAlso st.Kind <> StmtKind.Ddl
        LastRowCount = res.Count
        Return res
    End Function

    Private Function BindParam(name As String, params As Dictionary(Of String, Tuple(Of Object, NpgsqlDbType))) As NpgsqlParameter
        Select Case name
            Case "@@IDENTITY" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Numeric, .Value = LastIdentity}
            Case "@@ROWCOUNT" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = CInt(LastRowCount)}
            ' @@TRANCOUNT can only be 0 or 1 here, because BeginTransaction refuses a second
            ' transaction. SQL Server instead counts each nested BEGIN TRANSACTION.
            Case "@@TRANCOUNT" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = If(Tx Is Nothing, 0, 1)}
        End Select
        Dim p As Tuple(Of Object, NpgsqlDbType) = Nothing
        If params Is Nothing OrElse Not params.TryGetValue(name, p) Then
            Throw New StandInException(137, $"Must declare the scalar variable ""{name}"".")
        End If
        Return New NpgsqlParameter() With {.NpgsqlDbType = p.Item2, .Value = p.Item1}
    End Function

    Public Sub BeginTransaction(level As IsolationLevel)
        If Tx IsNot Nothing Then Throw New StandInException(50000, "The stand-in does not nest transactions.")
        Tx = Pg.BeginTransaction(level)
        TxId = Threading.Interlocked.Increment(_nextTxId)
    End Sub

    Public Sub EndTransaction(commit As Boolean)
        If commit Then Tx.Commit() Else Tx.Rollback()
        Tx.Dispose()
        Tx = Nothing
    End Sub

    ''' <summary>SQL Server types for PostgreSQL result columns. int2 is how bit columns are
    ''' stored, so it goes back as bit; int8 from expressions (SUM of int) goes back as int when it
    ''' fits, as SQL Server would type it.</summary>
    Private Function MapColumns(r As NpgsqlDataReader, rows As List(Of Object()), cat As Catalog) As List(Of ResultColumn)
        Dim cols As New List(Of ResultColumn)
        For i = 0 To r.FieldCount - 1
            Dim c As New ResultColumn() With {.Name = r.GetName(i)}
            ' PostgreSQL names an unnamed expression "?column?". SQL Server sends such a column
            ' with an empty name, so the name is cleared to match.
            If c.Name = "?column?" Then c.Name = ""
            Dim tn = r.GetDataTypeName(i).ToLowerInvariant()
            Dim args As String() = {}
            Dim p = tn.IndexOf("("c)
            If p >= 0 Then
                args = tn.Substring(p + 1, tn.IndexOf(")"c) - p - 1).Split(","c)
                tn = (tn.Substring(0, p) & tn.Substring(tn.IndexOf(")"c) + 1)).Trim()
            End If
            Dim ord = i
            Dim values = rows.Select(Function(row) row(ord)).Where(Function(v) Not TypeOf v Is DBNull).ToList()
            Select Case tn
                Case "integer" : c.Kind = ColKind.Int
                Case "smallint", "boolean" : c.Kind = ColKind.Bit
                Case "bigint"
                    ' The type follows the returned values rather than the expression, so the same
                    ' query can report int for one result and bigint for another. For example, a
                    ' SUM of an int column that reaches 3000000000 comes back as bigint, where SQL
                    ' Server would fail with an arithmetic overflow.
                    c.Kind = If(Not cat.IsBigintColumn(c.Name) AndAlso
                                values.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue),
                                ColKind.Int, ColKind.BigInt)
                Case "numeric"
                    c.Kind = ColKind.Decimal
                    If args.Length = 2 Then
                        c.Precision = CInt(args(0)) : c.Scale = CInt(args(1))
                    Else
                        c.Precision = 38
                        ' An unconstrained numeric gets precision 38 and the largest scale among
                        ' the returned values, capped at 18. For example, the values 1.5 and 2.125
                        ' give scale 3, and no rows give scale 0, whereas SQL Server fixes the
                        ' scale from the expression.
                        c.Scale = Math.Min(18, values.Select(Function(v) (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF).DefaultIfEmpty(0).Max())
                    End If
                Case "double precision" : c.Kind = ColKind.Float
                Case "real" : c.Kind = ColKind.Real
                Case "timestamp without time zone", "timestamp with time zone" : c.Kind = ColKind.DateTime
                Case "date" : c.Kind = If(TdsVersion >= &H730B0003UI, ColKind.Date, ColKind.DateTime)
                Case "time without time zone" : c.Kind = If(TdsVersion >= &H730B0003UI, ColKind.Time, ColKind.NVarChar)
                Case "uuid" : c.Kind = ColKind.Guid
                Case "bytea"
                    c.Kind = ColKind.VarBinary
                    c.MaxChars = If(values.All(Function(v) CType(v, Byte()).Length <= 8000), 8000, -1)
                Case Else
                    c.Kind = ColKind.NVarChar
                    Dim n = 0
                    If (tn = "character varying" OrElse tn = "character") AndAlso args.Length = 1 Then n = CInt(args(0))
                    ' The length also follows the data: nvarchar(4000) unless some value is
                    ' longer, in which case nvarchar(max). SQL Server takes the length from the
                    ' column or expression instead.
                    If n = 0 Then n = If(values.All(Function(v) ResultColumn.ToText(v).Length <= 4000), 4000, -1)
                    c.MaxChars = If(n > 4000, -1, n)
            End Select
            cols.Add(c)
        Next
        Return cols
    End Function
End Class
