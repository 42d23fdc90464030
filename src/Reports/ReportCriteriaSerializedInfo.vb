' The root object of the criteria XML: the private list field is the serialized member, and
' ReportCriteria is declared as a known type. The parameterless constructor serves
' deserialization; the other copies the given items.
Imports System.Runtime.Serialization

Namespace Reports
<DataContract(), KnownType(GetType(ReportCriteria))>
Public Class ReportCriteriaSerializedInfo
    <DataMember>
    Private fList As List(Of ReportCriteria)

    Sub New()

    End Sub

    Sub New(ByVal list As IEnumerable(Of ReportCriteria))
        ' Copies the items into a new list, so later edits to the source collection do not change
        ' this snapshot.
        fList = New List(Of ReportCriteria)(list)
    End Sub

    Public Property List As List(Of ReportCriteria)
        Get
            Return fList
        End Get
        Set(value As List(Of ReportCriteria))
            fList = value
        End Set
    End Property
End Class
End Namespace
