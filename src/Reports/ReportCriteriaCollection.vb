' A bindable list of ReportCriteria that turns itself into XML, and back, through the
' ReportCriteriaSerializedInfo wrapper. ReportData stores SaveXML's output in ReportInfo.Criteria,
' and LoadXML reads text of that form.
Imports System.IO
Imports System.Runtime.Serialization
Imports System.ComponentModel

Namespace Reports
Public Class ReportCriteriaCollection
    Inherits BindingList(Of ReportCriteria)

    Public Function SaveXML() As String
        ' An empty list gives "" instead of XML, and LoadXML treats "" as nothing to load, so an
        ' empty list round-trips as empty.
        If Me.Count = 0 Then Return ""
        Dim v As New DataContractSerializer(GetType(ReportCriteriaSerializedInfo))
        Using mem As New MemoryStream
            Dim rci As New ReportCriteriaSerializedInfo(Me)
            v.WriteObject(mem, rci)
            mem.Flush()
            ' The stream must be rewound, or the reader would start at the end and return "".
            mem.Position = 0
            Using sr As New StreamReader(mem)
                Return sr.ReadToEnd
            End Using
        End Using
    End Function

    Public Sub LoadXML(ByVal xml As String)
        If String.IsNullOrEmpty(xml) Then Return
        ' Renames DataCriteria and BmsReport.ReportCriteriaSerializedInfo to the current contract
        ' names so that XML using them still deserializes. The replacement is plain text, so it
        ' also applies inside titles or criteria that contain those words.
        xml = xml.Replace("DataCriteria", "ReportCriteria")
        xml = xml.Replace("BmsReport.ReportCriteriaSerializedInfo", "ReportCriteriaSerializedInfo")
        ' Existing items are cleared only for non-empty input; Nothing or "" leaves the list as it
        ' was.
        Me.Clear()
        Dim v As New DataContractSerializer(GetType(ReportCriteriaSerializedInfo))
        Using mem As New MemoryStream
            Using sw As New StreamWriter(mem)
                sw.Write(xml)
                sw.Flush()
                ' The written text is rewound so that ReadObject parses it from the start.
                mem.Position = 0
                Dim rci As ReportCriteriaSerializedInfo = TryCast(v.ReadObject(mem), ReportCriteriaSerializedInfo)
                If rci.List IsNot Nothing Then
                    For Each rt In rci.List
                        Add(rt)
                    Next
                End If
            End Using
        End Using
    End Sub
End Class
End Namespace
