' Stand-in for the component library's criteria evaluator, written from the program's callers.
' It is the one way the stand-ins read a value by property path ([A.B.C]) from an object.
Namespace DevExpress.Data.Filtering.Helpers

    Public Class ExpressionEvaluator
        Private ReadOnly fProperties As ComponentModel.PropertyDescriptorCollection
        Private ReadOnly fCriteria As CriteriaOperator

        Public Sub New(properties As ComponentModel.PropertyDescriptorCollection, criteria As CriteriaOperator)
            fProperties = properties
            fCriteria = criteria
        End Sub

        Public Function Evaluate(obj As Object) As Object
            Return Eval(fCriteria, obj, Nothing)
        End Function

        ''' <summary>True when there is no criteria or it evaluates to True.</summary>
        Public Function Fit(obj As Object) As Boolean
            Return fCriteria Is Nothing OrElse ToBoolean(Evaluate(obj))
        End Function

        ''' <summary>Aggregates run over the given rows; anything else is read from the first row.</summary>
        Friend Function EvaluateGroup(rows As IList(Of Object)) As Object
            Return Eval(fCriteria, If(rows.Count > 0, rows(0), Nothing), rows)
        End Function

        Private Shared Function ToBoolean(value As Object) As Boolean
            Return value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso Convert.ToBoolean(value)
        End Function

        Private Function Eval(op As CriteriaOperator, obj As Object, rows As IList(Of Object)) As Object
            If op Is Nothing Then Return Nothing
            If TypeOf op Is OperandProperty Then Return GetValue(obj, DirectCast(op, OperandProperty).PropertyName)
            If TypeOf op Is OperandValue Then Return DirectCast(op, OperandValue).Value
            Dim binary = TryCast(op, BinaryOperator)
            If binary IsNot Nothing Then
                ' Only the six comparison operators are honoured here: any other
                ' BinaryOperatorType, such as Plus or Multiply, falls to the last case of
                ' CompareBy and gives left <= right. The library computes the arithmetic result
                ' instead.
                Return CompareBy(Eval(binary.LeftOperand, obj, rows), Eval(binary.RightOperand, obj, rows), binary.OperatorType)
            End If
            Dim group = TryCast(op, GroupOperator)
            If group IsNot Nothing Then
                If group.OperatorType = GroupOperatorType.And Then Return group.Operands.All(Function(o) ToBoolean(Eval(o, obj, rows)))
                Return group.Operands.Any(Function(o) ToBoolean(Eval(o, obj, rows)))
            End If
            ' Every UnaryOperator is read as Not in this stub. The library also evaluates its
            ' Minus, Plus, BitwiseNot and IsNull unary operators by their own rules.
            If TypeOf op Is UnaryOperator Then Return Not ToBoolean(Eval(DirectCast(op, UnaryOperator).Operand, obj, rows))
            Dim func = TryCast(op, FunctionOperator)
            If func IsNot Nothing Then
                ' The function type is never read: one operand always gives an is-null test, and
                ' two give the first value or, when it is null, the second. The library evaluates
                ' each FunctionOperatorType by its own rule.
                Dim value = Eval(func.Operands(0), obj, rows)
                If TypeOf value Is DBNull Then value = Nothing
                If func.Operands.Count = 1 Then Return value Is Nothing
                Return If(value, Eval(func.Operands(1), obj, rows))
            End If
            ' Any other operator, such as In or Between, fails this cast with
            ' InvalidCastException, though the library evaluates them. An aggregate here runs over
            ' the given rows, or just obj, with no collection property or condition applied.
            Dim aggregateOp = DirectCast(op, AggregateOperand)
            If rows Is Nothing Then rows = If(obj Is Nothing, New Object() {}, New Object() {obj})
            If aggregateOp.AggregateType = Filtering.Aggregate.Count Then Return rows.Count
            Dim values = rows.Select(Function(r) Eval(aggregateOp.AggregatedExpression, r, Nothing)).Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList
            If values.Count = 0 Then Return Nothing
            Select Case aggregateOp.AggregateType
                Case Filtering.Aggregate.Min : Return values.Aggregate(Function(a, b) If(CompareValues(b, a) < 0, b, a))
                Case Filtering.Aggregate.Max : Return values.Aggregate(Function(a, b) If(CompareValues(b, a) > 0, b, a))
            End Select
            Dim floating = values.Any(Function(v) TypeOf v Is Double OrElse TypeOf v Is Single)
            Dim total As Object = If(floating, CObj(values.Sum(Function(v) Convert.ToDouble(v))), values.Sum(Function(v) Convert.ToDecimal(v)))
            If aggregateOp.AggregateType = Filtering.Aggregate.Avg Then Return If(floating, CDbl(total) / values.Count, CDec(total) / values.Count)
            If floating Then Return total
            Return Convert.ChangeType(total, values(0).GetType)
        End Function

        ''' <summary>Follows the dotted path over public properties; Nothing part-way gives Nothing.
        ''' A view record answers a whole name (e.g. Dealer.TradingName) that is one of its view's properties.</summary>
        Private Function GetValue(obj As Object, path As String) As Object
            If obj Is Nothing OrElse String.IsNullOrEmpty(path) Then Return Nothing
            Dim record = TryCast(obj, Xpo.ViewRecord)
            Dim value As Object = Nothing
            If record IsNot Nothing AndAlso record.TryGetValue(path, value) Then Return value
            Dim descriptor = If(fProperties Is Nothing, Nothing, fProperties.Find(path, False))
            If descriptor IsNot Nothing AndAlso descriptor.ComponentType.IsInstanceOfType(obj) Then Return descriptor.GetValue(obj)
            value = obj
            For Each part In path.Split("."c)
                If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
                value = ReadMember(value, part)
            Next
            Return value
        End Function

        Private Shared Function ReadMember(obj As Object, name As String) As Object
            Dim record = TryCast(obj, Xpo.ViewRecord)
            Dim value As Object = Nothing
            If record IsNot Nothing AndAlso record.TryGetValue(name, value) Then Return value
            ' The most derived declaration wins, so a Shadows property is read rather than the hidden one.
            Dim t = obj.GetType
            While t IsNot Nothing
                Dim p = t.GetProperty(name, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                If p IsNot Nothing AndAlso p.GetIndexParameters.Length = 0 Then Return p.GetValue(obj, Nothing)
                t = t.BaseType
            End While
            Dim descriptor = ComponentModel.TypeDescriptor.GetProperties(obj).Find(name, False)
            Return If(descriptor Is Nothing, Nothing, descriptor.GetValue(obj))
        End Function

        Private Shared Function CompareBy(left As Object, right As Object, type As BinaryOperatorType) As Boolean
            If TypeOf left Is DBNull Then left = Nothing
            If TypeOf right Is DBNull Then right = Nothing
            If left Is Nothing OrElse right Is Nothing Then
                If type = BinaryOperatorType.Equal Then Return left Is right
                Return type = BinaryOperatorType.NotEqual AndAlso left IsNot right
            End If
            Dim c = CompareValues(left, right)
            Select Case type
                Case BinaryOperatorType.Equal : Return c = 0
                Case BinaryOperatorType.NotEqual : Return c <> 0
                Case BinaryOperatorType.Greater : Return c > 0
                Case BinaryOperatorType.Less : Return c < 0
                Case BinaryOperatorType.GreaterOrEqual : Return c >= 0
                Case Else : Return c <= 0
            End Select
        End Function

        ''' <summary>Orders two values after converting one to the other's type: numbers as numbers,
        ''' a string to the other side's type (so a Guid equals its text, an enum its name), else as text.</summary>
        Friend Shared Function CompareValues(left As Object, right As Object) As Integer
            If left Is Nothing OrElse right Is Nothing Then Return If(left Is Nothing, If(right Is Nothing, 0, -1), 1)
            Dim lt = left.GetType, rt = right.GetType
            If lt IsNot rt Then
                If CriteriaParser.IsNumber(lt) AndAlso CriteriaParser.IsNumber(rt) Then
                    If TypeOf left Is Double OrElse TypeOf left Is Single OrElse TypeOf right Is Double OrElse TypeOf right Is Single Then
                        Return Convert.ToDouble(left).CompareTo(Convert.ToDouble(right))
                    End If
                    Return Convert.ToDecimal(left).CompareTo(Convert.ToDecimal(right))
                End If
                Dim converted As Object = Nothing
                If TypeOf left Is String AndAlso TryConvert(CStr(left), rt, converted) Then
                    left = converted
                ElseIf TypeOf right Is String AndAlso TryConvert(CStr(right), lt, converted) Then
                    right = converted
                ElseIf lt.IsEnum AndAlso CriteriaParser.IsNumber(rt) Then
                    right = [Enum].ToObject(lt, right)
                ElseIf rt.IsEnum AndAlso CriteriaParser.IsNumber(lt) Then
                    left = [Enum].ToObject(rt, left)
                Else
                    Return String.CompareOrdinal(Convert.ToString(left, Globalization.CultureInfo.InvariantCulture), Convert.ToString(right, Globalization.CultureInfo.InvariantCulture))
                End If
            End If
            If TypeOf left Is String Then Return String.CompareOrdinal(CStr(left), CStr(right))
            If TypeOf left Is IComparable Then Return DirectCast(left, IComparable).CompareTo(right)
            Return If(left.Equals(right), 0, String.CompareOrdinal(left.ToString, right.ToString))
        End Function

        Private Shared Function TryConvert(text As String, type As Type, ByRef result As Object) As Boolean
            Dim inv = Globalization.CultureInfo.InvariantCulture
            Try
                If type Is GetType(Guid) Then
                    result = New Guid(text)
                ElseIf type.IsEnum Then
                    result = [Enum].Parse(type, text, True)
                ElseIf type Is GetType(Boolean) OrElse type Is GetType(DateTime) OrElse CriteriaParser.IsNumber(type) Then
                    result = Convert.ChangeType(text, type, inv)
                Else
                    Return False
                End If
                Return True
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is OverflowException
                Return False
            End Try
        End Function
    End Class
End Namespace
