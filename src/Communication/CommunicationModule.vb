Imports DevExpress.Xpo
Imports DevExpress.Xpo.DB
Imports Expand.Data

Namespace Communication
Public Module CommunicationModule
    ''' <summary>
    ''' The client the program talks to the data server through; set at start.
    ''' </summary>
    Public Property CurrentBmsClient As BmsClient
End Module

''' <summary>
''' The client of the data server. Here the server is a data file: the sessions it opens share one
''' store loaded from that file, and their commits write back to it.
''' </summary>
Public Class BmsClient
    Implements ISessionCreator

    Private ReadOnly fDataLayer As IDataLayer

    Public Sub New(ByVal dataFile As String)
        fDataLayer = New SimpleDataLayer(New InMemoryDataStore(dataFile))
    End Sub

    Public Function CreateSession() As ExpandSession Implements ISessionCreator.CreateSession
        Return New ExpandSession(fDataLayer)
    End Function
End Class
End Namespace
