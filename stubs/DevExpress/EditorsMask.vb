' Stand-in for the DevExpress editors' input masks (Numeric and RegEx): a plain Windows Forms replacement written
' for this program. A RegEx mask is followed by a small matcher that tells whether typed text can still grow into
' a match; patterns it cannot read are not enforced.
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Reads only literals, '.', bracket classes, the escapes \d \w \s and their negations,
    ''' alternation, plain and (?:) groups, and the quantifiers ?, *, + and {m,n}. Anything else,
    ''' such as anchors, lookarounds or other letter escapes, makes the constructor throw, so
    ''' TryCreate returns Nothing and this stub leaves the RegEx mask unenforced, whereas DevExpress
    ''' editors enforce their RegEx masks.
    ''' </summary>
    Friend Class RegexPrefixMatcher

        Private Class State
            Public Pred As Func(Of Char, Boolean)   ' Nothing: an empty move
            Public Literal As Char?                 ' the one char Pred accepts, when it is a plain literal
            Public Outs As New List(Of State)
            Public Accept As Boolean
        End Class

        Private MustInherit Class Node
        End Class

        Private Class CharNode
            Inherits Node
            Public Pred As Func(Of Char, Boolean)
            Public Literal As Char?
        End Class

        Private Class SeqNode
            Inherits Node
            Public Items As New List(Of Node)
        End Class

        Private Class AltNode
            Inherits Node
            Public Items As New List(Of Node)
        End Class

        Private Class RepNode
            Inherits Node
            Public Item As Node
            Public Min As Integer
            Public Max As Integer   ' -1: no limit
        End Class

        Private ReadOnly mStart As State
        Private mPattern As String
        Private mPos As Integer

        Private Sub New(pattern As String)
            mPattern = pattern
            mPos = 0
            Dim ast = ParseAlt()
            If mPos <> mPattern.Length Then Throw New FormatException()
            Dim accept As New State With {.Accept = True}
            mStart = Compile(ast, accept)
        End Sub

        ''' <summary>A matcher for the pattern, or Nothing when the pattern uses something it does not read.</summary>
        Public Shared Function TryCreate(pattern As String) As RegexPrefixMatcher
            If String.IsNullOrEmpty(pattern) Then Return Nothing
            Try
                Return New RegexPrefixMatcher(pattern)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ' ---- parsing ----

        Private Function Peek() As Char
            If mPos < mPattern.Length Then Return mPattern(mPos)
            Return ChrW(0)
        End Function

        Private Function ParseAlt() As Node
            Dim alt As New AltNode
            alt.Items.Add(ParseSeq())
            While mPos < mPattern.Length AndAlso Peek() = "|"c
                mPos += 1
                alt.Items.Add(ParseSeq())
            End While
            If alt.Items.Count = 1 Then Return alt.Items(0)
            Return alt
        End Function

        Private Function ParseSeq() As Node
            Dim seq As New SeqNode
            While mPos < mPattern.Length AndAlso Peek() <> "|"c AndAlso Peek() <> ")"c
                Dim atom = ParseAtom()
                atom = ParseQuantifiers(atom)
                seq.Items.Add(atom)
            End While
            Return seq
        End Function

        Private Function ParseQuantifiers(atom As Node) As Node
            Do
                Dim c = Peek()
                If c = "?"c Then
                    mPos += 1 : atom = New RepNode With {.Item = atom, .Min = 0, .Max = 1}
                ElseIf c = "*"c Then
                    mPos += 1 : atom = New RepNode With {.Item = atom, .Min = 0, .Max = -1}
                ElseIf c = "+"c Then
                    mPos += 1 : atom = New RepNode With {.Item = atom, .Min = 1, .Max = -1}
                ElseIf c = "{"c Then
                    Dim close = mPattern.IndexOf("}"c, mPos)
                    If close < 0 Then Throw New FormatException()
                    Dim body = mPattern.Substring(mPos + 1, close - mPos - 1)
                    Dim parts = body.Split(","c)
                    Dim mn = Integer.Parse(parts(0))
                    Dim mx = mn
                    If parts.Length = 2 Then mx = If(parts(1).Trim() = "", -1, Integer.Parse(parts(1)))
                    If parts.Length > 2 Then Throw New FormatException()
                    mPos = close + 1
                    atom = New RepNode With {.Item = atom, .Min = mn, .Max = mx}
                Else
                    Return atom
                End If
            Loop
        End Function

        Private Function ParseAtom() As Node
            Dim c = Peek()
            mPos += 1
            Select Case c
                Case "("c
                    If Peek() = "?"c Then
                        If mPos + 1 < mPattern.Length AndAlso mPattern(mPos + 1) = ":"c Then
                            mPos += 2
                        Else
                            Throw New FormatException()
                        End If
                    End If
                    Dim inner = ParseAlt()
                    If Peek() <> ")"c Then Throw New FormatException()
                    mPos += 1
                    Return inner
                Case "["c
                    Return ParseClass()
                Case "\"c
                    Return ParseEscape()
                Case "."c
                    Return New CharNode With {.Pred = Function(ch) ch <> ControlChars.Lf}
                Case "^"c, "$"c, ")"c, "*"c, "+"c, "?"c, "{"c
                    Throw New FormatException()
                Case Else
                    Dim lit = c
                    Return New CharNode With {.Pred = Function(ch) ch = lit, .Literal = lit}
            End Select
        End Function

        Private Function ParseEscape() As Node
            Dim c = Peek()
            mPos += 1
            Dim p = EscapePred(c)
            If p IsNot Nothing Then Return New CharNode With {.Pred = p}
            If Char.IsLetterOrDigit(c) Then Throw New FormatException()
            Dim lit = c
            Return New CharNode With {.Pred = Function(ch) ch = lit, .Literal = lit}
        End Function

        Private Shared Function EscapePred(c As Char) As Func(Of Char, Boolean)
            Select Case c
                Case "d"c : Return Function(ch) ch >= "0"c AndAlso ch <= "9"c
                Case "D"c : Return Function(ch) Not (ch >= "0"c AndAlso ch <= "9"c)
                Case "w"c : Return Function(ch) Char.IsLetterOrDigit(ch) OrElse ch = "_"c
                Case "W"c : Return Function(ch) Not (Char.IsLetterOrDigit(ch) OrElse ch = "_"c)
                Case "s"c : Return Function(ch) Char.IsWhiteSpace(ch)
                Case "S"c : Return Function(ch) Not Char.IsWhiteSpace(ch)
            End Select
            Return Nothing
        End Function

        Private Function ParseClass() As Node
            Dim negate = False
            If Peek() = "^"c Then negate = True : mPos += 1
            Dim tests As New List(Of Func(Of Char, Boolean))
            Dim first = True
            While mPos < mPattern.Length AndAlso (Peek() <> "]"c OrElse first)
                first = False
                Dim c = Peek()
                mPos += 1
                If c = "\"c Then
                    Dim e = Peek()
                    mPos += 1
                    Dim p = EscapePred(e)
                    If p IsNot Nothing Then tests.Add(p) : Continue While
                    c = e
                End If
                If Peek() = "-"c AndAlso mPos + 1 < mPattern.Length AndAlso mPattern(mPos + 1) <> "]"c Then
                    Dim hi = mPattern(mPos + 1)
                    mPos += 2
                    Dim lo = c
                    tests.Add(Function(ch) ch >= lo AndAlso ch <= hi)
                Else
                    Dim lit = c
                    tests.Add(Function(ch) ch = lit)
                End If
            End While
            If Peek() <> "]"c Then Throw New FormatException()
            mPos += 1
            Dim all = tests.ToArray()
            Return New CharNode With {.Pred = Function(ch)
                                                  Dim hit = all.Any(Function(t) t(ch))
                                                  Return hit Xor negate
                                              End Function}
        End Function

        ' ---- building ----

        Private Shared Function Compile(n As Node, nxt As State) As State
            If TypeOf n Is CharNode Then
                Dim cn = CType(n, CharNode)
                Dim s As New State With {.Pred = cn.Pred, .Literal = cn.Literal}
                s.Outs.Add(nxt)
                Return s
            ElseIf TypeOf n Is SeqNode Then
                Dim cur = nxt
                Dim items = CType(n, SeqNode).Items
                For i = items.Count - 1 To 0 Step -1
                    cur = Compile(items(i), cur)
                Next
                Return cur
            ElseIf TypeOf n Is AltNode Then
                Dim s As New State
                For Each it In CType(n, AltNode).Items
                    s.Outs.Add(Compile(it, nxt))
                Next
                Return s
            Else
                Dim r = CType(n, RepNode)
                Dim cur = nxt
                If r.Max = -1 Then
                    Dim loopState As New State
                    loopState.Outs.Add(Compile(r.Item, loopState))
                    loopState.Outs.Add(nxt)
                    cur = loopState
                Else
                    For i = 1 To r.Max - r.Min
                        Dim s As New State
                        s.Outs.Add(Compile(r.Item, cur))
                        s.Outs.Add(cur)
                        cur = s
                    Next
                End If
                For i = 1 To r.Min
                    cur = Compile(r.Item, cur)
                Next
                Return cur
            End If
        End Function

        ' ---- running ----

        Private Shared Function Closure(states As IEnumerable(Of State)) As HashSet(Of State)
            Dim result As New HashSet(Of State)
            Dim stack As New Stack(Of State)(states)
            While stack.Count > 0
                Dim s = stack.Pop()
                If Not result.Add(s) Then Continue While
                If s.Pred Is Nothing Then
                    For Each o In s.Outs
                        stack.Push(o)
                    Next
                End If
            End While
            Return result
        End Function

        Private Function Run(text As String) As HashSet(Of State)
            Dim cur = Closure({mStart})
            For Each ch In text
                Dim nxt As New List(Of State)
                For Each s In cur
                    If s.Pred IsNot Nothing AndAlso s.Pred(ch) Then nxt.AddRange(s.Outs)
                Next
                cur = Closure(nxt)
                If cur.Count = 0 Then Exit For
            Next
            Return cur
        End Function

        ''' <summary>True when text is the start of some match (or a whole match).</summary>
        Public Function IsPrefix(text As String) As Boolean
            Return Run(text).Count > 0
        End Function

        Public Function IsMatch(text As String) As Boolean
            Return Run(text).Any(Function(s) s.Accept)
        End Function

        ''' <summary>The literal chars that must follow text (e.g. the "/" of a date), for AutoComplete.</summary>
        Public Function ForcedSuffix(text As String) As String
            Dim sb As New Text.StringBuilder
            Dim cur = Run(text)
            Do While cur.Count > 0 AndAlso sb.Length < 20
                If cur.Any(Function(s) s.Accept) Then Exit Do
                Dim moving = cur.Where(Function(s) s.Pred IsNot Nothing).ToList()
                If moving.Count = 0 OrElse moving.Any(Function(s) Not s.Literal.HasValue) Then Exit Do
                Dim c = moving(0).Literal.Value
                If moving.Any(Function(s) s.Literal.Value <> c) Then Exit Do
                sb.Append(c)
                Dim nxt As New List(Of State)
                For Each s In moving
                    nxt.AddRange(s.Outs)
                Next
                cur = Closure(nxt)
            Loop
            Return sb.ToString()
        End Function
    End Class

    ''' <summary>Numeric mask helpers: the mask string is a .NET numeric format ("n", "n2", "f2", "d").</summary>
    Friend Module NumericMask

        Friend Function Precision(mask As String) As Integer
            Dim m = If(mask, "").Trim()
            If m = "" Then Return 2
            Dim letter = Char.ToLowerInvariant(m(0))
            Dim digits As Integer
            If m.Length > 1 AndAlso Integer.TryParse(m.Substring(1), digits) Then
                If letter = "d"c Then Return 0
                Return digits
            End If
            If letter = "d"c Then Return 0
            If "ncfpe".IndexOf(letter) >= 0 Then Return Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalDigits
            ' a custom pattern such as "#,##0.00"
            Dim dot = m.IndexOf("."c)
            If dot < 0 Then Return 0
            Return m.Length - dot - 1
        End Function

        Friend Function TryParse(text As String, ByRef value As Decimal) As Boolean
            Dim t = If(text, "").Trim()
            If t = "" Then Return False
            Return Decimal.TryParse(t, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, value) OrElse
                   Decimal.TryParse(t, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, value)
        End Function

        Friend Function ToDecimal(value As Object, ByRef result As Decimal) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If TypeOf value Is String Then Return TryParse(CStr(value), result)
            Try
                result = Convert.ToDecimal(value)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>The value as the mask shows it (group separators, fixed decimals).</summary>
        Friend Function Format(mask As String, d As Decimal) As String
            Try
                Return d.ToString(mask)
            Catch ex As FormatException
                Return d.ToString()
            End Try
        End Function

        ''' <summary>The value as typed while editing (no group separators).</summary>
        Friend Function EditText(mask As String, d As Decimal) As String
            Return d.ToString("F" & Precision(mask))
        End Function

        ''' <summary>Whether a typed char may go into text at selStart (replacing selLength chars).</summary>
        Friend Function Accepts(mask As String, text As String, selStart As Integer, selLength As Integer, ch As Char) As Boolean
            Dim nf = Globalization.NumberFormatInfo.CurrentInfo
            Dim result = text.Substring(0, selStart) & ch & text.Substring(Math.Min(text.Length, selStart + selLength))
            Dim decSep = nf.NumberDecimalSeparator
            If Char.IsDigit(ch) Then
                Dim dot = result.IndexOf(decSep)
                If dot >= 0 AndAlso result.Length - dot - decSep.Length > Precision(mask) Then Return False
                Return True
            End If
            If ch.ToString() = decSep Then
                Return Precision(mask) > 0 AndAlso text.Remove(selStart, Math.Min(selLength, text.Length - selStart)).IndexOf(decSep) < 0
            End If
            If ch.ToString() = nf.NegativeSign Then Return selStart = 0 AndAlso Not result.Substring(1).Contains(nf.NegativeSign)
            If ch.ToString() = nf.NumberGroupSeparator Then Return True
            Return False
        End Function
    End Module

End Namespace
