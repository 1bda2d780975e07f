' SQL Server stand-in over PostgreSQL, written for this program: reads T-SQL text (tokens, statements, IF/BEGIN/END
' blocks) and rewrites each statement into PostgreSQL. It rewrites the T-SQL features this program's SQL uses:
' [bracketed] names, dbo. prefixes, TOP n / TOP (x) (to LIMIT), CONVERT(type, x[, style]), ISNULL, GETDATE(),
' SUBSTRING, STR, YEAR/MONTH/DAY, LIKE (case-insensitive, as the server's collation), ORDER BY (NULL first, as
' SQL Server sorts it), the old *= / =* outer join, DELETE without FROM, INSERT without INTO, N'..' literals,
' bare column aliases and @parameters (as literals).
' String '+' is left to the tds.+ operator that compat.sql makes in every database.

''' <summary>A T-SQL error the stand-in raises itself, with SQL Server's error number.</summary>
Public Class TSqlException
    Inherits Exception
    ''' <summary>
    ''' SQL Server error number sent with the message, such as 102 for the IF syntax error and 137
    ''' for an undeclared parameter, both raised below.
    ''' </summary>
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Enum TokKind
    Word
    Quoted
    Str
    Num
    Param
    Var
    Op
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String

    Public Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    ''' <summary>
    ''' Only Word tokens match, so a [SELECT] name or a 'SELECT' string is never taken for the
    ''' keyword; the comparison ignores case.
    ''' </summary>
    Public Function [Is](word As String) As Boolean
        Return Kind = TokKind.Word AndAlso String.Equals(Text, word, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function IsOp(op As String) As Boolean
        Return Kind = TokKind.Op AndAlso Text = op
    End Function
End Class

''' <summary>
''' Parse tree of a batch: SimpleStmt holds one statement's tokens, IfStmt the condition tokens with
''' its THEN statement and optional ELSE statement, and BlockStmt the statements between BEGIN and
''' END.
''' </summary>
Public MustInherit Class Stmt
End Class

Public Class SimpleStmt
    Inherits Stmt
    Public Toks As List(Of Tok)
End Class

Public Class IfStmt
    Inherits Stmt
    Public Cond As List(Of Tok)
    Public Thn As Stmt
    Public Els As Stmt
End Class

Public Class BlockStmt
    Inherits Stmt
    Public Body As New List(Of Stmt)
End Class

''' <summary>A parameter value as it goes into the PostgreSQL text.</summary>
Public Class ParamLiteral
    Public Quoted As String     ' 'text' (typed by its context in PostgreSQL) or NULL
    Public Typed As String      ' in statements: a datetime as a timestamp; Nothing for others (Quoted)
    Public Bare As String       ' a number as a number, used next to arithmetic operators; Nothing for others
End Class

''' <summary>
''' The shared members lex and parse a batch. An instance holds the parameter values and rewrites
''' one statement at a time through Statement or Condition.
''' </summary>
Public Class TSql

    ' ---------------------------------------------------------------- tokens

    Public Shared Function Lex(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                ' A -- comment runs up to the line feed, which the next round skips as whitespace.
                While i < n AndAlso sql(i) <> ControlChars.Lf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                ' For N'..' the N is skipped so that the quote handling below starts on the quote;
                ' the N prefix leaves no trace in the token.
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        ' A doubled quote inside the literal stands for one quote character; an
                        ' unterminated literal ends at the end of the text.
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                        Else
                            i += 1 : Exit While
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                End While
                r.Add(New Tok(TokKind.Str, sb.ToString()))
            ElseIf c = "["c Then
                Dim e = sql.IndexOf("]"c, i + 1)
                ' A missing ] makes the name run to the end of the text; i then passes n and the
                ' loop stops.
                If e < 0 Then e = n
                r.Add(New Tok(TokKind.Quoted, sql.Substring(i + 1, e - i - 1)))
                i = e + 1
            ElseIf c = """"c Then
                Dim e = sql.IndexOf(""""c, i + 1)
                If e < 0 Then e = n
                r.Add(New Tok(TokKind.Quoted, sql.Substring(i + 1, e - i - 1)))
                i = e + 1
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s = i
                ' Digits and dots are read together, so 1.5 and .5 are one Num each. An exponent
                ' is taken only when a digit follows e, or e+ or e-, so 1e5 is one token, while in
                ' 1e the e starts a Word.
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso
                   (Char.IsDigit(sql(i + 1)) OrElse ((sql(i + 1) = "+"c OrElse sql(i + 1) = "-"c) AndAlso i + 2 < n AndAlso Char.IsDigit(sql(i + 2)))) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                r.Add(New Tok(TokKind.Num, sql.Substring(s, i - s)))
            ElseIf c = "@"c Then
                Dim s = i
                i += 1
                Dim kind = TokKind.Param
                ' @@name becomes a Var, which Seq copies unchanged, and @name a Param, which Seq
                ' replaces by its value; the token text keeps its @ signs.
                If i < n AndAlso sql(i) = "@"c Then kind = TokKind.Var : i += 1
                While i < n AndAlso IsWordChar(sql(i)) : i += 1 : End While
                r.Add(New Tok(kind, sql.Substring(s, i - s)))
            ElseIf IsWordChar(c) Then
                Dim s = i
                While i < n AndAlso IsWordChar(sql(i)) : i += 1 : End While
                r.Add(New Tok(TokKind.Word, sql.Substring(s, i - s)))
            Else
                ' Two-character operators are tried first, so *= stays one token for the old outer
                ' join and != !< !> stay whole. Every other symbol, including ( ) , ; and the dot,
                ' becomes a one-character Op.
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "*=" OrElse two = "=*" OrElse two = "<>" OrElse two = ">=" OrElse two = "<=" OrElse two = "!=" OrElse
                   two = "!<" OrElse two = "!>" Then
                    r.Add(New Tok(TokKind.Op, two)) : i += 2
                Else
                    r.Add(New Tok(TokKind.Op, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    Private Shared Function IsWordChar(c As Char) As Boolean
        ' # and $ count as word characters, so a temporary table name such as #t stays one Word.
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
    End Function

    ' ---------------------------------------------------------------- statements

    ''' <summary>The statements of a batch: plain statements, IF ... [ELSE ...] and BEGIN ... END blocks.</summary>
    Public Shared Function ParseBatch(toks As List(Of Tok)) As List(Of Stmt)
        Dim i = 0
        Return ParseList(toks, i, False)
    End Function

    ''' <summary>
    ''' Reads statements until the tokens run out or, inside a block, until an END at the start of a
    ''' statement. That END is left for ParseOne to consume. Stray semicolons between statements are
    ''' skipped.
    ''' </summary>
    Private Shared Function ParseList(t As List(Of Tok), ByRef i As Integer, inBlock As Boolean) As List(Of Stmt)
        Dim list As New List(Of Stmt)
        While i < t.Count
            If t(i).IsOp(";") Then i += 1 : Continue While
            If inBlock AndAlso t(i).Is("END") Then Exit While
            list.Add(ParseOne(t, i))
        End While
        Return list
    End Function

    Private Shared Function ParseOne(t As List(Of Tok), ByRef i As Integer) As Stmt
        If t(i).Is("BEGIN") Then
            i += 1
            Dim b As New BlockStmt With {.Body = ParseList(t, i, True)}
            ' A missing END is tolerated: the block simply ends with the tokens.
            If i < t.Count AndAlso t(i).Is("END") Then i += 1
            Return b
        End If
        If t(i).Is("IF") Then
            i += 1
            Dim c0 = i
            ' The condition ends at the first statement keyword on its own level, and with
            ' condition True any SELECT at depth 0 counts as one. Example: IF EXISTS (SELECT 1
            ' FROM t) SELECT 2 splits right after the closing parenthesis.
            i = StatementEnd(t, i, Nothing, True)
            Dim s As New IfStmt With {.Cond = t.GetRange(c0, i - c0)}
            ' An IF with nothing after its condition gives SQL Server's syntax error 102.
            If i >= t.Count Then Throw New TSqlException(102, "Incorrect syntax near the end of the IF condition.")
            s.Thn = ParseOne(t, i)
            ' Semicolons between the THEN statement and ELSE are skipped, so IF c x; ELSE y still
            ' pairs the ELSE with this IF.
            While i < t.Count AndAlso t(i).IsOp(";") : i += 1 : End While
            If i < t.Count AndAlso t(i).Is("ELSE") Then
                i += 1
                s.Els = ParseOne(t, i)
            End If
            Return s
        End If
        Dim s0 = i
        ' The scan starts after the first token so that the statement's own keyword does not end
        ' it at once. The first token is passed so that INSERT ... SELECT can be recognised.
        i = StatementEnd(t, i + 1, t(s0), False)
        Return New SimpleStmt With {.Toks = t.GetRange(s0, i - s0)}
    End Function

    ''' <summary>Where the statement begun before i ends: a ';', END or ELSE of a block, or the next statement's keyword.</summary>
    Private Shared Function StatementEnd(t As List(Of Tok), i As Integer, first As Tok, condition As Boolean) As Integer
        Dim depth = 0, caseDepth = 0
        Dim insertSource = first IsNot Nothing AndAlso first.Is("INSERT")
        While i < t.Count
            Dim k = t(i)
            If k.IsOp("(") Then
                depth += 1
            ElseIf k.IsOp(")") Then
                depth -= 1
            ElseIf depth = 0 Then
                If k.IsOp(";") Then Return i
                If k.Is("CASE") Then
                    caseDepth += 1
                ElseIf k.Is("END") Then
                    If caseDepth = 0 Then Return i
                    caseDepth -= 1
                ElseIf caseDepth = 0 Then
                    If k.Is("ELSE") OrElse k.Is("INSERT") OrElse k.Is("UPDATE") OrElse k.Is("DELETE") OrElse
                       k.Is("IF") OrElse k.Is("BEGIN") Then Return i
                    ' INSERT ... VALUES has no SELECT source, so a later SELECT starts a new
                    ' statement.
                    If k.Is("VALUES") Then insertSource = False
                    If k.Is("SELECT") Then
                        If condition Then Return i
                        ' A SELECT right after UNION, UNION ALL, EXCEPT or INTERSECT continues the
                        ' same query. Any other SELECT begins a new statement, unless it is the
                        ' first SELECT of an INSERT.
                        Dim prev = t(i - 1)
                        If insertSource Then
                            insertSource = False
                        ElseIf Not (prev.Is("UNION") OrElse prev.Is("ALL") OrElse prev.Is("EXCEPT") OrElse prev.Is("INTERSECT")) Then
                            Return i
                        End If
                    End If
                End If
            End If
            i += 1
        End While
        Return i
    End Function

    ' ---------------------------------------------------------------- result column names

    ''' <summary>
    ''' The names SQL Server would give the columns of a SELECT statement: each item's alias, or its column name as
    ''' written, or "" for an expression; Nothing in the list for a * item. Nothing when the statement is no SELECT.
    ''' </summary>
    Public Shared Function OutputNames(t As List(Of Tok)) As List(Of String)
        ' Items are split at commas on the top level between the select list start and FROM.
        ' Example: SELECT TOP 5 a.x, y AS z, COUNT(*), t.* FROM s gives x, z, "" and Nothing.
        If t.Count = 0 OrElse Not t(0).Is("SELECT") Then Return Nothing
        Dim i = 1
        If i < t.Count AndAlso (t(i).Is("DISTINCT") OrElse t(i).Is("ALL")) Then i += 1
        If i < t.Count AndAlso t(i).Is("TOP") Then
            i += 1
            ' TOP (expr) is skipped up to its closing parenthesis, and TOP n skips the single
            ' token n.
            If i < t.Count AndAlso t(i).IsOp("(") Then i = Match(t, i)
            i += 1
        End If
        Dim f = FindWord(t, i, t.Count, "FROM")
        Dim names As New List(Of String)
        For Each r In Split(t, i, f, ",")
            Dim x = r.Item1, y = r.Item2
            ' An empty item, such as one between two commas, makes the whole result Nothing.
            If y <= x Then Return Nothing
            Dim aliasEnd As Integer
            Dim a = AliasAt(t, x, y, aliasEnd)
            If a >= 0 Then
                names.Add(t(a).Text)
            ElseIf t(y - 1).IsOp("*") Then
                names.Add(Nothing)
            ElseIf (t(y - 1).Kind = TokKind.Word OrElse t(y - 1).Kind = TokKind.Quoted) AndAlso
                   (y - x = 1 OrElse t(y - 2).IsOp(".")) AndAlso Not IsKeyword(t(y - 1)) Then
                names.Add(t(y - 1).Text)
            Else
                names.Add("")
            End If
        Next
        Return names
    End Function

    ' ---------------------------------------------------------------- rewriting

    Private ReadOnly params As Dictionary(Of String, ParamLiteral)

    Public Sub New(params As Dictionary(Of String, ParamLiteral))
        ' A missing dictionary becomes an empty one, so every @parameter then raises error 137.
        Me.params = If(params, New Dictionary(Of String, ParamLiteral)(StringComparer.OrdinalIgnoreCase))
    End Sub

    ''' <summary>One statement in PostgreSQL.</summary>
    Public Function Statement(t As List(Of Tok)) As String
        Return Scope(t, 0, t.Count)
    End Function

    ''' <summary>An IF condition as a query giving 1 (true) or 0.</summary>
    Public Function Condition(t As List(Of Tok)) As String
        ' The condition text goes through the same rewriting as a statement, so LIKE, functions
        ' and parameters inside it are handled the same way.
        Return "SELECT CASE WHEN " & Scope(t, 0, t.Count) & " THEN 1 ELSE 0 END"
    End Function

    ''' <summary>Tokens a..b of one nesting level: its SELECTs (with their UNION branches) and anything around them.</summary>
    Private Function Scope(t As List(Of Tok), a As Integer, b As Integer) As String
        Dim o As New Out()
        Dim i = a
        ' the first SELECT on this level
        While i < b
            If t(i).IsOp("(") Then
                i = Match(t, i)
            ElseIf t(i).Is("SELECT") Then
                Exit While
            End If
            i += 1
        End While
        ' When the range holds no SELECT, all of it is this prefix and the loop below does not
        ' run.
        o.Add(Seq(t, a, Math.Min(i, b)))
        While i < b
            ' one branch: up to the next UNION / EXCEPT / INTERSECT on this level
            Dim q = i
            While q < b
                If t(q).IsOp("(") Then
                    q = Match(t, q)
                ElseIf t(q).Is("UNION") OrElse t(q).Is("EXCEPT") OrElse t(q).Is("INTERSECT") Then
                    Exit While
                End If
                q += 1
            End While
            ' A branch that does not start with SELECT, such as a parenthesised query after UNION,
            ' goes through Seq, whose parentheses recurse into Scope.
            If t(i).Is("SELECT") Then
                ' wrap is True when another branch follows. A branch that has a LIMIT then gets
                ' parentheses, which PostgreSQL requires before a set operator.
                o.Add(SelectBranch(t, i, q, q < b))
            Else
                o.Add(Seq(t, i, q))
            End If
            If q >= b Then Exit While
            o.Add(t(q).Text.ToUpperInvariant())
            i = q + 1
            If i < b AndAlso (t(i).Is("ALL") OrElse t(i).Is("DISTINCT")) Then o.Add(t(i).Text.ToUpperInvariant()) : i += 1
        End While
        Return o.ToString()
    End Function

    ''' <summary>
    ''' Example: SELECT TOP 3 a FROM t ORDER BY a becomes SELECT a FROM t ORDER BY a NULLS FIRST
    ''' LIMIT 3, because the LIMIT is added after everything else.
    ''' </summary>
    Private Function SelectBranch(t As List(Of Tok), s As Integer, e As Integer, wrap As Boolean) As String
        For k = s To e - 1
            If t(k).IsOp("(") Then
                k = Match(t, k)
            ElseIf t(k).IsOp("*=") OrElse t(k).IsOp("=*") Then
                ' A *= or =* on the branch's own level sends the branch through OldOuterJoin, and
                ' the rebuilt token list is rewritten from its start.
                Dim t2 = OldOuterJoin(t, s, e)
                Return SelectBranch(t2, 0, t2.Count, wrap)
            End If
        Next
        Dim o As New Out()
        o.Add("SELECT")
        Dim i = s + 1
        If i < e AndAlso (t(i).Is("DISTINCT") OrElse t(i).Is("ALL")) Then o.Add(t(i).Text.ToUpperInvariant()) : i += 1
        Dim limit As String = Nothing
        ' TOP (expr) rewrites its inside as a level of its own, and TOP n takes only the next
        ' token as the limit.
        If i < e AndAlso t(i).Is("TOP") Then
            i += 1
            If t(i).IsOp("(") Then
                Dim j = Match(t, i)
                limit = "(" & Scope(t, i + 1, j) & ")"
                i = j + 1
            Else
                limit = Seq(t, i, i + 1)
                i += 1
            End If
        End If
        Dim f = FindWord(t, i, e, "FROM")
        Dim items As New List(Of String)
        For Each r In Split(t, i, f, ",")
            Dim exprEnd As Integer
            Dim a = AliasAt(t, r.Item1, r.Item2, exprEnd)
            If a >= 0 Then
                ' Aliases are lower-cased and double-quoted in the same way as bracketed names, so
                ' x AS [Total] gives x AS "total".
                items.Add(Seq(t, r.Item1, exprEnd) & " AS " & QuoteLower(t(a).Text))
            Else
                items.Add(Seq(t, r.Item1, r.Item2))
            End If
        Next
        o.Add(String.Join(", ", items))
        ' The rest of the branch from FROM on, with joins, WHERE, GROUP BY and ORDER BY, goes
        ' through Seq. With no FROM, f equals e and nothing is added.
        o.Add(Seq(t, f, e))
        If limit IsNot Nothing Then o.Add("LIMIT " & limit)
        Dim text = o.ToString()
        Return If(wrap AndAlso limit IsNot Nothing, "(" & text & ")", text)
    End Function

    ''' <summary>Tokens a..b in order, with functions, names and parameters rewritten; parentheses open a new level.</summary>
    Private Function Seq(t As List(Of Tok), a As Integer, b As Integer) As String
        Dim o As New Out()
        Dim i = a
        While i < b
            Dim k = t(i)
            Dim nextTok = If(i + 1 < b, t(i + 1), Nothing)
            Select Case k.Kind
                Case TokKind.Op
                    If k.Text = "(" Then
                        Dim j = Match(t, i)
                        ' A parenthesised part is rewritten as a level of its own, so a subquery
                        ' inside it gets its SELECT handling.
                        o.Add("(") : o.Add(Scope(t, i + 1, j)) : o.Add(")")
                        i = j + 1
                        Continue While
                    ElseIf k.Text = "*=" OrElse k.Text = "=*" Then
                        ' A *= or =* left outside a rebuilt SELECT branch is written as a plain
                        ' equality.
                        o.Add("=")
                    ElseIf k.Text = "!<" Then
                        ' !< means not less than and !> means not greater than; they are written
                        ' as >= and <=.
                        o.Add(">=")
                    ElseIf k.Text = "!>" Then
                        o.Add("<=")
                    Else
                        o.Add(k.Text)
                    End If
                Case TokKind.Str
                    o.Add(QuoteString(k.Text))
                Case TokKind.Num, TokKind.Var
                    o.Add(k.Text)
                Case TokKind.Param
                    Dim p As ParamLiteral = Nothing
                    ' The lookup uses the dictionary's own comparer. An unknown name raises error
                    ' 137 with SQL Server's wording.
                    If Not params.TryGetValue(k.Text, p) Then
                        Throw New TSqlException(137, "Must declare the scalar variable """ & k.Text & """.")
                    End If
                    Dim prev = If(i > a, t(i - 1), Nothing)
                    ' The Bare form is used beside + - * / %, so @n + 1 with Bare 5 gives 5 + 1.
                    ' Anywhere else, Typed is used when it is set and Quoted otherwise.
                    If p.Bare IsNot Nothing AndAlso (IsArith(prev) OrElse IsArith(nextTok)) Then
                        o.Add(p.Bare)
                    Else
                        o.Add(If(p.Typed, p.Quoted))
                    End If
                Case TokKind.Quoted, TokKind.Word
                    ' dbo is dropped together with its dot, so dbo.Orders gives Orders and
                    ' [dbo].[X] gives "x".
                    If nextTok IsNot Nothing AndAlso nextTok.IsOp(".") AndAlso String.Equals(k.Text, "dbo", StringComparison.OrdinalIgnoreCase) Then
                        i += 2
                        Continue While
                    End If
                    If k.Kind = TokKind.Quoted Then
                        o.Add(QuoteLower(k.Text))
                    ElseIf nextTok IsNot Nothing AndAlso nextTok.IsOp("(") AndAlso (i = a OrElse Not t(i - 1).IsOp(".")) AndAlso
                           IsSpecialFunction(k.Text) Then
                        Dim j = Match(t, i + 1)
                        o.Add(SpecialFunction(k.Text.ToUpperInvariant(), t, i + 2, j))
                        i = j + 1
                        Continue While
                    ElseIf k.Is("DELETE") AndAlso nextTok IsNot Nothing AndAlso Not nextTok.Is("FROM") Then
                        o.Add("DELETE FROM")
                    ElseIf k.Is("INSERT") AndAlso nextTok IsNot Nothing AndAlso Not nextTok.Is("INTO") Then
                        o.Add("INSERT INTO")
                    ElseIf k.Is("LIKE") Then
                        ' Only this token changes, so NOT LIKE becomes NOT ILIKE.
                        o.Add("ILIKE")
                    ElseIf k.Is("ORDER") AndAlso nextTok IsNot Nothing AndAlso nextTok.Is("BY") Then
                        ' NULL sorts below every value in SQL Server
                        Dim keys As New List(Of String)
                        ' Everything left in the range is taken as ORDER BY keys and the loop
                        ' ends, so ORDER BY must come last on its level. Example: ORDER BY a, b
                        ' DESC gives ORDER BY a NULLS FIRST, b DESC NULLS LAST.
                        For Each r In Split(t, i + 2, b, ",")
                            keys.Add(Seq(t, r.Item1, r.Item2) & If(t(r.Item2 - 1).Is("DESC"), " NULLS LAST", " NULLS FIRST"))
                        Next
                        o.Add("ORDER BY " & String.Join(", ", keys))
                        Exit While
                    Else
                        o.Add(k.Text)
                    End If
            End Select
            i += 1
        End While
        Return o.ToString()
    End Function

    Private Shared Function IsSpecialFunction(name As String) As Boolean
        ' The name is matched without regard to case, and SpecialFunction receives it upper-cased.
        Select Case name.ToUpperInvariant()
            Case "CONVERT", "ISNULL", "GETDATE", "YEAR", "MONTH", "DAY", "SUBSTRING", "STR"
                Return True
        End Select
        Return False
    End Function

    ''' <summary>NAME(args) where the arguments are tokens a..b (b is the closing parenthesis).</summary>
    Private Function SpecialFunction(name As String, t As List(Of Tok), a As Integer, b As Integer) As String
        ' Each argument is rewritten through Scope, so nested calls and subqueries inside it are
        ' handled as well. Example: ISNULL(a, 0) gives COALESCE(a, 0).
        Dim args = Split(t, a, b, ",")
        Dim arg = Function(n As Integer) Scope(t, args(n).Item1, args(n).Item2)
        Select Case name
            Case "GETDATE"
                Return "LOCALTIMESTAMP"
            Case "ISNULL"
                Return "COALESCE(" & arg(0) & ", " & arg(1) & ")"
            Case "YEAR", "MONTH", "DAY"
                ' Example: YEAR(d) gives CAST(date_part('year', tds.to_datetime(d, 0)) AS
                ' integer).
                Return "CAST(date_part('" & name.ToLowerInvariant() & "', tds.to_datetime(" & arg(0) & ", 0)) AS integer)"
            Case "SUBSTRING"
                ' The string argument is cast to text and the start and length to integer, in
                ' T-SQL's argument order.
                Return "substring(CAST(" & arg(0) & " AS text), CAST(" & arg(1) & " AS integer), CAST(" & arg(2) & " AS integer))"
            Case "STR"
                ' Every argument is passed on to tds.str in its order.
                Return "tds.str(" & String.Join(", ", Enumerable.Range(0, args.Count).Select(Function(n) arg(n))) & ")"
            Case Else ' CONVERT(type[(n[,m])], expr[, style])
                ' The type is the first token of the first argument, and the tokens after it, such
                ' as (10) or (max), are the size text. Example: CONVERT(varchar(10), d, 103) gives
                ' CAST(tds.to_varchar(d, 103) AS varchar(10)).
                Dim ty = t(args(0).Item1).Text.ToLowerInvariant()
                Dim size = ""
                If args(0).Item2 - args(0).Item1 > 1 Then size = Seq(t, args(0).Item1 + 1, args(0).Item2)
                Dim x = arg(1)
                ' Without a style argument, style 0 is passed.
                Dim style = If(args.Count > 2, arg(2), "0")
                Select Case ty
                    Case "varchar", "nvarchar", "char", "nchar"
                        ' A varchar with no size or with (max) gets no outer cast, so no length is
                        ' imposed.
                        Dim isMax = size.Replace(" ", "").ToLowerInvariant() = "(max)"
                        Return If(size = "" OrElse isMax, "tds.to_varchar(" & x & ", " & style & ")",
                                  "CAST(tds.to_varchar(" & x & ", " & style & ") AS varchar" & size & ")")
                    Case "datetime", "smalldatetime", "datetime2"
                        Return "tds.to_datetime(" & x & ", " & style & ")"
                    Case "date"
                        Return "CAST(tds.to_datetime(" & x & ", " & style & ") AS date)"
                    Case "int", "integer", "smallint", "tinyint"
                        Return "tds.to_int(" & x & ")"
                    Case "bigint"
                        Return "CAST(" & x & " AS bigint)"
                    Case "decimal", "numeric"
                        Return "CAST(" & x & " AS numeric" & size & ")"
                    Case "money"
                        Return "CAST(" & x & " AS numeric(19,4))"
                    Case "float", "real"
                        Return "CAST(" & x & " AS double precision)"
                    Case Else
                        ' Any other type is cast by its own name and size. Example: CONVERT(bit,
                        ' x) gives CAST(x AS bit).
                        Return "CAST(" & x & " AS " & ty & size & ")"
                End Select
        End Select
    End Function

    ''' <summary>
    ''' The old outer join: FROM A x, B y WHERE x.c *= y.c becomes FROM A x LEFT JOIN B y ON x.c = y.c (=* the other
    ''' way round). The tables are cross-joined in their order and each optional table is left-joined after them.
    ''' </summary>
    Private Shared Function OldOuterJoin(t As List(Of Tok), s As Integer, e As Integer) As List(Of Tok)
        ' Example: FROM A x, B y, C z WHERE x.c *= y.c AND z.k = x.k becomes FROM A x CROSS JOIN C
        ' z LEFT JOIN B y ON (x.c = y.c) WHERE (z.k = x.k). Each table's alias is taken to be the
        ' last token of its FROM item.
        Dim f = FindWord(t, s, e, "FROM")
        Dim w = FindWord(t, f, e, "WHERE")
        Dim we = w
        ' The WHERE clause ends at the first GROUP, ORDER or HAVING on its level, and what follows
        ' is appended unchanged. Without a WHERE, w and we both equal e.
        While we < e AndAlso Not (t(we).Is("GROUP") OrElse t(we).Is("ORDER") OrElse t(we).Is("HAVING"))
            If t(we).IsOp("(") Then we = Match(t, we)
            we += 1
        End While
        Dim tables = Split(t, f + 1, w, ",")
        Dim aliases = tables.Select(Function(tb) t(tb.Item2 - 1).Text).ToList()
        Dim joinConds = tables.Select(Function(tb) New List(Of List(Of Tok))).ToList()
        Dim whereConds As New List(Of List(Of Tok))
        For Each c In SplitAnd(t, w + 1, we)
            Dim op = -1
            For k = c.Item1 To c.Item2 - 1
                If t(k).IsOp("(") Then
                    k = Match(t, k)
                ElseIf t(k).IsOp("*=") OrElse t(k).IsOp("=*") Then
                    op = k : Exit For
                End If
            Next
            Dim cond = t.GetRange(c.Item1, c.Item2 - c.Item1)
            If op < 0 Then whereConds.Add(cond) : Continue For
            ' The optional table is on the side without the star: for x.c *= y.c it is y, on the
            ' right of the operator, and for x.c =* y.c it is x.
            Dim optA = If(t(op).Text = "*=", op + 1, c.Item1)
            Dim optB = If(t(op).Text = "*=", c.Item2, op)
            Dim target = -1
            ' On the optional side, the first qualifier before a dot that names a FROM alias,
            ' compared without case, picks the table.
            For k = optA To optB - 2
                Dim qualifier = t(k).Text
                If (t(k).Kind = TokKind.Word OrElse t(k).Kind = TokKind.Quoted) AndAlso t(k + 1).IsOp(".") Then
                    target = aliases.FindIndex(Function(a) String.Equals(a, qualifier, StringComparison.OrdinalIgnoreCase))
                    If target >= 0 Then Exit For
                End If
            Next
            If target < 0 Then whereConds.Add(cond) : Continue For
            ' cond is a copy made by GetRange, so putting = in place of the operator leaves t
            ' unchanged.
            cond(op - c.Item1) = New Tok(TokKind.Op, "=")
            joinConds(target).Add(cond)
        Next
        ' The output starts with the branch's tokens up to and including FROM. The non-optional
        ' tables follow in their order, cross-joined, then each optional table as a LEFT JOIN with
        ' its conditions joined by AND.
        Dim r = t.GetRange(s, f + 1 - s)
        Dim first = True
        For n = 0 To tables.Count - 1
            If joinConds(n).Count > 0 Then Continue For
            If Not first Then r.Add(New Tok(TokKind.Word, "CROSS")) : r.Add(New Tok(TokKind.Word, "JOIN"))
            r.AddRange(t.GetRange(tables(n).Item1, tables(n).Item2 - tables(n).Item1))
            first = False
        Next
        For n = 0 To tables.Count - 1
            If joinConds(n).Count = 0 Then Continue For
            r.Add(New Tok(TokKind.Word, "LEFT")) : r.Add(New Tok(TokKind.Word, "JOIN"))
            r.AddRange(t.GetRange(tables(n).Item1, tables(n).Item2 - tables(n).Item1))
            r.Add(New Tok(TokKind.Word, "ON"))
            AddConditions(r, joinConds(n))
        Next
        ' Conditions without *= or =*, and those whose optional side names no FROM alias, stay in
        ' WHERE.
        If whereConds.Count > 0 Then
            r.Add(New Tok(TokKind.Word, "WHERE"))
            AddConditions(r, whereConds)
        End If
        r.AddRange(t.GetRange(we, e - we))
        Return r
    End Function

    Private Shared Sub AddConditions(r As List(Of Tok), conds As List(Of List(Of Tok)))
        ' Each condition is parenthesised before being joined with AND, so a condition that
        ' contains OR keeps its meaning.
        For n = 0 To conds.Count - 1
            If n > 0 Then r.Add(New Tok(TokKind.Word, "AND"))
            r.Add(New Tok(TokKind.Op, "("))
            r.AddRange(conds(n))
            r.Add(New Tok(TokKind.Op, ")"))
        Next
    End Sub

    ' ---------------------------------------------------------------- helpers

    ''' <summary>The index of the parenthesis closing the one at i (or the end).</summary>
    Public Shared Function Match(t As List(Of Tok), i As Integer) As Integer
        ' Nesting is counted from the ( at i. When it never closes, t.Count is returned, so the
        ' callers' loops end.
        Dim depth = 0
        For k = i To t.Count - 1
            If t(k).IsOp("(") Then
                depth += 1
            ElseIf t(k).IsOp(")") Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Return t.Count
    End Function

    ''' <summary>The first word w on this level in a..b, or b.</summary>
    Private Shared Function FindWord(t As List(Of Tok), a As Integer, b As Integer, w As String) As Integer
        ' Parenthesised parts are skipped, so a FROM inside a subquery is never found.
        Dim i = a
        While i < b
            If t(i).IsOp("(") Then
                i = Match(t, i)
            ElseIf t(i).Is(w) Then
                Return i
            End If
            i += 1
        End While
        Return b
    End Function

    ''' <summary>The ranges of a..b between separators on this level.</summary>
    Private Shared Function Split(t As List(Of Tok), a As Integer, b As Integer, sep As String) As List(Of Tuple(Of Integer, Integer))
        Dim r As New List(Of Tuple(Of Integer, Integer))
        Dim s = a
        Dim i = a
        While i < b
            If t(i).IsOp("(") Then
                i = Match(t, i)
            ElseIf t(i).IsOp(sep) Then
                r.Add(Tuple.Create(s, i))
                s = i + 1
            End If
            i += 1
        End While
        ' An empty range gives no ranges at all, but a separator always yields ranges on both of
        ' its sides. Example: a , b gives a and b; a , gives a and an empty range.
        If b > s OrElse r.Count > 0 Then r.Add(Tuple.Create(s, b))
        Return r
    End Function

    ''' <summary>The conditions of a..b joined by AND on this level (the AND of BETWEEN x AND y stays inside).</summary>
    Private Shared Function SplitAnd(t As List(Of Tok), a As Integer, b As Integer) As List(Of Tuple(Of Integer, Integer))
        Dim r As New List(Of Tuple(Of Integer, Integer))
        Dim s = a
        Dim i = a
        Dim between = False
        While i < b
            If t(i).IsOp("(") Then
                i = Match(t, i)
            ElseIf t(i).Is("BETWEEN") Then
                ' Example: x BETWEEN 1 AND 5 AND y = 2 splits into x BETWEEN 1 AND 5 and y = 2.
                between = True
            ElseIf t(i).Is("AND") Then
                If between Then
                    between = False
                Else
                    r.Add(Tuple.Create(s, i))
                    s = i + 1
                End If
            End If
            i += 1
        End While
        ' Unlike Split, this always returns at least one range, even for an empty a..b.
        r.Add(Tuple.Create(s, b))
        Return r
    End Function

    ''' <summary>
    ''' These words can end a select item but are never taken as an alias or a column name; AliasAt
    ''' and OutputNames consult this set.
    ''' </summary>
    Private Shared ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "AND", "OR", "NOT", "CASE", "WHEN", "THEN", "ELSE", "END", "IS", "LIKE", "IN", "BETWEEN", "DISTINCT", "ALL",
        "SELECT", "TOP", "ON", "BY", "AS", "NULL", "FROM", "WHERE", "EXISTS"}

    Private Shared Function IsKeyword(k As Tok) As Boolean
        Return k.Kind = TokKind.Word AndAlso Keywords.Contains(k.Text)
    End Function

    ''' <summary>The alias token of a select item x..y, or -1; exprEnd is where its expression ends.</summary>
    Private Shared Function AliasAt(t As List(Of Tok), x As Integer, y As Integer, ByRef exprEnd As Integer) As Integer
        ' Examples: a b gives alias b; a AS b gives b, with exprEnd before AS; COUNT(*) n gives n;
        ' a.b and x + y give -1, because a dot or a + cannot end an expression.
        exprEnd = y
        If y - x < 2 Then Return -1
        Dim last = t(y - 1)
        ' The alias must be a bracketed name or a word that is not a keyword, so an item ending in
        ' a string, a number or NULL has no alias.
        If Not (last.Kind = TokKind.Quoted OrElse (last.Kind = TokKind.Word AndAlso Not IsKeyword(last))) Then Return -1
        Dim prev = t(y - 2)
        If prev.Is("AS") Then
            exprEnd = y - 2
            Return y - 1
        End If
        Dim endsExpression = prev.Kind = TokKind.Quoted OrElse prev.Kind = TokKind.Str OrElse prev.Kind = TokKind.Num OrElse
                             prev.Kind = TokKind.Param OrElse prev.IsOp(")") OrElse prev.Is("END") OrElse prev.Is("NULL") OrElse
                             (prev.Kind = TokKind.Word AndAlso Not IsKeyword(prev))
        If Not endsExpression Then Return -1
        exprEnd = y - 1
        Return y - 1
    End Function

    Private Shared Function IsArith(k As Tok) As Boolean
        ' Contains matches substrings, so the length check limits a match to one of the five
        ' single characters.
        Return k IsNot Nothing AndAlso k.Kind = TokKind.Op AndAlso "+-*/%".Contains(k.Text) AndAlso k.Text.Length = 1
    End Function

    Public Shared Function QuoteLower(name As String) As String
        ' Lower-casing makes [Name] reach the same object as an unquoted Name, which PostgreSQL
        ' folds to lower case. A double quote inside the name is doubled.
        Return """" & name.ToLowerInvariant().Replace("""", """""") & """"
    End Function

    Public Shared Function QuoteString(s As String) As String
        ' Quotes inside the text are doubled again, reversing what Lex undid.
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    ''' <summary>Joins pieces of PostgreSQL text with single spaces, none around '.' nor inside parentheses' edges.</summary>
    Private Class Out
        Private ReadOnly sb As New StringBuilder()
        Public Sub Add(piece As String)
            ' Empty pieces, such as Seq over an empty range, are dropped, so no double spaces
            ' appear.
            If String.IsNullOrEmpty(piece) Then Return
            If sb.Length > 0 Then
                Dim last = sb(sb.Length - 1)
                Dim first = piece(0)
                If Not (last = "."c OrElse last = "("c OrElse piece = "." OrElse first = ","c OrElse first = ")"c) Then sb.Append(" "c)
            End If
            sb.Append(piece)
        End Sub
        Public Overrides Function ToString() As String
            Return sb.ToString()
        End Function
    End Class

End Class
