Imports Expand.Communication

' The tests share the current client (a global), so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestData
    ''' <summary>
    ''' Copies stubs/SampleData.xml to a fresh temporary file, points the current client at it and
    ''' returns its path.
    ''' </summary>
    Public Function UseSampleData() As String
        ' CodeBase is where the test assembly was built (Location may be a shadow copy).
        Dim dir = New IO.DirectoryInfo(IO.Path.GetDirectoryName(New Uri(GetType(TestData).Assembly.CodeBase).LocalPath))
        While Not IO.File.Exists(IO.Path.Combine(dir.FullName, "stubs", "SampleData.xml"))
            dir = dir.Parent
        End While
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "ExpandData-" & Guid.NewGuid.ToString("N") & ".xml")
        IO.File.Copy(IO.Path.Combine(dir.FullName, "stubs", "SampleData.xml"), path)
        CommunicationModule.CurrentBmsClient = New BmsClient(path)
        Return path
    End Function
End Module
