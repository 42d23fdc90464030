Imports DevExpress.Data.Filtering
Imports DevExpress.Xpo
Imports DevExpress.XtraGrid.Columns

Namespace Extensions
Public Enum BindType
    [Default]
End Enum

''' <summary>
''' What a persistent type offers for binding: its persistent properties, as view properties
''' named after them.
''' </summary>
Public Class BindingInfo
    Public ReadOnly Property Properties As New List(Of ViewProperty)
End Class

Public Module DataExtensions
    ''' <summary>
    ''' Combines the criteria with op; on a criteria that is Nothing it gives op.
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Function AddWith(ByVal criteria As CriteriaOperator, ByVal op As CriteriaOperator, ByVal type As GroupOperatorType) As CriteriaOperator
        Return GroupOperator.Combine(type, criteria, op)
    End Function

    ''' <summary>
    ''' Shows the property in the column, captioned with its last name part in words:
    ''' "ShowInMonitor" gives "Show In Monitor".
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Sub Bind(ByVal column As GridColumn, ByVal prop As OperandProperty, ByVal type As BindType)
        column.FieldName = prop.PropertyName
        Dim name = prop.PropertyName.Substring(prop.PropertyName.LastIndexOf("."c) + 1)
        column.Caption = Text.RegularExpressions.Regex.Replace(name, "(?<=[a-z])(?=[A-Z])", " ")
    End Sub

    ''' <summary>
    ''' The persistent properties of the type: public, read/write, not NonPersistent, of a simple
    ''' type or a reference to a persistent object.
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Function GetBindingInfo(ByVal objectType As Type) As BindingInfo
        Dim info As New BindingInfo
        For Each p As Reflection.PropertyInfo In objectType.GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
            If Not p.CanRead OrElse Not p.CanWrite OrElse p.GetIndexParameters.Length > 0 Then Continue For
            If p.IsDefined(GetType(NonPersistentAttribute), True) Then Continue For
            Dim t = p.PropertyType
            If t.IsPrimitive OrElse t.IsEnum OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse t Is GetType(DateTime) _
                OrElse t Is GetType(Guid) OrElse t Is GetType(Byte()) OrElse GetType(XPBaseObject).IsAssignableFrom(t) Then
                info.Properties.Add(New ViewProperty(p.Name, SortDirection.None, New OperandProperty(p.Name), False, True))
            End If
        Next
        Return info
    End Function
End Module
End Namespace
