Imports DevExpress.Xpo

Namespace Data.Objects
''' <summary>
''' A client: site and postal addresses, the assets and remote access at the site, and site notes.
''' </summary>
Public Class Entity
    Inherits BaseObject

    ''' <summary>
    ''' Backing fields for the persisted properties. Each setter writes its field only through
    ''' SetPropertyValue, so the session sees every change. A field stays Nothing until it is set or
    ''' loaded from the store.
    ''' </summary>
    Private fTradingName As String
    Private fStreet As String
    Private fStreet2 As String
    Private fSuburb As String
    Private fState As String
    Private fPostCode As String
    Private fPostalAddress1 As String
    ''' <summary>
    ''' The site address fields above and the postal fields here are separate values. A client can
    ''' have a postal address that differs from its site, and nothing in this class copies one set
    ''' into the other.
    ''' </summary>
    Private fPostalAddress2 As String
    Private fPostalSuburb As String
    Private fPostalState As String
    Private fPostalPostCode As String
    Private fMainPhone As String
    Private fMainFax As String

    ''' <summary>
    ''' The session passed here owns the object. XPO uses this constructor when it loads a client
    ''' from the store, and callers use it to create one. A new client is saved only when that
    ''' session commits.
    ''' </summary>
    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property TradingName As String
        Get
            Return fTradingName
        End Get
        Set(ByVal value As String)
            ' SetPropertyValue puts the value in the field. When the value differs from the old
            ' one, it also marks the object changed and raises the change notice under the name
            ' given. That name must match the property name, so renaming the property means
            ' renaming the string.
            SetPropertyValue("TradingName", fTradingName, value)
        End Set
    End Property

    Public Property Street As String
        Get
            Return fStreet
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Street", fStreet, value)
        End Set
    End Property

    Public Property Street2 As String
        Get
            Return fStreet2
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Street2", fStreet2, value)
        End Set
    End Property

    Public Property Suburb As String
        Get
            Return fSuburb
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Suburb", fSuburb, value)
        End Set
    End Property

    Public Property State As String
        Get
            Return fState
        End Get
        Set(ByVal value As String)
            SetPropertyValue("State", fState, value)
        End Set
    End Property

    Public Property PostCode As String
        Get
            Return fPostCode
        End Get
        Set(ByVal value As String)
            SetPropertyValue("PostCode", fPostCode, value)
        End Set
    End Property

    Public Property PostalAddress1 As String
        Get
            Return fPostalAddress1
        End Get
        Set(ByVal value As String)
            SetPropertyValue("PostalAddress1", fPostalAddress1, value)
        End Set
    End Property

    Public Property PostalAddress2 As String
        Get
            Return fPostalAddress2
        End Get
        Set(ByVal value As String)
            SetPropertyValue("PostalAddress2", fPostalAddress2, value)
        End Set
    End Property

    Public Property PostalSuburb As String
        Get
            Return fPostalSuburb
        End Get
        Set(ByVal value As String)
            SetPropertyValue("PostalSuburb", fPostalSuburb, value)
        End Set
    End Property

    Public Property PostalState As String
        Get
            Return fPostalState
        End Get
        Set(ByVal value As String)
            SetPropertyValue("PostalState", fPostalState, value)
        End Set
    End Property

    Public Property PostalPostCode As String
        Get
            Return fPostalPostCode
        End Get
        Set(ByVal value As String)
            SetPropertyValue("PostalPostCode", fPostalPostCode, value)
        End Set
    End Property

    Public Property MainPhone As String
        Get
            Return fMainPhone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("MainPhone", fMainPhone, value)
        End Set
    End Property

    Public Property MainFax As String
        Get
            Return fMainFax
        End Get
        Set(ByVal value As String)
            SetPropertyValue("MainFax", fMainFax, value)
        End Set
    End Property

    ''' <summary>
    ''' This association name must be the same on both ends, here and on EntityAsset.Entity. The
    ''' collection is built from the assets whose Entity points at this client, which is why it has
    ''' no backing field.
    ''' </summary>
    <Association("Entity-Assets")>
    Public ReadOnly Property Assets As XPCollection(Of EntityAsset)
        Get
            ' GetCollection loads the assets through this object's session when the collection is
            ' first read. The name passed must match the property name.
            Return GetCollection(Of EntityAsset)("Assets")
        End Get
    End Property

    ''' <summary>
    ''' Pairs with EntityRemoteAccess.Entity under the same association name. A remote-access record
    ''' is listed here once its Entity is this client.
    ''' </summary>
    <Association("Entity-RemoteAccess")>
    Public ReadOnly Property RemoteAccess As XPCollection(Of EntityRemoteAccess)
        Get
            Return GetCollection(Of EntityRemoteAccess)("RemoteAccess")
        End Get
    End Property

    ''' <summary>
    ''' Pairs with EntitySiteNote.Entity under the same association name. The stored link lives only
    ''' on the note's side.
    ''' </summary>
    <Association("Entity-SiteNotes")>
    Public ReadOnly Property SiteNotes As XPCollection(Of EntitySiteNote)
        Get
            Return GetCollection(Of EntitySiteNote)("SiteNotes")
        End Get
    End Property
End Class

''' <summary>
''' Equipment at a client's site: a product, or a make and model.
''' </summary>
Public Class EntityAsset
    Inherits BaseObject

    ''' <summary>
    ''' The Entity reference is the stored side of the "Entity-Assets" link. Entity.Assets is
    ''' derived from it.
    ''' </summary>
    Private fEntity As Entity
    Private fProduct As Product
    Private fMake As String
    Private fModel As String
    Private fSerialNumber As String
    Private fPrimary As Boolean

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    <Association("Entity-Assets")>
    Public Property Entity As Entity
        Get
            Return fEntity
        End Get
        Set(ByVal value As Entity)
            SetPropertyValue("Entity", fEntity, value)
        End Set
    End Property

    ''' <summary>
    ''' Product and Make/Model are independent properties. An asset can have either, both or neither
    ''' set, and nothing here keeps them consistent with each other.
    ''' </summary>
    Public Property Product As Product
        Get
            Return fProduct
        End Get
        Set(ByVal value As Product)
            SetPropertyValue("Product", fProduct, value)
        End Set
    End Property

    Public Property Make As String
        Get
            Return fMake
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Make", fMake, value)
        End Set
    End Property

    Public Property Model As String
        Get
            Return fModel
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Model", fModel, value)
        End Set
    End Property

    Public Property SerialNumber As String
        Get
            Return fSerialNumber
        End Get
        Set(ByVal value As String)
            SetPropertyValue("SerialNumber", fSerialNumber, value)
        End Set
    End Property

    ''' <summary>
    ''' Primary is a plain flag on each asset. No code in this class limits it to one asset per
    ''' client, so several assets of one client can have it set.
    ''' </summary>
    Public Property Primary As Boolean
        Get
            Return fPrimary
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("Primary", fPrimary, value)
        End Set
    End Property
End Class

''' <summary>
''' How to reach a client's system remotely.
''' </summary>
Public Class EntityRemoteAccess
    Inherits BaseObject

    ''' <summary>
    ''' A remote-access record links a client to a Product and holds its connection values as free
    ''' text. None of those values is checked or parsed here.
    ''' </summary>
    Private fEntity As Entity
    Private fProduct As Product
    Private fRemoteAddress As String
    Private fUsername As String
    Private fPassword As String
    Private fConnectionDetails As String

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' Shares the "Entity-RemoteAccess" name with Entity.RemoteAccess. Setting this reference is
    ''' what makes the record appear in that collection.
    ''' </summary>
    <Association("Entity-RemoteAccess")>
    Public Property Entity As Entity
        Get
            Return fEntity
        End Get
        Set(ByVal value As Entity)
            SetPropertyValue("Entity", fEntity, value)
        End Set
    End Property

    Public Property Product As Product
        Get
            Return fProduct
        End Get
        Set(ByVal value As Product)
            SetPropertyValue("Product", fProduct, value)
        End Set
    End Property

    Public Property RemoteAddress As String
        Get
            Return fRemoteAddress
        End Get
        Set(ByVal value As String)
            SetPropertyValue("RemoteAddress", fRemoteAddress, value)
        End Set
    End Property

    Public Property Username As String
        Get
            Return fUsername
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Username", fUsername, value)
        End Set
    End Property

    Public Property Password As String
        Get
            Return fPassword
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Password", fPassword, value)
        End Set
    End Property

    Public Property ConnectionDetails As String
        Get
            Return fConnectionDetails
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ConnectionDetails", fConnectionDetails, value)
        End Set
    End Property
End Class

''' <summary>
''' A free-text note on a client's site. Its only link is the Entity reference under
''' "Entity-SiteNotes".
''' </summary>
Public Class EntitySiteNote
    Inherits BaseObject

    Private fEntity As Entity
    Private fComment As String

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    <Association("Entity-SiteNotes")>
    Public Property Entity As Entity
        Get
            Return fEntity
        End Get
        Set(ByVal value As Entity)
            SetPropertyValue("Entity", fEntity, value)
        End Set
    End Property

    Public Property Comment As String
        Get
            Return fComment
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Comment", fComment, value)
        End Set
    End Property
End Class

''' <summary>
''' Product carries only the Title it inherits from TitledObject and the ID key from BaseObject.
''' Assets, remote access records and service contracts all refer to it.
''' </summary>
Public Class Product
    Inherits TitledObject

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub
End Class
End Namespace
