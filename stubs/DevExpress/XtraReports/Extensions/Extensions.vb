' Stand-in for the component library: the storage extension (where the report designer opens and
' saves layouts) and the design extensions (which write a report's data source into its layout).
Namespace DevExpress.XtraReports.Extensions
    ''' <summary>
    ''' Opens and saves report layouts by URL; this base keeps them in files named by the URL.
    ''' The one registered globally is the one the report designer uses.
    ''' </summary>
    Public Class ReportStorageExtension
        Private Shared fRegisteredGlobal As ReportStorageExtension

        Public Shared Sub RegisterExtensionGlobal(ext As ReportStorageExtension)
            fRegisteredGlobal = ext
        End Sub

        Friend Shared ReadOnly Property RegisteredGlobal As ReportStorageExtension
            Get
                Return fRegisteredGlobal
            End Get
        End Property

        Public Overridable Function CanSetData(url As String) As Boolean
            Return True
        End Function

        Public Overridable Function GetData(url As String) As Byte()
            Return IO.File.ReadAllBytes(url)
        End Function

        Public Overridable Function GetNewUrl() As String
            Return ""
        End Function

        Public Overridable Function GetStandardUrls(context As System.ComponentModel.ITypeDescriptorContext) As String()
            Return New String() {}
        End Function

        Public Overridable Function GetStandardUrlsSupported(context As System.ComponentModel.ITypeDescriptorContext) As Boolean
            Return False
        End Function

        Public Overridable Function IsValidUrl(url As String) As Boolean
            Return IO.File.Exists(url)
        End Function

        Public Overridable Sub SetData(report As UI.XtraReport, url As String)
            report.SaveLayout(url)
        End Sub

        Public Overridable Sub SetData(report As UI.XtraReport, stream As IO.Stream)
            report.SaveLayoutToXml(stream)
        End Sub

        Public Overridable Function SetNewData(report As UI.XtraReport, defaultUrl As String) As String
            SetData(report, defaultUrl)
            Return defaultUrl
        End Function
    End Class

    ''' <summary>
    ''' Writes a report's data source into its layout as text and reads it back. When a layout is
    ''' saved, the first registered extension that can serialize the data source (and gives text)
    ''' writes it; when loaded, the first that can deserialize it gives the data source back.
    ''' </summary>
    Public MustInherit Class ReportDesignExtension
        Private Shared ReadOnly fRegistered As New Dictionary(Of String, ReportDesignExtension)

        Public Shared Sub RegisterExtension(ext As ReportDesignExtension, contextName As String)
            fRegistered(contextName) = ext
        End Sub

        Protected Overridable Function CanSerialize(data As Object) As Boolean
            Return False
        End Function

        Protected Overridable Function SerializeData(data As Object, report As UI.XtraReport) As String
            Return Nothing
        End Function

        Protected Overridable Function CanDeserialize(value As String, typeName As String) As Boolean
            Return False
        End Function

        Protected Overridable Function DeserializeData(value As String, typeName As String, report As UI.XtraReport) As Object
            Return Nothing
        End Function

        Friend Shared Function Serialize(report As UI.XtraReport) As XElement
            If report.DataSource Is Nothing Then Return Nothing
            For Each ext In fRegistered.Values.Where(Function(x) x.CanSerialize(report.DataSource))
                Dim value = ext.SerializeData(report.DataSource, report)
                If value IsNot Nothing Then
                    Return New XElement("DataSource", New XAttribute("Type", report.DataSource.GetType().FullName), New XAttribute("Value", value))
                End If
            Next
            Return Nothing
        End Function

        Friend Shared Sub Deserialize(report As UI.XtraReport, element As XElement)
            Dim value = element.Attribute("Value").Value
            Dim typeName = element.Attribute("Type").Value
            Dim ext = fRegistered.Values.FirstOrDefault(Function(x) x.CanDeserialize(value, typeName))
            If ext IsNot Nothing Then report.DataSource = ext.DeserializeData(value, typeName, report)
        End Sub
    End Class
End Namespace
