Imports DevExpress.Data.Filtering
Imports DevExpress.Xpo

Namespace Data
''' <summary>
''' The base of the persistent classes: an auto-generated integer key and a delete that can commit
''' at once.
''' </summary>
Public MustInherit Class BaseObject
    Inherits XPBaseObject

    Private fID As Integer

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    <Key(True)>
    Public Property ID As Integer
        Get
            Return fID
        End Get
        Set(ByVal value As Integer)
            SetPropertyValue("ID", fID, value)
        End Set
    End Property

    ''' <summary>
    ''' Marks the object deleted in its session. With commit False the deletion reaches the
    ''' database only when the caller commits the session (so several can go in one commit).
    ''' </summary>
    Public Overloads Sub Delete(ByVal commit As Boolean)
        Delete()
        If commit Then CType(Session, UnitOfWork).CommitChanges()
    End Sub

    ''' <summary>
    ''' Property paths for criteria, e.g. User.Fields.Dealer.TradingName.PropertyName is
    ''' "Dealer.TradingName". The root's PropertyName is empty.
    ''' </summary>
    Public Class FieldsClass
        Inherits OperandProperty

        Public Sub New()
            MyBase.New("")
        End Sub

        Public Sub New(ByVal propertyName As String)
            MyBase.New(propertyName)
        End Sub

        Protected Function GetNestedName(ByVal name As String) As String
            If String.IsNullOrEmpty(PropertyName) Then Return name
            Return PropertyName & "." & name
        End Function

        Public ReadOnly Property ID As OperandProperty
            Get
                Return New OperandProperty(GetNestedName("ID"))
            End Get
        End Property
    End Class
End Class
End Namespace
