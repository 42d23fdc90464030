' Stand-in for the component library's views, written from the program's callers.
' A view gives one ViewRecord per object of ObjectType that fits Criteria, holding the value of each view
' property; when a property has Group = True, one record per group, the other properties aggregated over it.
Namespace DevExpress.Xpo

    ''' <summary>
    ''' Unlike the library's SortDirection, which also has Ascending, this stub has only None and
    ''' Descending, so BuildRows can sort a view property only in descending order.
    ''' </summary>
    Public Enum SortDirection
        None
        Descending
    End Enum

    Public Class ViewProperty

        Public Sub New(name As String, sorting As SortDirection, [property] As String, group As Boolean, fetch As Boolean)
            Me.New(name, sorting, Data.Filtering.CriteriaOperator.Parse([property]), group, fetch)
        End Sub

        Public Sub New(name As String, sorting As SortDirection, [property] As Data.Filtering.CriteriaOperator, group As Boolean, fetch As Boolean)
            Me.Name = name
            Me.Sorting = sorting
            Me.Property = [property]
            Me.Group = group
            Me.Fetch = fetch
        End Sub

        Public Property Name As String
        Public Property [Property] As Data.Filtering.CriteriaOperator
        Public Property Sorting As SortDirection
        Public Property Group As Boolean
        Public Property Fetch As Boolean
    End Class

    Public Class ViewPropertiesCollection
        Inherits ObjectModel.Collection(Of ViewProperty)

        Private ReadOnly fView As XPView

        Friend Sub New(view As XPView)
            fView = view
        End Sub

        Public Sub AddRange(properties() As ViewProperty)
            For Each p In properties
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As ViewProperty)
            MyBase.InsertItem(index, item)
            fView.Reload()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            fView.Reload()
        End Sub
    End Class

    Public Class ViewRecord
        Private ReadOnly fNames() As String
        Private ReadOnly fValues() As Object

        Friend Sub New(names() As String, values() As Object)
            fNames = names
            fValues = values
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return fValues(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Dim value As Object = Nothing
                TryGetValue(name, value)
                Return value
            End Get
        End Property

        Default Public ReadOnly Property Item(prop As Data.Filtering.OperandProperty) As Object
            Get
                Return Item(prop.PropertyName)
            End Get
        End Property

        Friend Function TryGetValue(name As String, ByRef value As Object) As Boolean
            Dim index = Array.IndexOf(fNames, name)
            If index < 0 Then Return False
            value = fValues(index)
            Return True
        End Function
    End Class

    Public Class XPView
        Inherits XPListBase

        Private fSession As Session
        Private fObjectType As Type
        Private fCriteria As Data.Filtering.CriteriaOperator
        Private ReadOnly fProperties As ViewPropertiesCollection
        Private fRows As List(Of ViewRecord)

        Public Sub New()
            fProperties = New ViewPropertiesCollection(Me)
        End Sub

        Public Sub New(session As Session, objectType As Type)
            Me.New()
            fSession = session
            fObjectType = objectType
        End Sub

        Public Property Session As Session
            Get
                Return fSession
            End Get
            Set(value As Session)
                fSession = value
                Reload()
            End Set
        End Property

        Public Property ObjectType As Type
            Get
                Return fObjectType
            End Get
            Set(value As Type)
                fObjectType = value
                Reload()
            End Set
        End Property

        Public Property Criteria As Data.Filtering.CriteriaOperator
            Get
                Return fCriteria
            End Get
            Set(value As Data.Filtering.CriteriaOperator)
                fCriteria = value
                Reload()
            End Set
        End Property

        Public ReadOnly Property Properties As ViewPropertiesCollection
            Get
                Return fProperties
            End Get
        End Property

        Friend Sub Reload()
            fRows = Nothing
            OnListChanged(ComponentModel.ListChangedType.Reset, -1)
        End Sub

        Friend Overrides ReadOnly Property Items As IList
            Get
                If fRows Is Nothing Then fRows = BuildRows()
                Return fRows
            End Get
        End Property

        Private Function BuildRows() As List(Of ViewRecord)
            Dim rows As New List(Of ViewRecord)
            If fSession Is Nothing OrElse fObjectType Is Nothing Then Return rows
            Dim props = fProperties.ToArray
            Dim names = props.Select(Function(p) p.Name).ToArray
            Dim evaluators = props.Select(Function(p) New Data.Filtering.Helpers.ExpressionEvaluator(Nothing, p.Property)).ToArray
            Dim objects = fSession.GetObjects(fObjectType, fCriteria)
            Dim grouped = Enumerable.Range(0, props.Length).Where(Function(i) props(i).Group).ToArray
            If grouped.Length = 0 Then
                For Each o In objects
                    rows.Add(New ViewRecord(names, evaluators.Select(Function(e) e.Evaluate(o)).ToArray))
                Next
            Else
                ' Groups in order of first appearance, keyed by the grouped properties' values.
                Dim keys As New List(Of Object())
                Dim members As New List(Of List(Of Object))
                For Each o In objects
                    Dim key = grouped.Select(Function(i) evaluators(i).Evaluate(o)).ToArray
                    Dim index = keys.FindIndex(Function(k) k.SequenceEqual(key))
                    If index < 0 Then
                        keys.Add(key)
                        members.Add(New List(Of Object))
                        index = keys.Count - 1
                    End If
                    members(index).Add(o)
                Next
                For Each group In members
                    rows.Add(New ViewRecord(names, evaluators.Select(Function(e) e.EvaluateGroup(group)).ToArray))
                Next
            End If
            Dim sorted As IOrderedEnumerable(Of ViewRecord) = Nothing
            For i = 0 To props.Length - 1
                Dim index = i
                If props(i).Sorting = SortDirection.None Then Continue For
                Dim order = Comparer(Of Object).Create(Function(a, b) Data.Filtering.Helpers.ExpressionEvaluator.CompareValues(a, b))
                Dim descending = props(i).Sorting = SortDirection.Descending
                If sorted Is Nothing Then
                    sorted = If(descending, rows.OrderByDescending(Function(r) r(index), order), rows.OrderBy(Function(r) r(index), order))
                Else
                    sorted = If(descending, sorted.ThenByDescending(Function(r) r(index), order), sorted.ThenBy(Function(r) r(index), order))
                End If
            Next
            Return If(sorted Is Nothing, rows, sorted.ToList)
        End Function

        ''' <summary>One descriptor per view property, named as the property, typed from its expression.</summary>
        Friend Overrides Function GetProperties() As ComponentModel.PropertyDescriptorCollection
            Return New ComponentModel.PropertyDescriptorCollection(
                fProperties.Select(Function(p) CType(New ViewPropertyDescriptor(p.Name, ResultType(p.Property)), ComponentModel.PropertyDescriptor)).ToArray)
        End Function

        Private Function ResultType(expression As Data.Filtering.CriteriaOperator) As Type
            Dim aggregateOp = TryCast(expression, Data.Filtering.AggregateOperand)
            If aggregateOp IsNot Nothing Then
                If aggregateOp.AggregateType = Data.Filtering.Aggregate.Count Then Return GetType(Integer)
                expression = aggregateOp.AggregatedExpression
            End If
            Dim path = TryCast(expression, Data.Filtering.OperandProperty)
            If path Is Nothing OrElse fObjectType Is Nothing Then Return GetType(Object)
            Dim t = fObjectType
            For Each part In path.PropertyName.Split("."c)
                Dim p = ComponentModel.TypeDescriptor.GetProperties(t).Find(part, False)
                If p Is Nothing Then Return GetType(Object)
                t = p.PropertyType
            Next
            Return t
        End Function

        Private Class ViewPropertyDescriptor
            Inherits ComponentModel.PropertyDescriptor

            Private ReadOnly fType As Type

            Public Sub New(name As String, type As Type)
                MyBase.New(name, Nothing)
                fType = type
            End Sub

            Public Overrides ReadOnly Property ComponentType As Type
                Get
                    Return GetType(ViewRecord)
                End Get
            End Property

            Public Overrides ReadOnly Property IsReadOnly As Boolean
                Get
                    Return True
                End Get
            End Property

            Public Overrides ReadOnly Property PropertyType As Type
                Get
                    Return fType
                End Get
            End Property

            Public Overrides Function GetValue(component As Object) As Object
                Return DirectCast(component, ViewRecord)(Name)
            End Function

            Public Overrides Sub SetValue(component As Object, value As Object)
                Throw New NotSupportedException
            End Sub

            Public Overrides Function CanResetValue(component As Object) As Boolean
                Return False
            End Function

            Public Overrides Sub ResetValue(component As Object)
            End Sub

            Public Overrides Function ShouldSerializeValue(component As Object) As Boolean
                Return False
            End Function
        End Class
    End Class
End Namespace
