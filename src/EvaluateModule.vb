''' <summary>
''' Works out the arithmetic typed into MathTextBox: numbers with decimals, + - * /, unary signs
''' and parentheses, with the usual precedence. Thousands separators (as in "1,234.50", the text
''' the box shows after a result) are skipped. Anything else, an empty expression or a division
''' by zero throws, and MathTextBox then shows 0.
''' </summary>
Module EvaluateModule
    Private expr As String
    Private pos As Integer

    Public Function Evaluate(ByVal expression As String) As Double
        expr = expression.Replace(",", "")
        pos = 0
        Dim result As Double = ParseSum()
        SkipSpaces()
        If pos < expr.Length Then Throw New FormatException("Unexpected '" & expr.Chars(pos) & "'")
        Return result
    End Function

    Private Sub SkipSpaces()
        While pos < expr.Length AndAlso Char.IsWhiteSpace(expr.Chars(pos))
            pos += 1
        End While
    End Sub

    Private Function NextIs(ByVal c As Char) As Boolean
        SkipSpaces()
        If pos < expr.Length AndAlso expr.Chars(pos) = c Then
            pos += 1
            Return True
        End If
        Return False
    End Function

    Private Function ParseSum() As Double
        Dim value As Double = ParseProduct()
        Do
            If NextIs("+"c) Then
                value += ParseProduct()
            ElseIf NextIs("-"c) Then
                value -= ParseProduct()
            Else
                Return value
            End If
        Loop
    End Function

    Private Function ParseProduct() As Double
        Dim value As Double = ParseFactor()
        Do
            If NextIs("*"c) Then
                value *= ParseFactor()
            ElseIf NextIs("/"c) Then
                Dim divisor As Double = ParseFactor()
                If divisor = 0 Then Throw New DivideByZeroException()
                value /= divisor
            Else
                Return value
            End If
        Loop
    End Function

    Private Function ParseFactor() As Double
        If NextIs("-"c) Then Return -ParseFactor()
        If NextIs("+"c) Then Return ParseFactor()
        If NextIs("("c) Then
            Dim value As Double = ParseSum()
            If Not NextIs(")"c) Then Throw New FormatException("Missing ')'")
            Return value
        End If
        Dim start As Integer = pos
        While pos < expr.Length AndAlso (Char.IsDigit(expr.Chars(pos)) OrElse expr.Chars(pos) = "."c)
            pos += 1
        End While
        If pos = start Then Throw New FormatException("Number expected")
        Return Double.Parse(expr.Substring(start, pos - start), Globalization.CultureInfo.InvariantCulture)
    End Function
End Module
