' Stand-in for the component library's persistent base class, written from the program's callers.
' New X(session) registers the object as new in that session; SetPropertyValue tracks changes.
Namespace DevExpress.Xpo

    Public Class XPBaseObject
        Implements ComponentModel.INotifyPropertyChanged

        Private ReadOnly fSession As Session
        Private ReadOnly fCollections As New Dictionary(Of String, XPCollection)

        Public Sub New(session As Session)
            fSession = session
            If session IsNot Nothing AndAlso Not session.IsLoading Then session.NewObjects.Add(Me)
        End Sub

        <Browsable(False)>
        Public ReadOnly Property Session As Session
            Get
                Return fSession
            End Get
        End Property

        Public Sub Delete()
            fSession.Delete(Me)
        End Sub

        Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This stub sends the change straight to the session and to PropertyChanged. Unlike the
        ''' library's SetPropertyValue, there is no overridable OnChanged step and no Changed event.
        ''' </summary>
        Protected Function SetPropertyValue(Of T)(propertyName As String, ByRef field As T, value As T) As Boolean
            If Object.Equals(field, value) Then Return False
            Dim oldValue As Object = field
            field = value
            If fSession IsNot Nothing Then fSession.OnPropertyChanged(Me, propertyName, oldValue, value)
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
            Return True
        End Function

        ''' <summary>The association collection behind the named property, one per object.</summary>
        Protected Function GetCollection(Of T)(propertyName As String) As XPCollection(Of T)
            Dim c As XPCollection = Nothing
            If Not fCollections.TryGetValue(propertyName, c) Then
                c = New XPCollection(Of T)(fSession, Me, Metadata.XPClassInfo.GetInfo(Me.GetType).FindMember(propertyName))
                fCollections.Add(propertyName, c)
            End If
            Return DirectCast(c, XPCollection(Of T))
        End Function

        Friend Function LoadedCollection(propertyName As String) As XPCollection
            Dim c As XPCollection = Nothing
            fCollections.TryGetValue(propertyName, c)
            Return c
        End Function
    End Class
End Namespace
