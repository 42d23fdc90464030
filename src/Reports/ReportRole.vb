' Represents a report's roles as integer role IDs, held in a bindable list that can be built from
' and written to a comma-separated string. For example, "3,7" gives roles 3 and 7, and ToString
' returns "3,7".
Imports System.ComponentModel

Namespace Reports
Public Class ReportRole
    Public Property RoleId As Integer


    Public Sub New()

    End Sub

    Public Sub New(ByVal Id As Integer)
        RoleId = Id
    End Sub
End Class

Public Class ReportRoleCollection
    Inherits BindingList(Of ReportRole)

    Sub New()

    End Sub

    ''' <summary>
    ''' Pieces that do not parse as integers are skipped without error, for example "3,x,7" gives 3
    ''' and 7, and duplicate IDs are kept.
    ''' </summary>
    Sub New(ByVal DelimitedIds As String)
        If Not String.IsNullOrEmpty(DelimitedIds) Then
            Dim sa() As String = DelimitedIds.Split(
                                         Convert.ToChar(","))
            For t As Integer = 0 To sa.Length - 1
                Dim i As Integer
                If Integer.TryParse(sa(t), i) Then
                    Add(New ReportRole(i))
                End If
            Next
        End If
    End Sub

    Public Overrides Function ToString() As String
        ' An empty list gives "", which the string constructor reads back as an empty list.
        If Count = 0 Then Return ""
        Dim sl As New List(Of String)

        For Each r As ReportRole In Me
            sl.Add(r.RoleId.ToString)
        Next

        Return String.Join(",", sl)
    End Function

End Class
End Namespace
