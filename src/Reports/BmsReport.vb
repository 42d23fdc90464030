Namespace Reports
''' <summary>
''' A designer report that carries its metadata (a ReportData) and keeps it in its layout: the
''' simple properties directly, the criteria and roles through their string forms.
''' </summary>
Public Class BmsReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' All report metadata lives in this ReportData, created together with the report. WithEvents
    ''' lets the handler below pass on its changes.
    ''' </summary>
    Private WithEvents fReportData As ReportData
    ''' <summary>
    ''' True only while LoadLayout is running MyBase.LoadLayout.
    ''' </summary>
    Private fIsLoading As Boolean

    Public Sub New()
        fReportData = New ReportData(Me)
        ' A new report starts with a top margin band, a detail band and a bottom margin band.
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {New DevExpress.XtraReports.UI.TopMarginBand, New DevExpress.XtraReports.UI.DetailBand, New DevExpress.XtraReports.UI.BottomMarginBand})
    End Sub

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler

    Private Sub fReportData_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs) Handles fReportData.PropertyChanged
        ' Raises the change again with the report as sender, so listeners on the report need not
        ' know about ReportData.
        RaiseEvent PropertyChanged(Me, e)
    End Sub

    ''' <summary>
    ''' The properties below only forward to fReportData; the report keeps no copy of its own.
    ''' </summary>
    Public Property DataTypeString As String
        Get
            Return fReportData.DataTypeString
        End Get
        Set(value As String)
            fReportData.DataTypeString = value
        End Set
    End Property

    Public ReadOnly Property DataType As Type
        Get
            Return fReportData.DataType
        End Get
    End Property

    Public ReadOnly Property DataTypeDisplayName As String
        Get
            Return fReportData.DataTypeDisplayName
        End Get
    End Property

    Public ReadOnly Property SourceCollection As DevExpress.Xpo.XPCollection
        Get
            Return fReportData.SourceCollection
        End Get
    End Property

    Public Property ReportId As Guid
        Get
            Return fReportData.ReportId
        End Get
        Set(value As Guid)
            fReportData.ReportId = value
        End Set
    End Property

    Public Property ReportVersion As Integer
        Get
            Return fReportData.ReportVersion
        End Get
        Set(value As Integer)
            fReportData.ReportVersion = value
        End Set
    End Property

    Public Property Description As String
        Get
            Return fReportData.Description
        End Get
        Set(value As String)
            fReportData.Description = value
        End Set
    End Property

    Public Property ShowInMain As Boolean
        Get
            Return fReportData.ShowInMain
        End Get
        Set(value As Boolean)
            fReportData.ShowInMain = value
        End Set
    End Property

    Public Property ShowInMonitor As Boolean
        Get
            Return fReportData.ShowInMonitor
        End Get
        Set(value As Boolean)
            fReportData.ShowInMonitor = value
        End Set
    End Property

    Public Property ShowInDetail As Boolean
        Get
            Return fReportData.ShowInDetail
        End Get
        Set(value As Boolean)
            fReportData.ShowInDetail = value
        End Set
    End Property

    Public ReadOnly Property Criterias As ReportCriteriaCollection
        Get
            Return fReportData.Criterias
        End Get
    End Property

    Public ReadOnly Property Roles As ReportRoleCollection
        Get
            Return fReportData.Roles
        End Get
    End Property

    ''' <summary>
    ''' The criteria as XML, so that the layout keeps them.
    ''' </summary>
    Public Property CriteriasXml As String
        Get
            Return Criterias.SaveXML()
        End Get
        Set(value As String)
            Criterias.LoadXML(value)
        End Set
    End Property

    ''' <summary>
    ''' The role IDs joined by commas, so that the layout keeps them.
    ''' </summary>
    Public Property RoleIds As String
        Get
            Return Roles.ToString()
        End Get
        Set(value As String)
            ' Clearing first makes a new value replace the current roles instead of adding to
            ' them.
            Roles.Clear()
            ' The string is parsed into a temporary collection and its roles are copied in,
            ' because Roles has no setter and must stay the instance fReportData owns.
            For Each r In New ReportRoleCollection(value)
                Roles.Add(r)
            Next
        End Set
    End Property

    ''' <summary>
    ''' Asks ReportData for the record to save, so saving sees the same metadata the designer
    ''' edited.
    ''' </summary>
    Public Function GetReportInfoForSaving() As Data.Objects.ReportInfo
        Return fReportData.GetReportInfoForSaving()
    End Function

    ''' <summary>
    ''' Swaps the report's data source for the given collection; the metadata is not changed.
    ''' </summary>
    Public Sub UpdateDatasource(collection As DevExpress.Xpo.XPCollection)
        DataSource = collection
    End Sub

    ''' <summary>
    ''' Serializes the current layout as XML into memory and returns the bytes. ToArray copies them
    ''' out before the stream is disposed.
    ''' </summary>
    Public Function GetBuffer() As Byte()
        Using mem As New IO.MemoryStream
            SaveLayoutToXml(mem)
            Return mem.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' Lets code reached during a layout load tell that load apart from later edits.
    ''' </summary>
    Public ReadOnly Property IsLoading As Boolean
        Get
            Return fIsLoading
        End Get
    End Property

    Public Overrides Sub LoadLayout(stream As IO.Stream)
        ' Set before the base load and cleared in Finally, so the flag returns to False even when
        ' the stream fails to load.
        fIsLoading = True
        Try
            MyBase.LoadLayout(stream)
        Finally
            fIsLoading = False
        End Try
    End Sub
End Class
End Namespace
