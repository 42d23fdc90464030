Imports DevExpress.Data.Filtering
Imports DevExpress.Xpo

Namespace Data.Objects
''' <summary>
''' A user of the program (staff of a dealer): technicians, sales people, note authors.
''' </summary>
Public Class User
    Inherits BaseObject

    ''' <summary>
    ''' Backing fields for the properties below. They are written only through SetPropertyValue, so
    ''' XPO sees each change.
    ''' </summary>
    Private fUsername As String
    Private fFullname As String
    Private fInitials As String
    Private fAllowLogin As Boolean
    Private fDealer As Dealer

    ''' <summary>
    ''' XPO objects are created in a session, which they then use for loading and saving.
    ''' </summary>
    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property Username As String
        Get
            Return fUsername
        End Get
        Set(ByVal value As String)
            ' SetPropertyValue assigns the field passed ByRef and raises the change notification
            ' under the given name, so the string must match the property's name. Every setter in
            ' these classes uses the same pattern.
            SetPropertyValue("Username", fUsername, value)
        End Set
    End Property

    Public Property Fullname As String
        Get
            Return fFullname
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Fullname", fFullname, value)
        End Set
    End Property

    Public Property Initials As String
        Get
            Return fInitials
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Initials", fInitials, value)
        End Set
    End Property

    Public Property AllowLogin As Boolean
        Get
            Return fAllowLogin
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("AllowLogin", fAllowLogin, value)
        End Set
    End Property

    ''' <summary>
    ''' This is a reference to another persistent object. Dealer leads on to Category and Status,
    ''' and Status leads to DealerState, which holds IsActive.
    ''' </summary>
    Public Property Dealer As Dealer
        Get
            Return fDealer
        End Get
        Set(ByVal value As Dealer)
            SetPropertyValue("Dealer", fDealer, value)
        End Set
    End Property

    ''' <summary>
    ''' One shared instance, created once with no parent path, is the root from which criteria on
    ''' User start.
    ''' </summary>
    Public Shared ReadOnly Property Fields As New FieldsClass()

    ''' <summary>
    ''' Shadows hides the base FieldsClass, so User.Fields offers these members as well as the
    ''' inherited ones. Each call returns a new operand; nothing is cached.
    ''' </summary>
    Public Shadows Class FieldsClass
        Inherits BaseObject.FieldsClass

        ''' <summary>
        ''' At the root, GetNestedName gives the name with no parent. The property names here must
        ''' match the persistent properties they point to.
        ''' </summary>
        Public ReadOnly Property Username As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("Username"))
            End Get
        End Property

        Public ReadOnly Property Fullname As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("Fullname"))
            End Get
        End Property

        Public ReadOnly Property AllowLogin As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("AllowLogin"))
            End Get
        End Property

        ''' <summary>
        ''' Returns a Dealer.FieldsClass rooted at "Dealer", so a chain such as
        ''' User.Fields.Dealer.Status.State.IsActive builds a criteria path through the references
        ''' from User to DealerState.
        ''' </summary>
        Public ReadOnly Property Dealer As Dealer.FieldsClass
            Get
                Return New Dealer.FieldsClass(GetNestedName("Dealer"))
            End Get
        End Property
    End Class
End Class

''' <summary>
''' Only TradingName, Category and Status have members in its FieldsClass, so ABN and Address can't
''' be reached through those chains.
''' </summary>
Public Class Dealer
    Inherits BaseObject

    Private fTradingName As String
    Private fABN As String
    Private fAddress As String
    Private fCategory As DealerCategory
    Private fStatus As DealerStatus

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property TradingName As String
        Get
            Return fTradingName
        End Get
        Set(ByVal value As String)
            SetPropertyValue("TradingName", fTradingName, value)
        End Set
    End Property

    Public Property ABN As String
        Get
            Return fABN
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ABN", fABN, value)
        End Set
    End Property

    Public Property Address As String
        Get
            Return fAddress
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Address", fAddress, value)
        End Set
    End Property

    Public Property Category As DealerCategory
        Get
            Return fCategory
        End Get
        Set(ByVal value As DealerCategory)
            SetPropertyValue("Category", fCategory, value)
        End Set
    End Property

    Public Property Status As DealerStatus
        Get
            Return fStatus
        End Get
        Set(ByVal value As DealerStatus)
            SetPropertyValue("Status", fStatus, value)
        End Set
    End Property

    Public Shadows Class FieldsClass
        Inherits BaseObject.FieldsClass

        ''' <summary>
        ''' Takes the path of the property that leads here, such as "Dealer" from User.Fields, so
        ''' the members below are nested under it.
        ''' </summary>
        Public Sub New(ByVal propertyName As String)
            MyBase.New(propertyName)
        End Sub

        Public ReadOnly Property TradingName As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("TradingName"))
            End Get
        End Property

        ''' <summary>
        ''' Category and Status return nested FieldsClass instances rather than operands, so
        ''' criteria can go on into their own properties.
        ''' </summary>
        Public ReadOnly Property Category As DealerCategory.FieldsClass
            Get
                Return New DealerCategory.FieldsClass(GetNestedName("Category"))
            End Get
        End Property

        Public ReadOnly Property Status As DealerStatus.FieldsClass
            Get
                Return New DealerStatus.FieldsClass(GetNestedName("Status"))
            End Get
        End Property
    End Class
End Class

''' <summary>
''' A dealer category, known only by its Title.
''' </summary>
Public Class DealerCategory
    Inherits BaseObject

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

    Public Shadows Class FieldsClass
        Inherits BaseObject.FieldsClass

        Public Sub New(ByVal propertyName As String)
            MyBase.New(propertyName)
        End Sub

        Public ReadOnly Property Title As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("Title"))
            End Get
        End Property
    End Class
End Class

''' <summary>
''' A dealer's account status; its State says whether the dealer is active.
''' </summary>
Public Class DealerStatus
    Inherits BaseObject

    ''' <summary>
    ''' The state is a separate persistent object, so a dealer's active flag is two references away:
    ''' first Status, then State.
    ''' </summary>
    Private fState As DealerState

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property State As DealerState
        Get
            Return fState
        End Get
        Set(ByVal value As DealerState)
            SetPropertyValue("State", fState, value)
        End Set
    End Property

    Public Shadows Class FieldsClass
        Inherits BaseObject.FieldsClass

        Public Sub New(ByVal propertyName As String)
            MyBase.New(propertyName)
        End Sub

        ''' <summary>
        ''' Under User.Fields.Dealer.Status, this gives a DealerState.FieldsClass whose path ends in
        ''' "State".
        ''' </summary>
        Public ReadOnly Property State As DealerState.FieldsClass
            Get
                Return New DealerState.FieldsClass(GetNestedName("State"))
            End Get
        End Property
    End Class
End Class

''' <summary>
''' Holds the single flag that tells whether a dealer in this status is active.
''' </summary>
Public Class DealerState
    Inherits BaseObject

    Private fIsActive As Boolean

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property IsActive As Boolean
        Get
            Return fIsActive
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("IsActive", fIsActive, value)
        End Set
    End Property

    Public Shadows Class FieldsClass
        Inherits BaseObject.FieldsClass

        Public Sub New(ByVal propertyName As String)
            MyBase.New(propertyName)
        End Sub

        ''' <summary>
        ''' The end of the chain: an operand for IsActive under whatever path led here, usable in a
        ''' criteria such as IsActive = True.
        ''' </summary>
        Public ReadOnly Property IsActive As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("IsActive"))
            End Get
        End Property
    End Class
End Class
End Namespace
