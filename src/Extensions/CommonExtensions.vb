
Namespace Extensions
Public Module CommonExtensions
    ''' <summary>
    ''' String.Format with this string as the format: "{0} v{1}".With("A", 2) gives "A v2".
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Function [With](ByVal format As String, ByVal ParamArray args() As Object) As String
        Return String.Format(format, args)
    End Function

    ''' <summary>
    ''' The message of the exception and of each inner exception, one per line.
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Function ToFullMessage(ByVal ex As Exception) As String
        Dim messages As New List(Of String)
        While ex IsNot Nothing
            messages.Add(ex.Message)
            ex = ex.InnerException
        End While
        Return String.Join(Environment.NewLine, messages)
    End Function

    ''' <summary>
    ''' True when index is a position in the list (0 to Count - 1).
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Function IsValidIndex(ByVal list As IList, ByVal index As Integer) As Boolean
        Return index >= 0 AndAlso index < list.Count
    End Function
End Module
End Namespace
