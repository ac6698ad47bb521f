' Stand-in for the criteria language of DevExpress reports and data sources (see README.md): the
' part the project's FilterStrings and ExpressionBindings use.
Imports System.Globalization

Namespace DevExpress.XtraReports

    ''' <summary>
    ''' Evaluates one expression: [field] and [table.field] names, ?name and [Parameters.name]
    ''' parameters (both asked of the lookup as "Parameters.name"), 'text', numbers, true and false,
    ''' = and == (equality), parentheses, and the functions Iif, FormatString and StartsWith.
    ''' </summary>
    Friend Class Criteria
        Private ReadOnly text As String
        Private ReadOnly lookup As Func(Of String, Object)
        Private pos As Integer

        Private Sub New(text As String, lookup As Func(Of String, Object))
            Me.text = text
            Me.lookup = lookup
        End Sub

        Friend Shared Function Evaluate(text As String, lookup As Func(Of String, Object)) As Object
            Dim parser As New Criteria(If(text, ""), lookup)
            Dim value = parser.Comparison()
            parser.SkipSpaces()
            If parser.pos < parser.text.Length Then Throw parser.Fault()
            Return value
        End Function

        ''' <summary>True when the row passes the filter; an empty filter passes every row.</summary>
        Friend Shared Function Passes(filter As String, lookup As Func(Of String, Object)) As Boolean
            Return String.IsNullOrWhiteSpace(filter) OrElse IsTrue(Evaluate(filter, lookup))
        End Function

        ''' <summary>
        ''' Only = and == are read here, left to right; an expression with And, Or, Not, &lt;, &gt;
        ''' or arithmetic, which DevExpress criteria accept, stops the parse early, so Evaluate
        ''' throws FormatException.
        ''' </summary>
        Private Function Comparison() As Object
            Dim left = Primary()
            Do
                SkipSpaces()
                If pos >= text.Length OrElse text(pos) <> "="c Then Return left
                pos += If(pos + 1 < text.Length AndAlso text(pos + 1) = "="c, 2, 1)
                left = AreEqual(left, Primary())
            Loop
        End Function

        Private Function Primary() As Object
            SkipSpaces()
            If pos >= text.Length Then Throw Fault()
            Dim ch = text(pos)
            If ch = "["c Then
                Dim close = text.IndexOf("]"c, pos)
                If close < 0 Then Throw Fault()
                Dim name = text.Substring(pos + 1, close - pos - 1)
                pos = close + 1
                Return lookup(name)
            ElseIf ch = "?"c Then
                pos += 1
                Return lookup("Parameters." & Word())
            ElseIf ch = "'"c Then
                Return Quoted()
            ElseIf Char.IsDigit(ch) Then
                Dim start = pos
                While pos < text.Length AndAlso (Char.IsDigit(text(pos)) OrElse text(pos) = "."c)
                    pos += 1
                End While
                Return Decimal.Parse(text.Substring(start, pos - start), CultureInfo.InvariantCulture)
            ElseIf ch = "("c Then
                pos += 1
                Dim value = Comparison()
                Expect(")"c)
                Return value
            ElseIf Char.IsLetter(ch) Then
                Dim name = Word()
                If name.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
                If name.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return False
                Expect("("c)
                Dim args As New List(Of Object)
                SkipSpaces()
                If pos < text.Length AndAlso text(pos) <> ")"c Then
                    Do
                        args.Add(Comparison())
                        SkipSpaces()
                        If pos >= text.Length OrElse text(pos) <> ","c Then Exit Do
                        pos += 1
                    Loop
                End If
                Expect(")"c)
                Return CallFunction(name, args)
            End If
            Throw Fault()
        End Function

        Private Function Quoted() As String
            Dim result As New Text.StringBuilder()
            pos += 1
            Do
                If pos >= text.Length Then Throw Fault()
                If text(pos) = "'"c Then
                    pos += 1
                    If pos >= text.Length OrElse text(pos) <> "'"c Then Return result.ToString()
                End If
                result.Append(text(pos))
                pos += 1
            Loop
        End Function

        Private Shared Function CallFunction(name As String, args As List(Of Object)) As Object
            Select Case name.ToLowerInvariant()
                Case "iif"
                    ' Iif takes exactly three arguments in this stub; DevExpress also accepts
                    ' longer odd-length chains of condition and value pairs.
                    If args.Count = 3 Then Return If(IsTrue(args(0)), args(1), args(2))
                Case "formatstring"
                    If args.Count >= 1 Then Return String.Format(CultureInfo.CurrentCulture, CStr(args(0)), args.Skip(1).ToArray())
                Case "startswith"
                    If args.Count = 2 Then
                        Return args(0) IsNot Nothing AndAlso args(1) IsNot Nothing AndAlso
                            Convert.ToString(args(0), CultureInfo.InvariantCulture).StartsWith(Convert.ToString(args(1), CultureInfo.InvariantCulture), StringComparison.Ordinal)
                    End If
                ' Every function but these three throws NotSupportedException, though DevExpress
                ' criteria define many more, such as Contains or Len.
                Case Else
                    Throw New NotSupportedException("Función no admitida en la expresión: " & name)
            End Select
            Throw New ArgumentException("Cantidad de argumentos incorrecta para " & name)
        End Function

        ''' <summary>Nothing equals only Nothing; a Boolean compares as Boolean, numbers as numbers,
        ''' anything else as its invariant text, so [IdLista] = ?parameter1 holds for 7 and "7".</summary>
        Friend Shared Function AreEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is Nothing AndAlso b Is Nothing
            If TypeOf a Is Boolean OrElse TypeOf b Is Boolean Then Return CBool(a) = CBool(b)
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            Return Convert.ToString(a, CultureInfo.InvariantCulture) = Convert.ToString(b, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function IsNumber(value As Object) As Boolean
            Dim code = Type.GetTypeCode(value.GetType())
            Return code >= TypeCode.SByte AndAlso code <= TypeCode.Decimal
        End Function

        Private Shared Function IsTrue(value As Object) As Boolean
            Return value IsNot Nothing AndAlso CBool(value)
        End Function

        Private Function Word() As String
            Dim start = pos
            While pos < text.Length AndAlso (Char.IsLetterOrDigit(text(pos)) OrElse text(pos) = "_"c)
                pos += 1
            End While
            If pos = start Then Throw Fault()
            Return text.Substring(start, pos - start)
        End Function

        Private Sub SkipSpaces()
            While pos < text.Length AndAlso Char.IsWhiteSpace(text(pos))
                pos += 1
            End While
        End Sub

        Private Sub Expect(ch As Char)
            SkipSpaces()
            If pos >= text.Length OrElse text(pos) <> ch Then Throw Fault()
            pos += 1
        End Sub

        Private Function Fault() As FormatException
            Return New FormatException("Expresión no válida en la posición " & pos & ": " & text)
        End Function
    End Class

End Namespace
