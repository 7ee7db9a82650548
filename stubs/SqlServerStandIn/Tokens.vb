' Stand-in for SQL Server written for the TalsaVik project (not part of the program itself).
' Tokens.vb: T-SQL text as tokens; a script split into batches at GO lines, a batch into
' statements (SQL Server needs no semicolons between them, and LINQ to SQL sends none).

Imports System.Text
Imports System.Text.RegularExpressions

Public Enum TokKind
    Word
    Quoted
    Str
    Num
    Hex
    Var
    SysVar
    Punct
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String

    Public Sub New(kind As TokKind, text As String)
        Me.Kind = kind : Me.Text = text
    End Sub

    ''' <summary>True for a bare word equal (ignoring case) to one of the given words.</summary>
    Public Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> TokKind.Word Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    ''' <summary>A bare or bracketed name equal to the given one (ignoring case).</summary>
    Public Function IsName(name As String) As Boolean
        Return (Kind = TokKind.Word OrElse Kind = TokKind.Quoted) AndAlso String.Equals(Text, name, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function IsP(p As String) As Boolean
        Return Kind = TokKind.Punct AndAlso Text = p
    End Function

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

Public Module SqlText
    ''' <summary>Splits a script into batches at lines holding only GO.</summary>
    Public Function SplitGo(script As String) As List(Of String)
        Dim batches As New List(Of String)
        Dim cur As New StringBuilder()
        For Each line In script.Replace(vbCrLf, vbLf).Split(ChrW(10))
            If Regex.IsMatch(line, "^\s*GO\s*(--.*)?$", RegexOptions.IgnoreCase) Then
                batches.Add(cur.ToString()) : cur.Clear()
            Else
                cur.Append(line).Append(ChrW(10))
            End If
        Next
        batches.Add(cur.ToString())
        Return batches.Where(Function(b) Tokenize(b).Count > 0).ToList()
    End Function

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim toks As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ChrW(10) : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                ' An unclosed block comment is silently skipped to the end of the text here,
                ' whereas SQL Server raises error 113 for a missing end comment mark.
                Dim depth = 0
                Do
                    If String.CompareOrdinal(sql, i, "/*", 0, 2) = 0 Then
                        depth += 1 : i += 2
                    ElseIf String.CompareOrdinal(sql, i, "*/", 0, 2) = 0 Then
                        depth -= 1 : i += 2
                    Else
                        i += 1
                    End If
                Loop While depth > 0 AndAlso i < n
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                toks.Add(New Tok(TokKind.Str, ReadDelimited(sql, i, "'"c, "'"c)))
            ElseIf c = "["c Then
                toks.Add(New Tok(TokKind.Quoted, ReadDelimited(sql, i, "["c, "]"c)))
            ElseIf c = """"c Then
                ' Double-quoted text always becomes a name here, whereas SQL Server reads it as a
                ' string literal when QUOTED_IDENTIFIER is OFF.
                toks.Add(New Tok(TokKind.Quoted, ReadDelimited(sql, i, """"c, """"c)))
            ElseIf c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                Dim s = i : i += 2
                While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                toks.Add(New Tok(TokKind.Hex, sql.Substring(s + 2, i - s - 2)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s = i
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso
                   (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                toks.Add(New Tok(TokKind.Num, sql.Substring(s, i - s)))
            ElseIf c = "@"c Then
                Dim s = i : i += 1
                Dim sys = i < n AndAlso sql(i) = "@"c
                If sys Then i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c) : i += 1 : End While
                toks.Add(New Tok(If(sys, TokKind.SysVar, TokKind.Var), sql.Substring(s, i - s)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim s = i
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c) : i += 1 : End While
                toks.Add(New Tok(TokKind.Word, sql.Substring(s, i - s)))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "!<" OrElse two = "!>" Then
                    toks.Add(New Tok(TokKind.Punct, two)) : i += 2
                Else
                    toks.Add(New Tok(TokKind.Punct, c.ToString())) : i += 1
                End If
            End If
        End While
        Return toks
    End Function

    Private Function ReadDelimited(sql As String, ByRef i As Integer, open As Char, close As Char) As String
        Dim sb As New StringBuilder()
        i += 1
        While i < sql.Length
            If sql(i) = close Then
                If i + 1 < sql.Length AndAlso sql(i + 1) = close Then
                    sb.Append(close) : i += 2 : Continue While
                End If
                i += 1 : Return sb.ToString()
            End If
            sb.Append(sql(i)) : i += 1
        End While
        Throw New StandInException(105, $"Unclosed quotation mark after the character string '{sb}'.")
    End Function

    ''' <summary>Splits a batch into statements: at top-level semicolons, and where a new
    ''' statement begins without one (LINQ to SQL sends "INSERT ... VALUES (...) SELECT CONVERT(...)").</summary>
    Public Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        Dim caseDepth = 0
        For Each t In toks
            If t.IsP("(") Then depth += 1
            If t.IsP(")") Then depth -= 1
            If t.IsWord("CASE") Then caseDepth += 1
            If t.IsWord("END") AndAlso caseDepth > 0 Then caseDepth -= 1
            If depth = 0 AndAlso t.IsP(";") Then
                If cur.Count > 0 Then result.Add(cur)
                cur = New List(Of Tok)
                Continue For
            End If
            If depth = 0 AndAlso caseDepth = 0 AndAlso cur.Count > 0 AndAlso StartsStatement(cur, t) Then
                result.Add(cur)
                cur = New List(Of Tok)
            End If
            cur.Add(t)
        Next
        If cur.Count > 0 Then result.Add(cur)
        Return result
    End Function

    Private Function StartsStatement(cur As List(Of Tok), t As Tok) As Boolean
        Dim first = cur(0)
        Dim prev = cur(cur.Count - 1)
        ' Bodies of views, procedures, functions and triggers are one statement.
        If first.IsWord("CREATE", "ALTER") AndAlso cur.Count > 1 AndAlso
           cur.Skip(1).Take(2).Any(Function(x) x.IsWord("VIEW", "PROCEDURE", "PROC", "FUNCTION", "TRIGGER")) Then Return False
        If first.IsWord("CREATE", "ALTER") AndAlso prev.IsWord("ON", "INSTEAD", "AFTER", "FOR") Then Return False
        If t.IsWord("SELECT") Then
            If prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") Then Return False
            If first.IsWord("INSERT") AndAlso Not cur.Any(Function(x) x.IsWord("VALUES", "SELECT")) Then Return False
            If first.IsWord("WITH") AndAlso Not cur.Any(Function(x) x.IsWord("SELECT")) Then Return False
            If first.IsWord("IF", "WHILE") Then Return False
            Return True
        End If
        If t.IsWord("SET") Then
            If first.IsWord("UPDATE") AndAlso Not cur.Any(Function(x) x.IsWord("SET")) Then Return False
            Return Not first.IsWord("IF", "WHILE")
        End If
        If t.IsWord("INSERT", "UPDATE", "DELETE", "DECLARE", "EXEC", "EXECUTE", "CREATE", "ALTER", "DROP",
                    "PRINT", "USE", "TRUNCATE", "COMMIT", "ROLLBACK") Then
            Return Not first.IsWord("IF", "WHILE", "BEGIN")
        End If
        If t.IsWord("BEGIN") Then Return cur.Count > 0 AndAlso Not first.IsWord("IF", "WHILE")
        Return False
    End Function

    Public Function MatchParen(t As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For j = open To t.Count - 1
            If t(j).IsP("(") Then d += 1
            If t(j).IsP(")") Then
                d -= 1
                If d = 0 Then Return j
            End If
        Next
        ' SQL Server's error 102 names the token near the fault; this message names none.
        Throw New StandInException(102, "Incorrect syntax: a parenthesis is not closed.")
    End Function

    ''' <summary>Ranges [a, b) between top-level commas.</summary>
    Public Function SplitCommas(t As List(Of Tok), a As Integer, b As Integer) As List(Of Tuple(Of Integer, Integer))
        Dim r As New List(Of Tuple(Of Integer, Integer))
        Dim d = 0, s = a
        For j = a To b - 1
            If t(j).IsP("(") Then d += 1
            If t(j).IsP(")") Then d -= 1
            If d = 0 AndAlso t(j).IsP(",") Then r.Add(Tuple.Create(s, j)) : s = j + 1
        Next
        If b > s Then r.Add(Tuple.Create(s, b))
        Return r
    End Function
End Module
