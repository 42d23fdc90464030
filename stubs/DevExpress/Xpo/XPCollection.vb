' Stand-in for the component library's object collections, written from the program's callers.
' An XPCollection loads (lazily, again after Session/ObjectType/Criteria change) the session's objects of
' ObjectType and its subclasses that fit Criteria; with LoadingEnabled False it holds only what Add puts in.
' A collection returned by GetCollection is one side of an association.
Namespace DevExpress.Xpo

    ''' <summary>The list side shared by XPCollection and XPView: IList and IBindingList over Items, ITypedList, ISupportInitialize.</summary>
    Public MustInherit Class XPListBase
        Inherits ComponentModel.Component
        Implements IList, ComponentModel.IBindingList, ComponentModel.ITypedList, ComponentModel.ISupportInitialize

        Friend MustOverride ReadOnly Property Items As IList
        Friend MustOverride Function GetProperties() As ComponentModel.PropertyDescriptorCollection

        Public Event ListChanged As ComponentModel.ListChangedEventHandler Implements ComponentModel.IBindingList.ListChanged

        Friend Sub OnListChanged(type As ComponentModel.ListChangedType, index As Integer)
            RaiseEvent ListChanged(Me, New ComponentModel.ListChangedEventArgs(type, index))
        End Sub

        Public ReadOnly Property Count As Integer Implements ICollection.Count
            Get
                Return Items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator
        End Function

        Friend Overridable Function AddItem(value As Object) As Integer
            Throw New NotSupportedException
        End Function

        Friend Overridable Sub RemoveItem(value As Object)
            Throw New NotSupportedException
        End Sub

        Private Property ListItem(index As Integer) As Object Implements IList.Item
            Get
                Return Items(index)
            End Get
            Set(value As Object)
                Throw New NotSupportedException
            End Set
        End Property

        Private Function ListAdd(value As Object) As Integer Implements IList.Add
            Return AddItem(value)
        End Function

        Private Sub ListInsert(index As Integer, value As Object) Implements IList.Insert
            AddItem(value)
        End Sub

        Private Sub ListRemove(value As Object) Implements IList.Remove
            RemoveItem(value)
        End Sub

        Private Sub ListRemoveAt(index As Integer) Implements IList.RemoveAt
            RemoveItem(Items(index))
        End Sub

        Private Sub ListClear() Implements IList.Clear
            For Each o In Items.Cast(Of Object).ToList
                RemoveItem(o)
            Next
        End Sub

        Private Function ListContains(value As Object) As Boolean Implements IList.Contains
            Return Items.Contains(value)
        End Function

        Private Function ListIndexOf(value As Object) As Integer Implements IList.IndexOf
            Return Items.IndexOf(value)
        End Function

        Private ReadOnly Property ListIsReadOnly As Boolean Implements IList.IsReadOnly
            Get
                Return False
            End Get
        End Property

        Private ReadOnly Property ListIsFixedSize As Boolean Implements IList.IsFixedSize
            Get
                Return False
            End Get
        End Property

        Private Sub ListCopyTo(array As Array, index As Integer) Implements ICollection.CopyTo
            Items.CopyTo(array, index)
        End Sub

        Private ReadOnly Property ListIsSynchronized As Boolean Implements ICollection.IsSynchronized
            Get
                Return False
            End Get
        End Property

        Private ReadOnly Property ListSyncRoot As Object Implements ICollection.SyncRoot
            Get
                Return Me
            End Get
        End Property

        Private ReadOnly Property BindingAllowEdit As Boolean Implements ComponentModel.IBindingList.AllowEdit
            Get
                Return True
            End Get
        End Property

        Private ReadOnly Property BindingAllowNew As Boolean Implements ComponentModel.IBindingList.AllowNew
            Get
                Return False
            End Get
        End Property

        Private ReadOnly Property BindingAllowRemove As Boolean Implements ComponentModel.IBindingList.AllowRemove
            Get
                Return True
            End Get
        End Property

        Private ReadOnly Property BindingSupportsChangeNotification As Boolean Implements ComponentModel.IBindingList.SupportsChangeNotification
            Get
                Return True
            End Get
        End Property

        Private ReadOnly Property BindingSupportsSearching As Boolean Implements ComponentModel.IBindingList.SupportsSearching
            Get
                Return False
            End Get
        End Property

        Private ReadOnly Property BindingSupportsSorting As Boolean Implements ComponentModel.IBindingList.SupportsSorting
            Get
                Return False
            End Get
        End Property

        Private ReadOnly Property BindingIsSorted As Boolean Implements ComponentModel.IBindingList.IsSorted
            Get
                Return False
            End Get
        End Property

        Private ReadOnly Property BindingSortProperty As ComponentModel.PropertyDescriptor Implements ComponentModel.IBindingList.SortProperty
            Get
                Return Nothing
            End Get
        End Property

        Private ReadOnly Property BindingSortDirection As ComponentModel.ListSortDirection Implements ComponentModel.IBindingList.SortDirection
            Get
                Return ComponentModel.ListSortDirection.Ascending
            End Get
        End Property

        ''' <summary>
        ''' In this stub, binding cannot create rows: AllowNew reports False and AddNew throws
        ''' NotSupportedException. The library's XPCollection instead creates a new object of
        ''' ObjectType through AddNew when AllowNew is on.
        ''' </summary>
        Private Function BindingAddNew() As Object Implements ComponentModel.IBindingList.AddNew
            Throw New NotSupportedException
        End Function

        Private Sub BindingApplySort([property] As ComponentModel.PropertyDescriptor, direction As ComponentModel.ListSortDirection) Implements ComponentModel.IBindingList.ApplySort
            Throw New NotSupportedException
        End Sub

        Private Function BindingFind([property] As ComponentModel.PropertyDescriptor, key As Object) As Integer Implements ComponentModel.IBindingList.Find
            Throw New NotSupportedException
        End Function

        Private Sub BindingAddIndex([property] As ComponentModel.PropertyDescriptor) Implements ComponentModel.IBindingList.AddIndex
        End Sub

        Private Sub BindingRemoveIndex([property] As ComponentModel.PropertyDescriptor) Implements ComponentModel.IBindingList.RemoveIndex
        End Sub

        Private Sub BindingRemoveSort() Implements ComponentModel.IBindingList.RemoveSort
        End Sub

        ''' <summary>The item properties, or for a nested member (e.g. Client.SiteNotes) those of its item class.</summary>
        Private Function TypedGetItemProperties(listAccessors() As ComponentModel.PropertyDescriptor) As ComponentModel.PropertyDescriptorCollection Implements ComponentModel.ITypedList.GetItemProperties
            If listAccessors Is Nothing OrElse listAccessors.Length = 0 Then Return GetProperties()
            Dim t = listAccessors.Last.PropertyType
            If t.IsGenericType AndAlso GetType(XPCollection).IsAssignableFrom(t) Then t = t.GetGenericArguments(0)
            Return ComponentModel.TypeDescriptor.GetProperties(t)
        End Function

        Private Function TypedGetListName(listAccessors() As ComponentModel.PropertyDescriptor) As String Implements ComponentModel.ITypedList.GetListName
            Return ""
        End Function

        Private Sub InitBegin() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XPCollection
        Inherits XPListBase

        Private fSession As Session
        Private fObjectType As Type
        Private fCriteria As Data.Filtering.CriteriaOperator
        Private fLoadingEnabled As Boolean = True
        Private fItems As List(Of Object)
        Private ReadOnly fOwner As XPBaseObject
        Private ReadOnly fMember As Metadata.XPMemberInfo

        Public Sub New()
        End Sub

        Public Sub New(session As Session, objectType As Type)
            Me.New(session, objectType, Nothing)
        End Sub

        Public Sub New(session As Session, objectType As Type, criteria As Data.Filtering.CriteriaOperator)
            fObjectType = objectType
            fCriteria = criteria
            Me.Session = session
        End Sub

        Friend Sub New(session As Session, objectType As Type, owner As XPBaseObject, member As Metadata.XPMemberInfo)
            Me.New(session, objectType, Nothing)
            fOwner = owner
            fMember = member
        End Sub

        Public Property Session As Session
            Get
                Return fSession
            End Get
            Set(value As Session)
                If fSession IsNot Nothing Then RemoveHandler fSession.ObjectDeleted, AddressOf OnObjectDeleted
                fSession = value
                If fSession IsNot Nothing Then AddHandler fSession.ObjectDeleted, AddressOf OnObjectDeleted
                Reload()
            End Set
        End Property

        Public Property ObjectType As Type
            Get
                Return fObjectType
            End Get
            Set(value As Type)
                fObjectType = value
                Reload()
            End Set
        End Property

        Public Property Criteria As Data.Filtering.CriteriaOperator
            Get
                Return fCriteria
            End Get
            Set(value As Data.Filtering.CriteriaOperator)
                fCriteria = value
                Reload()
            End Set
        End Property

        Public Property LoadingEnabled As Boolean
            Get
                Return fLoadingEnabled
            End Get
            Set(value As Boolean)
                fLoadingEnabled = value
                Reload()
            End Set
        End Property

        Public ReadOnly Property ObjectClassInfo As Metadata.XPClassInfo
            Get
                Return Metadata.XPClassInfo.GetInfo(fObjectType)
            End Get
        End Property

        ''' <summary>Drops what is held; the next read loads again.</summary>
        Public Sub Reload()
            fItems = Nothing
            OnListChanged(ComponentModel.ListChangedType.Reset, -1)
        End Sub

        Friend ReadOnly Property IsLoaded As Boolean
            Get
                Return fItems IsNot Nothing
            End Get
        End Property

        Friend Overrides ReadOnly Property Items As IList
            Get
                If fItems Is Nothing Then
                    Dim loaded As New List(Of Object)
                    If fLoadingEnabled AndAlso fSession IsNot Nothing Then
                        If fMember IsNot Nothing Then
                            loaded = fSession.LoadAssociation(fOwner, fMember)
                        ElseIf fObjectType IsNot Nothing Then
                            loaded = fSession.GetObjects(fObjectType, fCriteria)
                        End If
                    End If
                    fItems = loaded
                End If
                Return fItems
            End Get
        End Property

        Friend Overrides Function GetProperties() As ComponentModel.PropertyDescriptorCollection
            If fObjectType Is Nothing Then Return New ComponentModel.PropertyDescriptorCollection(Nothing)
            Return ComponentModel.TypeDescriptor.GetProperties(fObjectType)
        End Function

        Public Function [Object](index As Integer) As Object
            Return Items(index)
        End Function

        ''' <summary>On an association collection this sets the child's reference (1:N) or links both sides (M:N).</summary>
        Public Function Add(obj As Object) As Integer
            Dim list = Items
            If fMember Is Nothing OrElse fMember.Partner Is Nothing Then
                AddLoaded(obj)
            ElseIf fMember.IsManyToMany Then
                If Not list.Contains(obj) Then
                    AddLoaded(obj)
                    Link(obj, True)
                End If
            Else
                fMember.Partner.SetValue(obj, fOwner)
                AddLoaded(obj)
            End If
            Return list.IndexOf(obj)
        End Function

        Public Sub Remove(obj As Object)
            Dim list = Items
            If fMember Is Nothing OrElse fMember.Partner Is Nothing Then
                RemoveLoaded(obj)
            ElseIf fMember.IsManyToMany Then
                If list.Contains(obj) Then
                    RemoveLoaded(obj)
                    Link(obj, False)
                End If
            Else
                If fMember.Partner.GetValue(obj) Is fOwner Then fMember.Partner.SetValue(obj, Nothing)
                RemoveLoaded(obj)
            End If
        End Sub

        ''' <summary>Adds or removes the owner on the other side of a many-to-many link; both objects become changed.</summary>
        Private Sub Link(obj As Object, add As Boolean)
            Dim other = DirectCast(fMember.Partner.GetValue(obj), XPCollection)
            If other.Items IsNot Nothing Then
                If add Then other.AddLoaded(fOwner) Else other.RemoveLoaded(fOwner)
            End If
            fOwner.Session.MarkChanged(fOwner)
            DirectCast(obj, XPBaseObject).Session.MarkChanged(DirectCast(obj, XPBaseObject))
        End Sub

        Friend Sub AddLoaded(obj As Object)
            If fItems IsNot Nothing AndAlso Not fItems.Contains(obj) Then
                fItems.Add(obj)
                OnListChanged(ComponentModel.ListChangedType.ItemAdded, fItems.Count - 1)
            End If
        End Sub

        Friend Sub RemoveLoaded(obj As Object)
            Dim index = If(fItems Is Nothing, -1, fItems.IndexOf(obj))
            If index < 0 Then Return
            fItems.RemoveAt(index)
            OnListChanged(ComponentModel.ListChangedType.ItemDeleted, index)
        End Sub

        Private Sub OnObjectDeleted(obj As XPBaseObject)
            RemoveLoaded(obj)
        End Sub

        Friend Overrides Function AddItem(value As Object) As Integer
            Return Add(value)
        End Function

        Friend Overrides Sub RemoveItem(value As Object)
            Remove(value)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso fSession IsNot Nothing Then RemoveHandler fSession.ObjectDeleted, AddressOf OnObjectDeleted
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class XPCollection(Of T)
        Inherits XPCollection
        Implements IList(Of T)

        Public Sub New(session As Session)
            MyBase.New(session, GetType(T))
        End Sub

        Friend Sub New(session As Session, owner As XPBaseObject, member As Metadata.XPMemberInfo)
            MyBase.New(session, GetType(T), owner, member)
        End Sub

        Default Public Shadows ReadOnly Property Item(index As Integer) As T
            Get
                Return CType(Items(index), T)
            End Get
        End Property

        Public Shadows Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return Items.Cast(Of T).GetEnumerator
        End Function

        Private Property TypedItem(index As Integer) As T Implements IList(Of T).Item
            Get
                Return Item(index)
            End Get
            Set(value As T)
                Throw New NotSupportedException
            End Set
        End Property

        Private ReadOnly Property TypedCount As Integer Implements ICollection(Of T).Count
            Get
                Return Count
            End Get
        End Property

        Private ReadOnly Property TypedIsReadOnly As Boolean Implements ICollection(Of T).IsReadOnly
            Get
                Return False
            End Get
        End Property

        Private Sub TypedAdd(item As T) Implements ICollection(Of T).Add
            Add(item)
        End Sub

        Private Sub TypedInsert(index As Integer, item As T) Implements IList(Of T).Insert
            Add(item)
        End Sub

        Private Function TypedRemove(item As T) As Boolean Implements ICollection(Of T).Remove
            Dim had = Items.Contains(item)
            Remove(item)
            Return had
        End Function

        Private Sub TypedRemoveAt(index As Integer) Implements IList(Of T).RemoveAt
            Remove(Items(index))
        End Sub

        Private Sub TypedClear() Implements ICollection(Of T).Clear
            For Each o In Items.Cast(Of Object).ToList
                Remove(o)
            Next
        End Sub

        Private Function TypedContains(item As T) As Boolean Implements ICollection(Of T).Contains
            Return Items.Contains(item)
        End Function

        Private Function TypedIndexOf(item As T) As Integer Implements IList(Of T).IndexOf
            Return Items.IndexOf(item)
        End Function

        Private Sub TypedCopyTo(array() As T, index As Integer) Implements ICollection(Of T).CopyTo
            Items.Cast(Of T).ToList.CopyTo(array, index)
        End Sub
    End Class
End Namespace
