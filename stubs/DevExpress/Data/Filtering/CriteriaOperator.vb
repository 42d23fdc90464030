' Stand-in for the component library's criteria objects, written from the program's callers.
' A criteria prints as text that CriteriaOperator.Parse reads back.
Namespace DevExpress.Data.Filtering

    Public MustInherit Class CriteriaOperator

        ''' <summary>Reads criteria text; each "?" takes the next parameter. Empty text gives Nothing.</summary>
        Public Shared Function Parse(text As String, ParamArray parameters() As Object) As CriteriaOperator
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            Return New CriteriaParser(text, parameters).ParseAll()
        End Function

        Public Overrides Function ToString() As String
            Dim sb As New Text.StringBuilder
            Write(sb)
            Return sb.ToString
        End Function

        Friend MustOverride Sub Write(sb As Text.StringBuilder)

        ''' <summary>Writes an operand of a comparison, bracketing what binds looser.</summary>
        Friend Shared Sub WriteOperand(sb As Text.StringBuilder, op As CriteriaOperator, bracketComparisons As Boolean)
            If op Is Nothing Then
                sb.Append("Null")
            ElseIf TypeOf op Is GroupOperator OrElse (bracketComparisons AndAlso TypeOf op Is BinaryOperator) Then
                sb.Append("("c) : op.Write(sb) : sb.Append(")"c)
            Else
                op.Write(sb)
            End If
        End Sub

        Public Shared Operator =(left As CriteriaOperator, right As CriteriaOperator) As BinaryOperator
            Return New BinaryOperator(left, right, BinaryOperatorType.Equal)
        End Operator
        Public Shared Operator <>(left As CriteriaOperator, right As CriteriaOperator) As BinaryOperator
            Return New BinaryOperator(left, right, BinaryOperatorType.NotEqual)
        End Operator
        Public Shared Operator <(left As CriteriaOperator, right As CriteriaOperator) As BinaryOperator
            Return New BinaryOperator(left, right, BinaryOperatorType.Less)
        End Operator
        Public Shared Operator >(left As CriteriaOperator, right As CriteriaOperator) As BinaryOperator
            Return New BinaryOperator(left, right, BinaryOperatorType.Greater)
        End Operator
        Public Shared Operator <=(left As CriteriaOperator, right As CriteriaOperator) As BinaryOperator
            Return New BinaryOperator(left, right, BinaryOperatorType.LessOrEqual)
        End Operator
        Public Shared Operator >=(left As CriteriaOperator, right As CriteriaOperator) As BinaryOperator
            Return New BinaryOperator(left, right, BinaryOperatorType.GreaterOrEqual)
        End Operator
        Public Shared Operator And(left As CriteriaOperator, right As CriteriaOperator) As GroupOperator
            Return New GroupOperator(GroupOperatorType.And, left, right)
        End Operator
        Public Shared Operator Or(left As CriteriaOperator, right As CriteriaOperator) As GroupOperator
            Return New GroupOperator(GroupOperatorType.Or, left, right)
        End Operator
        Public Shared Operator Not(operand As CriteriaOperator) As UnaryOperator
            Return New UnaryOperator(UnaryOperatorType.Not, operand)
        End Operator

        Public Shared Widening Operator CType(value As String) As CriteriaOperator
            Return New OperandValue(value)
        End Operator
        Public Shared Widening Operator CType(value As Integer) As CriteriaOperator
            Return New OperandValue(value)
        End Operator
        Public Shared Widening Operator CType(value As Long) As CriteriaOperator
            Return New OperandValue(value)
        End Operator
        Public Shared Widening Operator CType(value As Decimal) As CriteriaOperator
            Return New OperandValue(value)
        End Operator
        Public Shared Widening Operator CType(value As Double) As CriteriaOperator
            Return New OperandValue(value)
        End Operator
        Public Shared Widening Operator CType(value As Boolean) As CriteriaOperator
            Return New OperandValue(value)
        End Operator
        Public Shared Widening Operator CType(value As Guid) As CriteriaOperator
            Return New OperandValue(value)
        End Operator
        Public Shared Widening Operator CType(value As DateTime) As CriteriaOperator
            Return New OperandValue(value)
        End Operator
    End Class

    Public Class OperandProperty
        Inherits CriteriaOperator

        Public Sub New()
        End Sub

        Public Sub New(propertyName As String)
            Me.PropertyName = propertyName
        End Sub

        Public Property PropertyName As String

        Friend Overrides Sub Write(sb As Text.StringBuilder)
            sb.Append("["c).Append(PropertyName).Append("]"c)
        End Sub
    End Class

    Public Class OperandValue
        Inherits CriteriaOperator

        Public Sub New()
        End Sub

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object

        Friend Overrides Sub Write(sb As Text.StringBuilder)
            Dim inv = Globalization.CultureInfo.InvariantCulture
            Dim v = Value
            If v Is Nothing OrElse TypeOf v Is DBNull Then
                sb.Append("Null")
            ElseIf TypeOf v Is Boolean Then
                sb.Append(If(CBool(v), "True", "False"))
            ElseIf TypeOf v Is Guid Then
                sb.Append("{"c).Append(v.ToString).Append("}"c)
            ElseIf TypeOf v Is DateTime Then
                Dim d = CDate(v)
                sb.Append("#"c).Append(d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), inv)).Append("#"c)
            ElseIf Not TypeOf v Is [Enum] AndAlso CriteriaParser.IsNumber(v.GetType) Then
                sb.Append(Convert.ToString(v, inv))
            Else
                sb.Append("'"c).Append(Convert.ToString(v, inv).Replace("'", "''")).Append("'"c)
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Only the six comparisons exist in this stub. The library's enum also has arithmetic and
    ''' bitwise members such as Plus and BitwiseAnd, which this stub cannot build, write or parse.
    ''' </summary>
    Public Enum BinaryOperatorType
        Equal
        NotEqual
        Greater
        Less
        LessOrEqual
        GreaterOrEqual
    End Enum

    Public Class BinaryOperator
        Inherits CriteriaOperator

        Friend ReadOnly LeftOperand As CriteriaOperator
        Friend ReadOnly RightOperand As CriteriaOperator
        Friend ReadOnly OperatorType As BinaryOperatorType

        Public Sub New(left As CriteriaOperator, right As CriteriaOperator, type As BinaryOperatorType)
            LeftOperand = left
            RightOperand = right
            OperatorType = type
        End Sub

        Friend Overrides Sub Write(sb As Text.StringBuilder)
            WriteOperand(sb, LeftOperand, True)
            sb.Append(" "c).Append({"=", "<>", ">", "<", "<=", ">="}(OperatorType)).Append(" "c)
            WriteOperand(sb, RightOperand, True)
        End Sub
    End Class

    Public Enum GroupOperatorType
        [And]
        [Or]
    End Enum

    Public Class GroupOperator
        Inherits CriteriaOperator

        Friend ReadOnly OperatorType As GroupOperatorType
        Friend ReadOnly Operands As New List(Of CriteriaOperator)

        Public Sub New(type As GroupOperatorType, ParamArray operands() As CriteriaOperator)
            OperatorType = type
            Me.Operands.AddRange(operands.Where(Function(o) o IsNot Nothing))
        End Sub

        ''' <summary>Joins two criteria; a Nothing side is dropped, so one given criteria comes back as it is.</summary>
        Public Shared Function Combine(type As GroupOperatorType, left As CriteriaOperator, right As CriteriaOperator) As CriteriaOperator
            If left Is Nothing Then Return right
            If right Is Nothing Then Return left
            Return New GroupOperator(type, left, right)
        End Function

        Friend Overrides Sub Write(sb As Text.StringBuilder)
            For i = 0 To Operands.Count - 1
                If i > 0 Then sb.Append(If(OperatorType = GroupOperatorType.And, " And ", " Or "))
                WriteOperand(sb, Operands(i), False)
            Next
        End Sub
    End Class

    Public Enum UnaryOperatorType
        [Not]
    End Enum

    Public Class UnaryOperator
        Inherits CriteriaOperator

        Friend ReadOnly Operand As CriteriaOperator

        ''' <summary>
        ''' The type argument is dropped and Write always emits Not. The library's UnaryOperator
        ''' keeps its OperatorType and also covers Minus, Plus, BitwiseNot and IsNull.
        ''' </summary>
        Public Sub New(type As UnaryOperatorType, operand As CriteriaOperator)
            Me.Operand = operand
        End Sub

        Friend Overrides Sub Write(sb As Text.StringBuilder)
            sb.Append("Not (")
            If Operand Is Nothing Then sb.Append("Null") Else Operand.Write(sb)
            sb.Append(")"c)
        End Sub
    End Class

    Public Enum FunctionOperatorType
        IsNull
    End Enum

    ''' <summary>IsNull(x) tests for Nothing; IsNull(x, y) gives y where x is Nothing.</summary>
    Public Class FunctionOperator
        Inherits CriteriaOperator

        Friend ReadOnly Operands As New List(Of CriteriaOperator)

        ''' <summary>
        ''' The type argument is dropped and Write always emits IsNull. The library's
        ''' FunctionOperator stores its OperatorType and supports many other functions.
        ''' </summary>
        Public Sub New(type As FunctionOperatorType, ParamArray operands() As CriteriaOperator)
            Me.Operands.AddRange(operands)
        End Sub

        Friend Overrides Sub Write(sb As Text.StringBuilder)
            sb.Append("IsNull(")
            For i = 0 To Operands.Count - 1
                If i > 0 Then sb.Append(", ")
                WriteOperand(sb, Operands(i), False)
            Next
            sb.Append(")"c)
        End Sub
    End Class

    ''' <summary>
    ''' The library's Aggregate enum also has Exists and Single, which this stub lacks.
    ''' </summary>
    Public Enum Aggregate
        Count
        Sum
        Avg
        Min
        Max
    End Enum

    ''' <summary>An aggregate over the rows of a group (a grouped view's row), e.g. Sum([Total]) or Count().</summary>
    Public Class AggregateOperand
        Inherits CriteriaOperator

        Friend ReadOnly AggregatedExpression As CriteriaOperator
        Friend ReadOnly AggregateType As Aggregate

        Public Sub New(aggregatedExpression As CriteriaOperator, type As Aggregate)
            Me.AggregatedExpression = aggregatedExpression
            AggregateType = type
        End Sub

        Friend Overrides Sub Write(sb As Text.StringBuilder)
            sb.Append(AggregateType.ToString).Append("("c)
            If AggregatedExpression IsNot Nothing Then WriteOperand(sb, AggregatedExpression, False)
            sb.Append(")"c)
        End Sub
    End Class
End Namespace
