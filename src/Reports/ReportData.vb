' Holds a BmsReport's stored settings and raises PropertyChanged for each change, including
' additions and removals in the role and criteria lists. The settings are the title (which is the
' report's DisplayName), description, display flags, roles, criteria, data type, id and version.
' Setting DataTypeString resolves the type, builds an XPCollection on a new session and hands it
' to the report as its datasource. GetReportInfoForSaving copies everything into a ReportInfo
' record in a fresh session, which the caller must commit and dispose. The parameterless
' constructor leaves Report as Nothing, so Title, resolving a data type and saving all need the
' report constructor.
Imports DevExpress.Xpo
Imports Expand.Data
Imports Expand.Data.Objects
Imports Expand.Communication
Imports System.ComponentModel

Namespace Reports
Public Class ReportData
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' The described report: the title is read from it, the layout is taken from it, and the
    ''' datasource is given to it.
    ''' </summary>
    Private fReport As BmsReport
    Private fRoles As ReportRoleCollection
    Private fDataTypeString As String
    Private fSourceCollection As XPCollection
    Private fDataType As Type
    Private fReportId As Guid
    Private fDescription As String
    Private fShowInMain As Boolean
    Private fShowInMonitor As Boolean
    Private fShowInDetail As Boolean
    Private fCriterias As ReportCriteriaCollection
    Private fReportVersion As Integer

    Public Sub New()

    End Sub

    Private ReadOnly Property Report As BmsReport
        Get
            Return fReport
        End Get
    End Property

    Public Sub New(ByVal report As BmsReport)
        fReport = report
    End Sub

    Public Property Roles As ReportRoleCollection
        Get
            ' The list is created on first read and wired so that adding or removing roles raises
            ' "Roles". A list assigned through the setter gets no such handler, so only replacing
            ' it notifies.
            If fRoles Is Nothing Then
                fRoles = New ReportRoleCollection
                AddHandler fRoles.ListChanged, Sub(sender As Object, e As ListChangedEventArgs)
                                                   OnChanged("Roles")
                                               End Sub
            End If
            Return fRoles
        End Get
        Set(value As ReportRoleCollection)
            fRoles = value
            OnChanged("Roles")
        End Set
    End Property

    Public ReadOnly Property DataTypeDisplayName As String
        Get
            If Not DataType Is Nothing Then Return DataType.Name
            Return ""
        End Get
    End Property

    Public Property DataTypeString As String
        Get
            Return fDataTypeString
        End Get
        Set(ByVal value As String)
            ' The Visual Basic string = operator treats Nothing and "" as equal, so switching
            ' between them does nothing.
            If Not value = fDataTypeString Then
                ' "client" in any letter case is mapped to Entity's full name, which the lookup below needs.
                If value.ToLower = "client" Then value = GetType(Entity).FullName
                fDataTypeString = value
                ' The name is looked up only in the assembly that contains BaseObject and must
                ' include its namespace. An unknown name leaves fDataType as Nothing and keeps any
                ' earlier source collection.
                fDataType = GetType(BaseObject).Assembly.GetType(fDataTypeString)
                If Not fDataType Is Nothing Then
                    Dim s As ISessionCreator = CommunicationModule.CurrentBmsClient
                    fSourceCollection = New XPCollection(s.CreateSession, DataType)
                    ' With loading switched off, the collection fetches no objects when the report
                    ' binds to it.
                    fSourceCollection.LoadingEnabled = False
                    Report.UpdateDatasource(fSourceCollection)
                End If
                ' Three notifications are raised because DataType and DataTypeDisplayName are both
                ' derived from the string.
                OnChanged("DataTypeString")
                OnChanged("DataType")
                OnChanged("DataTypeDisplayName")
            End If
        End Set
    End Property

    Public ReadOnly Property SourceCollection As XPCollection
        Get
            Return fSourceCollection
        End Get
    End Property

    Public ReadOnly Property DataType As Type
        Get
            ' While the name is set but the type is unresolved, each read tries the lookup again.
            ' It only resolves the type and builds no source collection.
            If fDataType Is Nothing And Not String.IsNullOrEmpty(fDataTypeString) Then
                fDataType = GetType(BaseObject).Assembly.GetType(fDataTypeString)
            End If
            Return fDataType
        End Get
    End Property

    Public Function GetReportInfoForSaving() As ReportInfo
        Dim mgr As ExpandSession = CType(CommunicationModule.CurrentBmsClient, ISessionCreator).CreateSession
        ' The GUID is compared through its string form.
        Dim rptInfo As ReportInfo = mgr.FindObject(Of ReportInfo)(ReportInfo.Fields.GUID = ReportId.ToString)
        If rptInfo Is Nothing Then
            rptInfo = New ReportInfo(mgr)
            ' A Guid.Empty id gets a new GUID and is written back to ReportId, so later saves find
            ' the same record.
            If ReportId = Guid.Empty Then
                ReportId = Guid.NewGuid
            End If
            rptInfo.GUID = ReportId
        End If

        rptInfo.Title = Title
        rptInfo.Description = Description

        ' The version rises on every call, whether or not the session is later committed; for
        ' example, version 3 is saved as 4.
        ReportVersion += 1
        rptInfo.Version = ReportVersion
        ' With no criteria this stores "".
        rptInfo.Criteria = Criterias.SaveXML()
        rptInfo.ShowInDetail = ShowInDetail
        rptInfo.ShowInMonitor = ShowInMonitor
        rptInfo.ShowInMain = ShowInMain

        ' The record gets the report's roles: roles no longer listed are removed. IDs with no
        ' matching UserRole are skipped.
        For Each role In rptInfo.UserRoles.ToList
            If Not Roles.Any(Function(r) r.RoleId = role.ID) Then rptInfo.UserRoles.Remove(role)
        Next
        For Each r In Roles
            ' Roles are loaded by key through the same session, mgr, so they can be linked to a
            ' record that belongs to it.
            Dim role As UserRole = mgr.GetObjectByKey(Of UserRole)(r.RoleId)
            If Not role Is Nothing Then
                rptInfo.UserRoles.Add(role)
            End If
        Next

        ' Stores the type's short name, or "" when no type is resolved, not the full name that
        ' DataTypeString needs.
        rptInfo.DataType = DataTypeDisplayName
        rptInfo.Layout = Report.GetBuffer

        ' The record's session is still open; the caller commits and disposes it through
        ' rptInfo.Session, as BmsReportStorageExtension.SetData does.
        Return rptInfo
    End Function

    ''' <summary>
    ''' There is no backing field: the title is read from and written to the report's DisplayName.
    ''' </summary>
    Public Property Title As String
        Get
            Return Report.DisplayName
        End Get
        Set(ByVal value As String)
            Report.DisplayName = value
            OnChanged("Title")
        End Set
    End Property

    Public Property ReportId As Guid
        Get
            Return fReportId
        End Get
        Set(ByVal value As Guid)
            fReportId = value
            OnChanged("ReportId")
        End Set
    End Property

    Public Property Description As String
        Get
            Return fDescription
        End Get
        Set(value As String)
            fDescription = value
            OnChanged("Description")
        End Set
    End Property

    Public Property ShowInMain As Boolean
        Get
            Return fShowInMain
        End Get
        Set(ByVal value As Boolean)
            fShowInMain = value
            OnChanged("ShowInMain")
        End Set
    End Property

    Public Property ShowInMonitor As Boolean
        Get
            Return fShowInMonitor
        End Get
        Set(ByVal value As Boolean)
            fShowInMonitor = value
            OnChanged("ShowInMonitor")
        End Set
    End Property

    Public Property ShowInDetail As Boolean
        Get
            Return fShowInDetail
        End Get
        Set(ByVal value As Boolean)
            fShowInDetail = value
            OnChanged("ShowInDetail")
        End Set
    End Property

    Public Property Criterias As ReportCriteriaCollection
        Get
            ' This is the same lazy creation and change wiring as Roles, and it has the same limit
            ' for a list assigned through the setter.
            If fCriterias Is Nothing Then
                fCriterias = New ReportCriteriaCollection
                AddHandler fCriterias.ListChanged, Sub(sender As Object, e As ListChangedEventArgs)
                                                   OnChanged("Criterias")
                                               End Sub
            End If
            Return fCriterias
        End Get
        Set(value As ReportCriteriaCollection)
            fCriterias = value
            OnChanged("Criterias")
        End Set
    End Property

    ''' <summary>
    ''' GetReportInfoForSaving raises this by one on each call, and SetNewData resets it to 0.
    ''' </summary>
    Public Property ReportVersion As Integer
        Get
            Return fReportVersion
        End Get
        Set(value As Integer)
            fReportVersion = value
            OnChanged("ReportVersion")
        End Set
    End Property

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

    Private Sub OnChanged(ByVal PropertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(PropertyName))
    End Sub
End Class
End Namespace
