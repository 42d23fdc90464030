Imports DevExpress.Data.Filtering
Imports DevExpress.Xpo
Imports Expand.Communication

Namespace xUtils
''' <summary>
''' Reads lists of records (e.g. all user roles) from the data server.
''' </summary>
Public Class ViewCache
    ''' <summary>
    ''' The records of the type that fit the criteria (Nothing = all), with the given properties,
    ''' ordered by sorting (Nothing = store order), read in a session of their own. selectDeleted
    ''' and force are the data server's options to include deleted records and to bypass its
    ''' cache; the data file keeps neither, and every read here is fresh.
    ''' </summary>
    Public Shared Function GetAsync(ByVal objectType As Type, ByVal properties As ViewProperty(), ByVal criteria As CriteriaOperator,
                                    ByVal sorting As IComparer(Of ViewRecord), ByVal selectDeleted As Boolean, ByVal force As Boolean) As Task(Of List(Of ViewRecord))
        Using session = CommunicationModule.CurrentBmsClient.CreateSession
            Dim view As New XPView(session, objectType) With {.Criteria = criteria}
            view.Properties.AddRange(properties)
            Dim records = view.Cast(Of ViewRecord).ToList
            If sorting IsNot Nothing Then records.Sort(sorting)
            Return Task.FromResult(records)
        End Using
    End Function
End Class
End Namespace
