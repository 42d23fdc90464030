Imports DevExpress.Data.Filtering
Imports DevExpress.Xpo

Namespace Data.Objects
''' <summary>
''' A report stored in the database: its metadata, main-window criteria (XML), the roles that may
''' see it and its layout.
''' </summary>
Public Class ReportInfo
    Inherits BaseObject

    ''' <summary>
    ''' Defines stored reports and the roles allowed to see them. ReportInfo holds a report's
    ''' identity, display flags, criteria text and layout bytes, while UserRole holds only a role
    ''' title. The two are linked many-to-many through the "ReportInfo-UserRole" association, with a
    ''' collection on each side. Each class exposes a shared Fields object whose properties return
    ''' DevExpress criteria operands, so queries can name these properties through members rather
    ''' than loose strings. All setters go through SetPropertyValue, so the owning session tracks
    ''' every change.
    ''' </summary>
    Private fGUID As Guid
    Private fTitle As String
    Private fDescription As String
    ''' <summary>
    ''' Version is stored as assigned; nothing in this class changes or compares it.
    ''' </summary>
    Private fVersion As Integer
    ''' <summary>
    ''' The criteria text is kept as an unparsed string. Malformed text is stored as given and only
    ''' fails where it is later read.
    ''' </summary>
    Private fCriteria As String
    ''' <summary>
    ''' These are three independent flags, so a report may be shown in any combination of the three
    ''' places, including none.
    ''' </summary>
    Private fShowInMain As Boolean
    Private fShowInMonitor As Boolean
    Private fShowInDetail As Boolean
    Private fDataType As String
    ''' <summary>
    ''' Layout is kept as raw bytes, and a new report's Layout stays Nothing until one is assigned.
    ''' </summary>
    Private fLayout As Byte()

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property GUID As Guid
        Get
            Return fGUID
        End Get
        Set(ByVal value As Guid)
            SetPropertyValue("GUID", fGUID, value)
        End Set
    End Property

    Public Property Title As String
        Get
            Return fTitle
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Title", fTitle, value)
        End Set
    End Property

    Public Property Description As String
        Get
            Return fDescription
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Description", fDescription, value)
        End Set
    End Property

    Public Property Version As Integer
        Get
            Return fVersion
        End Get
        Set(ByVal value As Integer)
            SetPropertyValue("Version", fVersion, value)
        End Set
    End Property

    Public Property Criteria As String
        Get
            Return fCriteria
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Criteria", fCriteria, value)
        End Set
    End Property

    Public Property ShowInMain As Boolean
        Get
            Return fShowInMain
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("ShowInMain", fShowInMain, value)
        End Set
    End Property

    Public Property ShowInMonitor As Boolean
        Get
            Return fShowInMonitor
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("ShowInMonitor", fShowInMonitor, value)
        End Set
    End Property

    Public Property ShowInDetail As Boolean
        Get
            Return fShowInDetail
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("ShowInDetail", fShowInDetail, value)
        End Set
    End Property

    ''' <summary>
    ''' The short name of the report's data type, e.g. "Job".
    ''' </summary>
    Public Property DataType As String
        Get
            Return fDataType
        End Get
        Set(ByVal value As String)
            SetPropertyValue("DataType", fDataType, value)
        End Set
    End Property

    Public Property Layout As Byte()
        Get
            Return fLayout
        End Get
        Set(ByVal value As Byte())
            SetPropertyValue("Layout", fLayout, value)
        End Set
    End Property

    ''' <summary>
    ''' Both ends of this pair are collections, so XPO keeps the links in an intermediate table.
    ''' Adding a role here also makes this report appear in that role's Reports.
    ''' </summary>
    <Association("ReportInfo-UserRole")>
    Public ReadOnly Property UserRoles As XPCollection(Of UserRole)
        Get
            Return GetCollection(Of UserRole)("UserRoles")
        End Get
    End Property

    ''' <summary>
    ''' One shared instance serves all criteria building. Each property read creates a fresh
    ''' OperandProperty, so operands taken from it can be combined freely.
    ''' </summary>
    Public Shared ReadOnly Property Fields As New FieldsClass()

    ''' <summary>
    ''' Shadows hides the base FieldsClass while still inheriting its members. The string given to
    ''' GetNestedName must match the property name exactly, or the criterion names a member that
    ''' does not exist.
    ''' </summary>
    Public Shadows Class FieldsClass
        Inherits BaseObject.FieldsClass

        Public ReadOnly Property GUID As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("GUID"))
            End Get
        End Property

        Public ReadOnly Property Title As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("Title"))
            End Get
        End Property

        Public ReadOnly Property Version As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("Version"))
            End Get
        End Property

        ''' <summary>
        ''' Operands combine with operators into criteria, for example DataType equal to "Job"
        ''' together with ShowInMain equal to True. Description, Criteria and Layout have no operand
        ''' in this class.
        ''' </summary>
        Public ReadOnly Property DataType As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("DataType"))
            End Get
        End Property

        Public ReadOnly Property ShowInMain As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("ShowInMain"))
            End Get
        End Property

        Public ReadOnly Property ShowInMonitor As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("ShowInMonitor"))
            End Get
        End Property

        Public ReadOnly Property ShowInDetail As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("ShowInDetail"))
            End Get
        End Property
    End Class
End Class

''' <summary>
''' A user role; reports list the roles that may see them.
''' </summary>
Public Class UserRole
    Inherits BaseObject

    ''' <summary>
    ''' A role stores only its title, and the reports it may see are reached through Reports.
    ''' </summary>
    Private fTitle As String

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property Title As String
        Get
            Return fTitle
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Title", fTitle, value)
        End Set
    End Property

    <Association("ReportInfo-UserRole")>
    Public ReadOnly Property Reports As XPCollection(Of ReportInfo)
        Get
            ' The name "Reports" must match this property. The list is filled from the same links
            ' that ReportInfo.UserRoles uses, so both sides always agree.
            Return GetCollection(Of ReportInfo)("Reports")
        End Get
    End Property

    ''' <summary>
    ''' This is a shared operand builder like ReportInfo.Fields, adding only Title to the inherited
    ''' operands.
    ''' </summary>
    Public Shared ReadOnly Property Fields As New FieldsClass()

    Public Shadows Class FieldsClass
        Inherits BaseObject.FieldsClass

        Public ReadOnly Property Title As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("Title"))
            End Get
        End Property
    End Class
End Class
End Namespace
