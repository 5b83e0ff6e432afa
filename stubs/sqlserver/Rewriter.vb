' Stand-in for Microsoft SQL Server: it speaks TDS to SqlClient and hands the work to PostgreSQL.
' This part rewrites T-SQL into PostgreSQL's SQL where the two differ, as far as the program's SQL needs.
' Rule for names: every identifier is folded to lower case in PostgreSQL (bare names by PostgreSQL
' itself, [names] and "names" here), in the schema and in queries alike; result columns go back in
' the spelling of the query text (or of sql/schema.sql).

Friend Enum TK
    Space
    Str
    QId
    Param
    Word
    Num
    Sym
End Enum

Friend Class Tok
    Public Kind As TK
    Public Text As String
    Public Sub New(k As TK, t As String)
        Kind = k
        Text = t
    End Sub
    Public ReadOnly Property Up As String
        Get
            Return Text.ToUpperInvariant()
        End Get
    End Property
    Public Function Is1(s As String) As Boolean
        Return (Kind = TK.Word OrElse Kind = TK.Sym) AndAlso String.Equals(Text, s, StringComparison.OrdinalIgnoreCase)
    End Function
End Class

''' <summary>One statement in PostgreSQL's SQL; Sql is Nothing for a statement that is skipped.</summary>
Friend Class PgStatement
    Public Sql As String
    Public Params As New List(Of String)
    Public Names As New Dictionary(Of String, String)
End Class

Friend Module Rewriter

    ''' <summary>Spellings of the names in sql/schema.sql, for result columns of SELECT *.</summary>
    Public SchemaNames As New Dictionary(Of String, String)

    Private ReadOnly SplitWords As New HashSet(Of String) From {"SELECT", "INSERT", "UPDATE", "DELETE", "SET", "CREATE", "ALTER", "DROP",
        "BEGIN", "COMMIT", "ROLLBACK", "USE", "PRINT", "EXEC", "EXECUTE", "DECLARE", "IF", "GRANT"}
    Private ReadOnly SkipWords As New HashSet(Of String) From {"SET", "USE", "PRINT", "IF", "DECLARE", "GRANT", "EXEC", "EXECUTE"}
    Private ReadOnly NotBeforeType As New HashSet(Of String) From {"TABLE", "CONSTRAINT", "KEY", "REFERENCES", "INDEX", "ON", "COLLATE",
        "DEFAULT", "NULL", "NOT", "ADD", "COLUMN", "AS", "PRIMARY", "UNIQUE", "CHECK", "FOREIGN", "DROP", "ALTER", "CREATE"}

    Public Function Fold(s As String) As String
        ' PostgreSQL folds only ASCII letters of bare names; quoted names get the same here.
        Dim c = s.ToCharArray()
        For i = 0 To c.Length - 1
            If c(i) >= "A"c AndAlso c(i) <= "Z"c Then c(i) = ChrW(AscW(c(i)) + 32)
        Next
        Return New String(c)
    End Function

    Public Function Tokenize(s As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        Dim n = s.Length
        While i < n
            Dim c = s(i)
            Dim st = i
            If Char.IsWhiteSpace(c) OrElse (c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c) OrElse (c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c) Then
                Do While i < n
                    If Char.IsWhiteSpace(s(i)) Then
                        i += 1
                    ElseIf s(i) = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                        While i < n AndAlso s(i) <> vbLf(0) : i += 1 : End While
                    ElseIf s(i) = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                        Dim e = s.IndexOf("*/", i + 2, StringComparison.Ordinal)
                        i = If(e < 0, n, e + 2)
                    Else
                        Exit Do
                    End If
                Loop
                r.Add(New Tok(TK.Space, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim b As New StringBuilder("'")
                i += 1
                While i < n
                    If s(i) = "'"c Then
                        If i + 1 < n AndAlso s(i + 1) = "'"c Then
                            b.Append("''") : i += 2 : Continue While
                        End If
                        i += 1 : Exit While
                    End If
                    b.Append(s(i)) : i += 1
                End While
                r.Add(New Tok(TK.Str, b.Append("'"c).ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim b As New StringBuilder
                i += 1
                While i < n
                    If s(i) = close Then
                        If i + 1 < n AndAlso s(i + 1) = close Then
                            b.Append(close) : i += 2 : Continue While
                        End If
                        i += 1 : Exit While
                    End If
                    b.Append(s(i)) : i += 1
                End While
                r.Add(New Tok(TK.QId, b.ToString()))
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "_"c OrElse s(i) = "#"c OrElse s(i) = "$"c OrElse s(i) = "@"c)
                    i += 1
                End While
                r.Add(New Tok(If(c = "@"c, TK.Param, TK.Word), s.Substring(st, i - st)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "."c OrElse
                        ((s(i) = "+"c OrElse s(i) = "-"c) AndAlso (s(i - 1) = "e"c OrElse s(i - 1) = "E"c)))
                    i += 1
                End While
                r.Add(New Tok(TK.Num, s.Substring(st, i - st)))
            Else
                Dim two = If(i + 1 < n, s.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" Then
                    r.Add(New Tok(TK.Sym, two)) : i += 2
                Else
                    r.Add(New Tok(TK.Sym, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    ''' <summary>Splits a T-SQL batch into statements: at ';' and where a new statement begins.</summary>
    Public Function Split(sql As String) As List(Of List(Of Tok))
        Dim all As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        Dim first As String = Nothing
        Dim prev As Tok = Nothing
        Dim hasValues = False
        For Each t In Tokenize(sql)
            If t.Kind = TK.Space Then
                cur.Add(t) : Continue For
            End If
            If t.Is1("(") Then depth += 1
            If t.Is1(")") Then depth -= 1
            If depth = 0 AndAlso t.Is1(";") Then
                all.Add(cur) : cur = New List(Of Tok) : first = Nothing : prev = Nothing : hasValues = False
                Continue For
            End If
            If depth = 0 AndAlso t.Kind = TK.Word AndAlso first IsNot Nothing AndAlso SplitWords.Contains(t.Up) Then
                Dim u = t.Up
                Dim p = If(prev Is Nothing, "", prev.Up)
                Dim brk = p <> "(" AndAlso Not (p = "ON" AndAlso (first = "CREATE" OrElse first = "ALTER"))
                If u = "SELECT" Then brk = brk AndAlso p <> "UNION" AndAlso p <> "ALL" AndAlso p <> "EXCEPT" AndAlso p <> "INTERSECT" AndAlso p <> "AS" AndAlso Not (first = "INSERT" AndAlso Not hasValues)
                If u = "SET" Then brk = brk AndAlso first <> "UPDATE"
                If u = "DELETE" OrElse u = "UPDATE" Then brk = brk AndAlso p <> "FOR"
                If brk Then
                    all.Add(cur) : cur = New List(Of Tok) : first = Nothing : hasValues = False
                End If
            End If
            If first Is Nothing Then first = t.Up
            If depth = 0 AndAlso t.Is1("VALUES") Then hasValues = True
            cur.Add(t)
            prev = t
        Next
        all.Add(cur)
        all.RemoveAll(Function(l) l.TrueForAll(Function(x) x.Kind = TK.Space))
        Return all
    End Function

    Private Function Sig(toks As List(Of Tok)) As List(Of Tok)
        Return toks.FindAll(Function(x) x.Kind <> TK.Space)
    End Function

    Public Function Translate(toks As List(Of Tok)) As PgStatement
        Dim r As New PgStatement
        Dim s = Sig(toks)
        Dim w0 = s(0).Up
        Dim w1 = If(s.Count > 1, s(1).Up, "")
        ' Statements opening with these words are dropped unrun, so a SET option, IF, DECLARE or
        ' EXEC that SQL Server would carry out has no effect.
        If SkipWords.Contains(w0) Then Return r
        If w0 = "BEGIN" Then
            If w1 = "TRAN" OrElse w1 = "TRANSACTION" Then r.Sql = "BEGIN"
            Return r
        End If
        If w0 = "COMMIT" OrElse w0 = "ROLLBACK" Then
            r.Sql = w0
            Return r
        End If
        For k = 0 To s.Count - 2
            ' A statement that switches a constraint's checking with CHECK or NOCHECK CONSTRAINT
            ' is dropped, so PostgreSQL goes on checking as before.
            If (s(k).Up = "CHECK" OrElse s(k).Up = "NOCHECK") AndAlso s(k + 1).Up = "CONSTRAINT" AndAlso (k = 0 OrElse (s(k - 1).Up <> "WITH" AndAlso s(k - 1).Up <> "ADD")) Then Return r
        Next
        Dim ddl = (w0 = "CREATE" OrElse w0 = "ALTER")
        Dim b As New StringBuilder
        If w0 = "DROP" AndAlso w1 = "TABLE" AndAlso s.Count > 2 AndAlso s(2).Up <> "IF" Then
            ' SQL Server raises an error when the table to drop does not exist; with IF EXISTS
            ' added, that drop passes silently here.
            b.Append("DROP TABLE IF EXISTS ")
            toks = toks.GetRange(toks.IndexOf(s(2)), toks.Count - toks.IndexOf(s(2)))
        End If
        b.Append(Conv(toks, 0, toks.Count, ddl, r))
        r.Sql = b.ToString().Trim()
        Return r
    End Function

    Private Function NextSig(toks As List(Of Tok), i As Integer, e As Integer) As Integer
        Dim j = i + 1
        While j < e AndAlso toks(j).Kind = TK.Space : j += 1 : End While
        Return j
    End Function

    Private Function Match(toks As List(Of Tok), i As Integer, e As Integer) As Integer
        ' i points at "(": gives the index of its ")".
        Dim d = 0
        For j = i To e - 1
            If toks(j).Kind = TK.Sym AndAlso toks(j).Text = "(" Then d += 1
            If toks(j).Kind = TK.Sym AndAlso toks(j).Text = ")" Then
                d -= 1
                If d = 0 Then Return j
            End If
        Next
        Return e - 1
    End Function

    Private Function IsName(t As Tok) As Boolean
        Return t.Kind = TK.Word OrElse t.Kind = TK.QId
    End Function

    Private Function NameOf1(t As Tok) As String
        Return t.Text.ToUpperInvariant()
    End Function

    ''' <summary>Maps a T-SQL type at toks(i) (with its "(args)") to PostgreSQL; gives Nothing for no type.</summary>
    Private Function MapType(toks As List(Of Tok), ByRef i As Integer, e As Integer) As String
        If Not IsName(toks(i)) Then Return Nothing
        Dim nm = NameOf1(toks(i))
        Dim args As String = Nothing
        Dim j = NextSig(toks, i, e)
        Dim last = i
        If j < e AndAlso toks(j).Is1("(") Then
            Dim m = Match(toks, j, e)
            Dim a As New StringBuilder
            For k = j + 1 To m - 1
                If toks(k).Kind <> TK.Space Then a.Append(toks(k).Text)
            Next
            args = a.ToString().ToUpperInvariant()
            last = m
        End If
        Dim pg As String
        Select Case nm
            ' SQL Server's bit stores any nonzero value as 1, and its tinyint refuses values
            ' outside 0 to 255; smallint keeps 5 or 300 as given.
            Case "BIT", "TINYINT", "SMALLINT" : pg = "smallint"
            Case "INT", "INTEGER" : pg = "integer"
            Case "BIGINT" : pg = "bigint"
            Case "FLOAT" : pg = "double precision"
            Case "REAL" : pg = "real"
            Case "DATETIME" : pg = "timestamp"
            Case "DATETIME2" : pg = "timestamp"
            Case "SMALLDATETIME" : pg = "timestamp(0)"
            Case "DATE" : pg = "date"
            Case "TIME" : pg = "time"
            Case "DATETIMEOFFSET" : pg = "timestamptz"
            Case "VARCHAR", "NVARCHAR" : pg = If(args Is Nothing OrElse args = "MAX", "text", "varchar(" & args & ")")
            Case "CHAR", "NCHAR" : pg = If(args Is Nothing, "char", "char(" & args & ")")
            Case "TEXT", "NTEXT", "XML" : pg = "text"
            Case "SYSNAME" : pg = "varchar(128)"
            Case "DECIMAL", "NUMERIC" : pg = If(args Is Nothing, "numeric(18,0)", "numeric(" & args & ")")
            Case "MONEY" : pg = "numeric(19,4)"
            Case "SMALLMONEY" : pg = "numeric(10,4)"
            Case "IMAGE", "VARBINARY", "BINARY" : pg = "bytea"
            Case "UNIQUEIDENTIFIER" : pg = "uuid"
            Case Else : Return Nothing
        End Select
        i = last
        Return pg
    End Function

    Private Function Conv(toks As List(Of Tok), a As Integer, e As Integer, ddl As Boolean, r As PgStatement) As String
        Dim b As New StringBuilder
        Dim depth = 0
        Dim tops As New Stack(Of KeyValuePair(Of Integer, String))
        Dim casts As New Stack(Of Integer)
        Dim prev As Tok = Nothing
        Dim i = a
        While i < e
            Dim t = toks(i)
            Dim j = NextSig(toks, i, e)
            Dim nx = If(j < e, toks(j), Nothing)
            Select Case t.Kind
                Case TK.Space, TK.Str, TK.Num
                    b.Append(t.Text)
                Case TK.Param
                    If t.Up = "@@IDENTITY" Then
                        b.Append("lastval()")
                    ElseIf t.Text.StartsWith("@@") Then
                        b.Append(t.Text)
                    Else
                        Dim k = r.Params.FindIndex(Function(p) String.Equals(p, t.Text, StringComparison.OrdinalIgnoreCase))
                        If k < 0 Then r.Params.Add(t.Text) : k = r.Params.Count - 1
                        b.Append("$").Append(k + 1)
                    End If
                Case TK.Sym
                    If t.Text = "(" Then
                        depth += 1
                    ElseIf t.Text = ")" Then
                        If tops.Count > 0 AndAlso tops.Peek().Key = depth Then b.Append(" LIMIT ").Append(tops.Pop().Value)
                        If casts.Count > 0 AndAlso casts.Peek() = depth Then casts.Pop()
                        depth -= 1
                    End If
                    b.Append(t.Text)
                Case TK.Word, TK.QId
                    Dim u = t.Up
                    Dim typ As String = Nothing
                    Dim typeSpot = (ddl AndAlso prev IsNot Nothing AndAlso IsName(prev) AndAlso Not NotBeforeType.Contains(prev.Up)) OrElse
                        (prev IsNot Nothing AndAlso prev.Is1("AS") AndAlso casts.Count > 0 AndAlso casts.Peek() = depth)
                    If typeSpot Then typ = MapType(toks, i, e)
                    If typ IsNot Nothing Then
                        b.Append(typ)
                    ElseIf t.Kind = TK.QId Then
                        Remember(r, t.Text)
                        b.Append(""""c).Append(Fold(t.Text).Replace("""", """""")).Append(""""c)
                    ElseIf u = "SELECT" Then
                        b.Append(t.Text)
                        If nx IsNot Nothing AndAlso nx.Is1("DISTINCT") Then
                            b.Append(" DISTINCT") : i = j : j = NextSig(toks, i, e) : nx = If(j < e, toks(j), Nothing)
                        End If
                        If nx IsNot Nothing AndAlso nx.Is1("TOP") Then
                            Dim k = NextSig(toks, j, e)
                            Dim lim As String
                            If toks(k).Is1("(") Then
                                Dim m = Match(toks, k, e)
                                lim = Conv(toks, k + 1, m, ddl, r)
                                k = m
                            Else
                                lim = Conv(toks, k, k + 1, ddl, r)
                            End If
                            Dim k2 = NextSig(toks, k, e)
                            ' TOP n PERCENT adds no LIMIT, so all rows come back, where SQL Server
                            ' returns only n percent of them.
                            If k2 < e AndAlso toks(k2).Is1("PERCENT") Then
                                k = k2
                            Else
                                tops.Push(New KeyValuePair(Of Integer, String)(depth, lim))
                            End If
                            i = k
                        End If
                    ElseIf u = "CONVERT" AndAlso nx IsNot Nothing AndAlso nx.Is1("(") Then
                        Dim m = Match(toks, j, e)
                        Dim d = 0, comma = -1, comma2 = m
                        For k = j + 1 To m - 1
                            If toks(k).Is1("(") Then d += 1
                            If toks(k).Is1(")") Then d -= 1
                            If d = 0 AndAlso toks(k).Is1(",") Then
                                If comma < 0 Then comma = k Else comma2 = k : Exit For
                            End If
                        Next
                        Dim ti = NextSig(toks, j, e)
                        Dim pg = MapType(toks, ti, e)
                        ' The style argument is not used: CONVERT(varchar, d, 104) gives
                        ' PostgreSQL's default text for the date, not SQL Server's dd.mm.yyyy.
                        b.Append("CAST((").Append(Conv(toks, comma + 1, comma2, ddl, r)).Append(") AS ").Append(If(pg, "text")).Append(")")
                        i = m
                    ElseIf u = "CAST" AndAlso nx IsNot Nothing AndAlso nx.Is1("(") Then
                        b.Append(t.Text)
                        casts.Push(depth + 1)
                    ElseIf (u = "GETDATE" OrElse u = "GETUTCDATE" OrElse u = "SYSDATETIME") AndAlso nx IsNot Nothing AndAlso nx.Is1("(") Then
                        ' now() and LOCALTIMESTAMP keep the start time of the current transaction,
                        ' whereas SQL Server's GETDATE, GETUTCDATE and SYSDATETIME move on between
                        ' its statements; precision is cut to hundredths of a second.
                        b.Append(If(u = "GETUTCDATE", "CAST(now() AT TIME ZONE 'utc' AS timestamp(2))", "LOCALTIMESTAMP(2)"))
                        i = Match(toks, j, e)
                    ElseIf u = "ISNULL" Then
                        b.Append("COALESCE")
                    ElseIf u = "LEN" Then
                        ' LEN ignores trailing spaces in SQL Server, while length on text counts
                        ' them: LEN('ab  ') gives 2 there and 4 here.
                        b.Append("length")
                    ElseIf u = "SCOPE_IDENTITY" Then
                        ' lastval gives the last sequence value taken anywhere in the session, not
                        ' only in the current scope, and fails where SCOPE_IDENTITY would give
                        ' NULL because none was taken yet.
                        b.Append("lastval")
                    ElseIf u = "NEWID" Then
                        b.Append("gen_random_uuid")
                    ElseIf u = "LIKE" Then
                        ' ILIKE ignores case whatever the collation, while SQL Server's LIKE
                        ' follows the column's collation; plain = stays case-sensitive here.
                        b.Append("ILIKE")
                    ElseIf ddl AndAlso u = "IDENTITY" Then
                        ' Seed and increment are dropped, so IDENTITY(100, 10) numbers from 1 in
                        ' steps of 1 here.
                        b.Append("GENERATED BY DEFAULT AS IDENTITY")
                        If nx IsNot Nothing AndAlso nx.Is1("(") Then i = Match(toks, j, e)
                    ElseIf ddl AndAlso (u = "CLUSTERED" OrElse u = "NONCLUSTERED" OrElse u = "ASC") Then
                        ' dropped
                    ElseIf ddl AndAlso (u = "TEXTIMAGE_ON" OrElse u = "COLLATE") Then
                        i = j
                    ElseIf ddl AndAlso u = "ON" AndAlso nx IsNot Nothing AndAlso nx.Up = "PRIMARY" AndAlso (nx.Kind = TK.QId OrElse Not toks(NextSig(toks, j, e)).Is1("KEY")) Then
                        i = j
                    ElseIf ddl AndAlso u = "WITH" AndAlso nx IsNot Nothing AndAlso nx.Is1("(") Then
                        i = Match(toks, j, e)
                    ElseIf ddl AndAlso u = "WITH" AndAlso nx IsNot Nothing AndAlso (nx.Up = "CHECK" OrElse nx.Up = "NOCHECK") Then
                        i = j
                    ElseIf ddl AndAlso u = "NOT" AndAlso nx IsNot Nothing AndAlso nx.Up = "FOR" Then
                        i = NextSig(toks, NextSig(toks, j, e), e)
                    Else
                        Remember(r, t.Text)
                        b.Append(t.Text)
                    End If
            End Select
            If t.Kind <> TK.Space Then prev = t
            i += 1
        End While
        While tops.Count > 0
            b.Append(" LIMIT ").Append(tops.Pop().Value)
        End While
        Return b.ToString()
    End Function

    Private Sub Remember(r As PgStatement, name As String)
        Dim f = Fold(name)
        If Not r.Names.ContainsKey(f) Then r.Names(f) = name
    End Sub

    ''' <summary>The spelling that SQL Server would give a result column.</summary>
    Public Function Spell(r As PgStatement, pgName As String) As String
        If pgName = "?column?" Then Return ""
        Dim s As String = Nothing
        If r.Names.TryGetValue(pgName, s) Then Return s
        If SchemaNames.TryGetValue(pgName, s) Then Return s
        Return pgName
    End Function

End Module
