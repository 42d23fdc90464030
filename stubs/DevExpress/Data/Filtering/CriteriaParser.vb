' Stand-in for the component library's criteria parser, written from the program's callers.
' Reads what CriteriaOperator.ToString writes and what users type as filters:
' [A.B] or A, 'text', numbers, True/False/Null, #date#, {guid}, ?, = <> > < >= <=,
' And/Or/Not, parentheses, IsNull(...), Sum/Count/Avg/Min/Max(...).
Namespace DevExpress.Data.Filtering

    Friend Class CriteriaParser
        Private ReadOnly fText As String
        Private ReadOnly fParameters() As Object
        Private fPos As Integer
        Private fParameterIndex As Integer

        Public Sub New(text As String, parameters() As Object)
            fText = text
            fParameters = If(parameters, New Object() {})
        End Sub

        Friend Shared Function IsNumber(t As Type) As Boolean
            If t.IsEnum Then Return False
            Dim c = Type.GetTypeCode(t)
            Return c >= TypeCode.SByte AndAlso c <= TypeCode.Decimal
        End Function

        Public Function ParseAll() As CriteriaOperator
            Dim result = ParseGroup(GroupOperatorType.Or)
            SkipSpaces()
            If fPos < fText.Length Then Throw Fail("Unexpected text")
            Return result
        End Function

        ''' <summary>
        ''' Parse errors come out as FormatException in this stub. The library raises its own
        ''' CriteriaParserException instead.
        ''' </summary>
        Private Function Fail(message As String) As Exception
            Return New FormatException(message & " at position " & fPos & " of criteria: " & fText)
        End Function

        Private Sub SkipSpaces()
            While fPos < fText.Length AndAlso Char.IsWhiteSpace(fText(fPos))
                fPos += 1
            End While
        End Sub

        Private Function Peek() As Char
            SkipSpaces()
            Return If(fPos < fText.Length, fText(fPos), ChrW(0))
        End Function

        ''' <summary>Takes the symbol or (whole, any case) word if it comes next.</summary>
        Private Function Take(token As String) As Boolean
            SkipSpaces()
            If String.Compare(fText, fPos, token, 0, token.Length, StringComparison.OrdinalIgnoreCase) <> 0 Then Return False
            Dim after = fPos + token.Length
            If Char.IsLetter(token(0)) AndAlso after < fText.Length AndAlso (Char.IsLetterOrDigit(fText(after)) OrElse fText(after) = "_"c) Then Return False
            fPos = after
            Return True
        End Function

        Private Sub Expect(token As String)
            If Not Take(token) Then Throw Fail("Expected '" & token & "'")
        End Sub

        ''' <summary>Or binds loosest, then And, then Not, then the comparisons.</summary>
        Private Function ParseGroup(type As GroupOperatorType) As CriteriaOperator
            Dim parts As New List(Of CriteriaOperator)
            Do
                parts.Add(If(type = GroupOperatorType.Or, ParseGroup(GroupOperatorType.And), ParseNot()))
            Loop While Take(If(type = GroupOperatorType.Or, "Or", "And"))
            Return If(parts.Count = 1, parts(0), New GroupOperator(type, parts.ToArray))
        End Function

        Private Function ParseNot() As CriteriaOperator
            If Take("Not") Then
                Return New UnaryOperator(UnaryOperatorType.Not, ParseNot())
            End If
            Return ParseComparison()
        End Function

        ''' <summary>
        ''' Only the six comparisons are read here. The library's grammar also has arithmetic, Like,
        ''' In and Between. This stub leaves such text unread, so ParseAll rejects it as unexpected
        ''' text.
        ''' </summary>
        Private Function ParseComparison() As CriteriaOperator
            Dim left = ParsePrimary()
            Dim symbols = {">=", "<=", "<>", "=", ">", "<"}
            Dim types = {BinaryOperatorType.GreaterOrEqual, BinaryOperatorType.LessOrEqual, BinaryOperatorType.NotEqual,
                         BinaryOperatorType.Equal, BinaryOperatorType.Greater, BinaryOperatorType.Less}
            For i = 0 To symbols.Length - 1
                If Take(symbols(i)) Then Return New BinaryOperator(left, ParsePrimary(), types(i))
            Next
            Return left
        End Function

        Private Function ReadUntil(closing As Char) As String
            Dim start = fPos
            Dim close = fText.IndexOf(closing, start)
            If close < 0 Then Throw Fail("Missing '" & closing & "'")
            fPos = close + 1
            Return fText.Substring(start, close - start)
        End Function

        Private Function ParsePrimary() As CriteriaOperator
            Dim c = Peek()
            Dim inv = Globalization.CultureInfo.InvariantCulture
            If c = "("c Then
                fPos += 1
                Dim inner = ParseGroup(GroupOperatorType.Or)
                Expect(")")
                Return inner
            ElseIf c = "["c Then
                fPos += 1
                Return New OperandProperty(ReadUntil("]"c).Trim)
            ElseIf c = "'"c Then
                Dim sb As New Text.StringBuilder
                fPos += 1
                Do
                    sb.Append(ReadUntil("'"c))
                    If fPos < fText.Length AndAlso fText(fPos) = "'"c Then
                        sb.Append("'"c)
                        fPos += 1
                    Else
                        Exit Do
                    End If
                Loop
                Return New OperandValue(sb.ToString)
            ElseIf c = "#"c Then
                fPos += 1
                Return New OperandValue(DateTime.Parse(ReadUntil("#"c), inv))
            ElseIf c = "{"c Then
                fPos += 1
                Return New OperandValue(New Guid(ReadUntil("}"c)))
            ElseIf c = "?"c Then
                fPos += 1
                If fParameterIndex >= fParameters.Length Then Throw Fail("Missing parameter")
                Dim p = fParameters(fParameterIndex)
                fParameterIndex += 1
                Return If(TryCast(p, CriteriaOperator), New OperandValue(p))
            ElseIf Char.IsDigit(c) OrElse c = "."c OrElse (c = "-"c AndAlso fPos + 1 < fText.Length AndAlso Char.IsDigit(fText(fPos + 1))) Then
                Dim start = fPos
                fPos += 1
                While fPos < fText.Length AndAlso (Char.IsDigit(fText(fPos)) OrElse fText(fPos) = "."c)
                    fPos += 1
                End While
                Dim number = fText.Substring(start, fPos - start)
                Dim i As Integer, l As Long
                If Integer.TryParse(number, Globalization.NumberStyles.AllowLeadingSign, inv, i) Then Return New OperandValue(i)
                If Long.TryParse(number, Globalization.NumberStyles.AllowLeadingSign, inv, l) Then Return New OperandValue(l)
                Return New OperandValue(Decimal.Parse(number, inv))
            ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                Dim start = fPos
                While fPos < fText.Length AndAlso (Char.IsLetterOrDigit(fText(fPos)) OrElse fText(fPos) = "_"c OrElse fText(fPos) = "."c)
                    fPos += 1
                End While
                Dim word = fText.Substring(start, fPos - start)
                Select Case word.ToLowerInvariant
                    Case "true" : Return New OperandValue(True)
                    Case "false" : Return New OperandValue(False)
                    Case "null" : Return New OperandValue(Nothing)
                End Select
                If Peek() <> "("c Then Return New OperandProperty(word)
                fPos += 1
                Dim args As New List(Of CriteriaOperator)
                If Not Take(")") Then
                    Do
                        args.Add(ParseGroup(GroupOperatorType.Or))
                    Loop While Take(",")
                    Expect(")")
                End If
                If word.Equals("IsNull", StringComparison.OrdinalIgnoreCase) AndAlso (args.Count = 1 OrElse args.Count = 2) Then
                    Return New FunctionOperator(FunctionOperatorType.IsNull, args.ToArray)
                End If
                Dim kind As Aggregate
                If [Enum].TryParse(word, True, kind) AndAlso args.Count <= 1 AndAlso (args.Count = 1 OrElse kind = Aggregate.Count) Then
                    Return New AggregateOperand(If(args.Count = 1, args(0), Nothing), kind)
                End If
                ' Every function name other than IsNull and the five aggregates fails here. The
                ' library knows many more, such as Iif, Contains and StartsWith.
                Throw Fail("Unknown function '" & word & "'")
            End If
            Throw Fail("Unexpected character")
        End Function
    End Class
End Namespace
