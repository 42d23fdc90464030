' Wraps a System.Type so that report data types can be listed, shown and sorted by their short
' name. The generic subclass and BmsReportDataTypeCollection.Add(Of T) let callers register a type
' with only its type argument.
Namespace Reports
Public Class BmsReportDataType
    Implements IComparable

    Private fType As Type
    Private fTitle As String

    Public Sub New(ByVal DataType As Type)
        fType = DataType
    End Sub

    Public ReadOnly Property Title As String
        Get
            ' This is Type.Name, with no namespace, so types that share a name show and sort the
            ' same; FullName tells them apart.
            Return fType.Name
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return Title
    End Function

    Public ReadOnly Property DataType As Type
        Get
            Return fType
        End Get
    End Property

    Public ReadOnly Property FullName As String
        Get
            Return fType.FullName
        End Get
    End Property

    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' The other object must be a BmsReportDataType: another type throws InvalidCastException,
        ' and Nothing fails when its Title is read.
        Return Me.Title.CompareTo(CType(obj, BmsReportDataType).Title)
    End Function
End Class

Public Class BmsReportDataType(Of T)
    Inherits BmsReportDataType

    Public Sub New()
        MyBase.New(GetType(T))
    End Sub
End Class

Public Class BmsReportDataTypeCollection
    Inherits List(Of BmsReportDataType)

    Public Overloads Sub Add(Of T)()
        MyBase.Add(New BmsReportDataType(Of T))
    End Sub
End Class
End Namespace
