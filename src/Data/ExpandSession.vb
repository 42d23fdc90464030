Imports DevExpress.Data.Filtering
Imports DevExpress.Xpo

Namespace Data
''' <summary>
''' Anything that opens sessions on the data server: the client, or a session (a sibling session
''' over the same data).
''' </summary>
Public Interface ISessionCreator
    Function CreateSession() As ExpandSession
End Interface

Public Interface IExpandSession
    Inherits ISessionCreator
End Interface

''' <summary>
''' A unit of work on the data server.
''' </summary>
Public Class ExpandSession
    Inherits UnitOfWork
    Implements IExpandSession

    Public Sub New(ByVal layer As IDataLayer)
        MyBase.New(layer)
    End Sub

    ''' <summary>
    ''' A new, independent unit of work over the same data.
    ''' </summary>
    Public Function CreateSession() As ExpandSession Implements ISessionCreator.CreateSession
        Return New ExpandSession(DataLayer)
    End Function

    ''' <summary>
    ''' A view of the T objects that fit the criteria, with no properties yet (add them with
    ''' AddProperty). The three options are the data server's view options; every caller here
    ''' passes False, and the file store has none of them, so they change nothing.
    ''' </summary>
    Public Function GetView(Of T)(ByVal criteria As CriteriaOperator, ByVal selectDeleted As Boolean, ByVal force As Boolean, ByVal async As Boolean) As ExpandView
        Return New ExpandView(Me, GetType(T)) With {.Criteria = criteria}
    End Function
End Class

Public Class ExpandView
    Inherits XPView

    Public Sub New(ByVal session As Session, ByVal objectType As Type)
        MyBase.New(session, objectType)
    End Sub

    ''' <summary>
    ''' Adds a column named after the property path, e.g. "Dealer.TradingName".
    ''' </summary>
    Public Sub AddProperty(ByVal prop As OperandProperty)
        Properties.Add(New ViewProperty(prop.PropertyName, SortDirection.None, prop, False, True))
    End Sub
End Class
End Namespace
