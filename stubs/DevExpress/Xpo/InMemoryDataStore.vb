' Stand-in for the component library's in-memory data store and data layer, written from the program's callers.
' The store is kept as records (attribute name -> text) per element name and is written back to its XML file
' whole on every commit:  <Data><Job ID="1" Title="Repair" Client="3" /> ... </Data>
Namespace DevExpress.Xpo.DB

    ''' <summary>
    ''' Every value is kept as text, and Find matches a record only when its key attribute's text is
    ''' exactly equal, so "1" and "01" are different keys. The library's in-memory store keeps typed
    ''' column values instead.
    ''' </summary>
    Public Class InMemoryDataStore
        Private ReadOnly fFileName As String
        Private ReadOnly fTables As New Dictionary(Of String, List(Of Dictionary(Of String, String)))

        ''' <summary>Loads the file if it exists; Nothing keeps the store in memory only.</summary>
        Public Sub New(fileName As String)
            fFileName = fileName
            If String.IsNullOrEmpty(fileName) OrElse Not IO.File.Exists(fileName) Then Return
            For Each element In XDocument.Load(fileName).Root.Elements
                Table(element.Name.LocalName).Add(element.Attributes.ToDictionary(Function(a) a.Name.LocalName, Function(a) a.Value))
            Next
        End Sub

        Private Function Table(name As String) As List(Of Dictionary(Of String, String))
            Dim rows As List(Of Dictionary(Of String, String)) = Nothing
            If Not fTables.TryGetValue(name, rows) Then
                rows = New List(Of Dictionary(Of String, String))
                fTables.Add(name, rows)
            End If
            Return rows
        End Function

        Friend Function Rows(tableName As String) As List(Of Dictionary(Of String, String))
            SyncLock Me
                Return Table(tableName).ToList
            End SyncLock
        End Function

        Friend Function Find(tableName As String, keyName As String, keyText As String) As Dictionary(Of String, String)
            SyncLock Me
                Dim value As String = Nothing
                Return Table(tableName).FirstOrDefault(Function(r) r.TryGetValue(keyName, value) AndAlso value = keyText)
            End SyncLock
        End Function

        ''' <summary>Replaces the record with the same key, or adds it.</summary>
        Friend Sub Put(tableName As String, keyName As String, record As Dictionary(Of String, String))
            SyncLock Me
                Dim rows = Table(tableName)
                Dim old = Find(tableName, keyName, record(keyName))
                If old Is Nothing Then rows.Add(record) Else rows(rows.IndexOf(old)) = record
            End SyncLock
        End Sub

        Friend Sub Remove(tableName As String, keyName As String, keyText As String)
            SyncLock Me
                Table(tableName).Remove(Find(tableName, keyName, keyText))
            End SyncLock
        End Sub

        Friend Function MaxKey(tableNames As IEnumerable(Of String), keyName As String) As Long
            SyncLock Me
                Dim max As Long = 0
                For Each name In tableNames
                    For Each r In Table(name)
                        Dim text As String = Nothing, key As Long
                        If r.TryGetValue(keyName, text) AndAlso Long.TryParse(text, key) AndAlso key > max Then max = key
                    Next
                Next
                Return max
            End SyncLock
        End Function

        Friend Sub Save()
            If String.IsNullOrEmpty(fFileName) Then Return
            SyncLock Me
                Dim root As New XElement("Data")
                For Each t In fTables
                    For Each r In t.Value
                        root.Add(New XElement(t.Key, r.Select(Function(a) New XAttribute(a.Key, a.Value))))
                    Next
                Next
                Call New XDocument(New XDeclaration("1.0", "utf-8", Nothing), root).Save(fFileName)
            End SyncLock
        End Sub
    End Class
End Namespace

Namespace DevExpress.Xpo

    Public Interface IDataLayer
        ReadOnly Property DataStore As DB.InMemoryDataStore
    End Interface

    Public Class SimpleDataLayer
        Implements IDataLayer

        Private ReadOnly fStore As DB.InMemoryDataStore

        Public Sub New(store As DB.InMemoryDataStore)
            fStore = store
        End Sub

        Public ReadOnly Property DataStore As DB.InMemoryDataStore Implements IDataLayer.DataStore
            Get
                Return fStore
            End Get
        End Property
    End Class
End Namespace
