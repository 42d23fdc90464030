' Stand-in for the component library's sessions and units of work, written from the program's callers.
' Each session keeps its own instances (identity map) of the committed records of its store, or of its
' parent session's objects for a nested unit; it tracks new, changed and deleted objects until CommitChanges.
Namespace DevExpress.Xpo

    Public Class Session
        Inherits ComponentModel.Component

        Private Shared fDefaultLayer As IDataLayer
        Private ReadOnly fLayer As IDataLayer
        Friend ReadOnly Parent As Session
        ' Objects read from the store, by "Element|key".
        Private ReadOnly fLoaded As New Dictionary(Of String, XPBaseObject)
        ' For a nested unit: the parent's object -> this unit's copy, and back.
        Private ReadOnly fFromParent As New Dictionary(Of XPBaseObject, XPBaseObject)
        Private ReadOnly fToParent As New Dictionary(Of XPBaseObject, XPBaseObject)
        Friend ReadOnly NewObjects As New List(Of XPBaseObject)
        Private ReadOnly fChanged As New HashSet(Of XPBaseObject)
        Private ReadOnly fDeleted As New List(Of XPBaseObject)
        Private fLoading As Integer

        Friend Event ObjectDeleted(obj As XPBaseObject)

        Public Sub New()
            Me.New(DefaultLayer)
        End Sub

        Public Sub New(layer As IDataLayer)
            fLayer = layer
        End Sub

        Friend Sub New(parent As Session)
            Me.Parent = parent
            fLayer = parent.fLayer
        End Sub

        Private Shared Function DefaultLayer() As IDataLayer
            ' With no layer given, every session built this way in this stub shares one in-memory
            ' store, created on first use. The library's parameterless constructors take
            ' XpoDefault.DataLayer instead.
            If fDefaultLayer Is Nothing Then fDefaultLayer = New SimpleDataLayer(New DB.InMemoryDataStore(Nothing))
            Return fDefaultLayer
        End Function

        Public ReadOnly Property DataLayer As IDataLayer
            Get
                Return fLayer
            End Get
        End Property

        Private ReadOnly Property Store As DB.InMemoryDataStore
            Get
                Return fLayer.DataStore
            End Get
        End Property

        ''' <summary>True while the session builds an object from a record or from the parent's object.</summary>
        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return fLoading > 0
            End Get
        End Property

        ''' <summary>
        ''' This stub searches the session's live objects, so uncommitted new objects are found,
        ''' deleted ones are left out, and the criteria see current in-memory values. The library's
        ''' FindObject(criteria) by default looks only at committed data in the store
        ''' (PersistentCriteriaEvaluationBehavior.BeforeTransaction).
        ''' </summary>
        Public Function FindObject(Of T)(criteria As Data.Filtering.CriteriaOperator) As T
            Return CType(GetObjects(GetType(T), criteria).FirstOrDefault, T)
        End Function

        Public Function GetObjectByKey(Of T)(key As Object) As T
            If key Is Nothing Then Return Nothing
            Dim o = LoadByKey(GetType(T), Metadata.XPClassInfo.ToText(key))
            If o Is Nothing OrElse fDeleted.Contains(o) Then Return Nothing
            Return CType(CObj(o), T)
        End Function

        Public Function BeginNestedUnitOfWork() As NestedUnitOfWork
            Return New NestedUnitOfWork(Me)
        End Function

        ''' <summary>Marks the object deleted (a new one is simply dropped) and unlinks it from its associations.</summary>
        Public Sub Delete(obj As Object)
            Dim o = DirectCast(obj, XPBaseObject)
            For Each m In Metadata.XPClassInfo.GetInfo(o.GetType).Members
                If m.Kind = Metadata.MemberKind.Reference AndAlso m.Partner IsNot Nothing Then
                    Dim owner = TryCast(m.GetValue(o), XPBaseObject)
                    If owner IsNot Nothing Then owner.LoadedCollection(m.Partner.Name)?.RemoveLoaded(o)
                ElseIf m.IsManyToMany Then
                    Dim links = DirectCast(m.GetValue(o), XPCollection)
                    For Each other In links.Cast(Of Object).ToList
                        links.Remove(other)
                    Next
                End If
            Next
            If Not NewObjects.Remove(o) AndAlso Not fDeleted.Contains(o) Then fDeleted.Add(o)
            fChanged.Remove(o)
            RaiseEvent ObjectDeleted(o)
        End Sub

        ''' <summary>The live objects of the type (and its subclasses) that fit the criteria.</summary>
        Friend Function GetObjects(t As Type, criteria As Data.Filtering.CriteriaOperator) As List(Of Object)
            Dim result As New List(Of Object)
            If Parent IsNot Nothing Then
                result.AddRange(Parent.GetObjects(t, Nothing).Select(Function(po) MapFromParent(DirectCast(po, XPBaseObject))))
            Else
                For Each ct In Metadata.XPClassInfo.ConcreteTypes(t)
                    For Each record In Store.Rows(ct.Name)
                        result.Add(Materialize(ct, record))
                    Next
                Next
            End If
            result.RemoveAll(Function(o) fDeleted.Contains(DirectCast(o, XPBaseObject)))
            result.AddRange(NewObjects.Where(Function(o) t.IsInstanceOfType(o)))
            Dim evaluator As New Data.Filtering.Helpers.ExpressionEvaluator(Nothing, criteria)
            Return result.Where(Function(o) evaluator.Fit(o)).ToList
        End Function

        Private Function CreateObject(t As Type, owner As Session) As XPBaseObject
            Return DirectCast(Activator.CreateInstance(t, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic,
                                                       Nothing, New Object() {owner}, Nothing), XPBaseObject)
        End Function

        ''' <summary>This session's instance of a store record; references are read in the same session.</summary>
        Private Function Materialize(t As Type, record As Dictionary(Of String, String)) As XPBaseObject
            Dim info = Metadata.XPClassInfo.GetInfo(t)
            Dim id = t.Name & "|" & record(info.KeyProperty.Name)
            Dim o As XPBaseObject = Nothing
            If fLoaded.TryGetValue(id, o) Then Return o
            fLoading += 1
            Try
                o = CreateObject(t, Me)
                fLoaded.Add(id, o)
                For Each m In info.Members
                    Dim text As String = Nothing
                    If m.Kind = Metadata.MemberKind.Collection OrElse Not record.TryGetValue(m.Name, text) Then Continue For
                    m.SetValue(o, If(m.Kind = Metadata.MemberKind.Simple, Metadata.XPClassInfo.FromText(text, m.MemberType), LoadByKey(m.MemberType, text)))
                Next
            Finally
                fLoading -= 1
            End Try
            Return o
        End Function

        Friend Function LoadByKey(t As Type, keyText As String) As XPBaseObject
            If Parent IsNot Nothing Then Return MapFromParent(Parent.LoadByKey(t, keyText))
            For Each ct In Metadata.XPClassInfo.ConcreteTypes(t)
                Dim o As XPBaseObject = Nothing
                If fLoaded.TryGetValue(ct.Name & "|" & keyText, o) Then Return o
                Dim record = Store.Find(ct.Name, Metadata.XPClassInfo.GetInfo(ct).KeyProperty.Name, keyText)
                If record IsNot Nothing Then Return Materialize(ct, record)
            Next
            Return Nothing
        End Function

        ''' <summary>This (nested) session's copy of an object of the parent session.</summary>
        Friend Function MapFromParent(po As XPBaseObject) As XPBaseObject
            If po Is Nothing OrElse po.Session Is Me Then Return po
            If po.Session IsNot Parent AndAlso Parent.Parent IsNot Nothing Then po = Parent.MapFromParent(po)
            Dim o As XPBaseObject = Nothing
            If fFromParent.TryGetValue(po, o) Then Return o
            fLoading += 1
            Try
                o = CreateObject(po.GetType, Me)
                fFromParent.Add(po, o)
                fToParent.Add(o, po)
                For Each m In Metadata.XPClassInfo.GetInfo(po.GetType).Members
                    If m.Kind = Metadata.MemberKind.Simple Then m.SetValue(o, m.GetValue(po))
                    If m.Kind = Metadata.MemberKind.Reference Then m.SetValue(o, MapFromParent(DirectCast(m.GetValue(po), XPBaseObject)))
                Next
            Finally
                fLoading -= 1
            End Try
            Return o
        End Function

        ''' <summary>The items of an association collection: the children whose reference is the owner (1:N),
        ''' or the linked objects (M:N) listed on either side's record, or in the parent's copy.</summary>
        Friend Function LoadAssociation(owner As XPBaseObject, m As Metadata.XPMemberInfo) As List(Of Object)
            Dim partner = m.Partner
            If partner Is Nothing Then Return New List(Of Object)
            If Not m.IsManyToMany Then Return GetObjects(m.ElementType, Nothing).Where(Function(c) partner.GetValue(c) Is owner).ToList
            Dim result As New List(Of Object)
            If NewObjects.Contains(owner) Then Return result
            If Parent IsNot Nothing Then
                result.AddRange(DirectCast(m.GetValue(fToParent(owner)), XPCollection).Cast(Of XPBaseObject).Select(AddressOf MapFromParent))
            Else
                Dim info = Metadata.XPClassInfo.GetInfo(owner.GetType)
                Dim ownerKey = Metadata.XPClassInfo.ToText(owner)
                Dim text As String = Nothing
                Dim own = Store.Find(info.TableName, info.KeyProperty.Name, ownerKey)
                If own IsNot Nothing AndAlso own.TryGetValue(m.Name, text) Then
                    result.AddRange(text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(k) LoadByKey(m.ElementType, k)).Where(Function(o) o IsNot Nothing))
                End If
                For Each ct In Metadata.XPClassInfo.ConcreteTypes(m.ElementType)
                    For Each record In Store.Rows(ct.Name)
                        If record.TryGetValue(partner.Name, text) AndAlso text.Split(" "c).Contains(ownerKey) Then result.Add(Materialize(ct, record))
                    Next
                Next
            End If
            Return result.Distinct.Where(Function(o) Not fDeleted.Contains(DirectCast(o, XPBaseObject))).ToList
        End Function

        Friend Sub MarkChanged(o As XPBaseObject)
            If Not IsLoading AndAlso Not NewObjects.Contains(o) AndAlso Not fDeleted.Contains(o) Then fChanged.Add(o)
        End Sub

        ''' <summary>Called by SetPropertyValue: tracks the change and keeps the owners' loaded collections in step.</summary>
        Friend Sub OnPropertyChanged(o As XPBaseObject, name As String, oldValue As Object, newValue As Object)
            If IsLoading Then Return
            MarkChanged(o)
            Dim m = Metadata.XPClassInfo.GetInfo(o.GetType).FindMember(name)
            If m Is Nothing OrElse m.Kind <> Metadata.MemberKind.Reference OrElse m.Partner Is Nothing Then Return
            Dim oldOwner = TryCast(oldValue, XPBaseObject), newOwner = TryCast(newValue, XPBaseObject)
            If oldOwner IsNot Nothing Then oldOwner.LoadedCollection(m.Partner.Name)?.RemoveLoaded(o)
            If newOwner IsNot Nothing Then newOwner.LoadedCollection(m.Partner.Name)?.AddLoaded(o)
        End Sub

        ''' <summary>Writes the new, changed and deleted objects to the store and its file, or for a
        ''' nested unit to the parent session's objects. (The program calls it on a record's Session.)</summary>
        Public Sub CommitChanges()
            If Parent IsNot Nothing Then CommitToParent() Else CommitToStore()
            NewObjects.Clear()
            fChanged.Clear()
            fDeleted.Clear()
        End Sub

        Private Sub CommitToStore()
            Dim store = Me.Store
            SyncLock store
                Dim lastKeys As New Dictionary(Of Type, Long)
                For Each o In NewObjects
                    Dim key = Metadata.XPClassInfo.GetInfo(o.GetType).KeyProperty
                    If Not key.AutoGenerate Then Continue For
                    Dim value = key.GetValue(o)
                    If TypeOf value Is Guid AndAlso CType(value, Guid) = Guid.Empty Then
                        key.SetValue(o, Guid.NewGuid)
                    ElseIf (TypeOf value Is Integer OrElse TypeOf value Is Long) AndAlso Convert.ToInt64(value) = 0 Then
                        ' One sequence per class that declares the key, so keys stay unique over its subclasses.
                        Dim scope = key.Property.DeclaringType
                        Dim last As Long
                        If Not lastKeys.TryGetValue(scope, last) Then last = store.MaxKey(Metadata.XPClassInfo.ConcreteTypes(scope).Select(Function(x) x.Name), key.Name)
                        last += 1
                        lastKeys(scope) = last
                        key.SetValue(o, Convert.ChangeType(last, key.MemberType))
                    End If
                Next
                For Each o In fDeleted
                    Dim info = Metadata.XPClassInfo.GetInfo(o.GetType)
                    store.Remove(info.TableName, info.KeyProperty.Name, Metadata.XPClassInfo.ToText(o))
                    fLoaded.Remove(info.TableName & "|" & Metadata.XPClassInfo.ToText(o))
                Next
                For Each o In NewObjects.Concat(fChanged)
                    Dim info = Metadata.XPClassInfo.GetInfo(o.GetType)
                    store.Put(info.TableName, info.KeyProperty.Name, ToRecord(o, info))
                    fLoaded(info.TableName & "|" & Metadata.XPClassInfo.ToText(o)) = o
                Next
                store.Save()
            End SyncLock
        End Sub

        ''' <summary>The object as a store record; attributes of the old record that no member writes are kept.</summary>
        Private Function ToRecord(o As XPBaseObject, info As Metadata.XPClassInfo) As Dictionary(Of String, String)
            Dim old = If(NewObjects.Contains(o), Nothing, Store.Find(info.TableName, info.KeyProperty.Name, Metadata.XPClassInfo.ToText(o)))
            Dim record = If(old Is Nothing, New Dictionary(Of String, String), New Dictionary(Of String, String)(old))
            For Each m In info.Members
                Dim value As Object
                If m.Kind <> Metadata.MemberKind.Collection Then
                    value = m.GetValue(o)
                ElseIf m.IsManyToMany AndAlso o.LoadedCollection(m.Name)?.IsLoaded Then
                    value = String.Join(" ", o.LoadedCollection(m.Name).Cast(Of Object).Select(AddressOf Metadata.XPClassInfo.ToText))
                    If CStr(value) = "" Then value = Nothing
                Else
                    Continue For
                End If
                record.Remove(m.Name)
                If value IsNot Nothing Then record(m.Name) = Metadata.XPClassInfo.ToText(value)
            Next
            Return record
        End Function

        Private Sub CommitToParent()
            For Each o In NewObjects
                Dim po = CreateObject(o.GetType, Parent)
                fToParent.Add(o, po)
                fFromParent.Add(po, o)
            Next
            For Each o In NewObjects.Concat(fChanged)
                Dim po = fToParent(o)
                For Each m In Metadata.XPClassInfo.GetInfo(o.GetType).Members
                    If m.Kind = Metadata.MemberKind.Simple Then
                        m.SetValue(po, m.GetValue(o))
                    ElseIf m.Kind = Metadata.MemberKind.Reference Then
                        m.SetValue(po, ToParentObject(m.GetValue(o)))
                    ElseIf m.IsManyToMany AndAlso o.LoadedCollection(m.Name)?.IsLoaded Then
                        Dim wanted = o.LoadedCollection(m.Name).Cast(Of Object).Select(AddressOf ToParentObject).ToList
                        Dim target = DirectCast(m.GetValue(po), XPCollection)
                        For Each item In target.Cast(Of Object).Except(wanted).ToList
                            target.Remove(item)
                        Next
                        For Each item In wanted.Except(target.Cast(Of Object)).ToList
                            target.Add(item)
                        Next
                    End If
                Next
            Next
            For Each o In fDeleted
                Parent.Delete(fToParent(o))
            Next
        End Sub

        Private Function ToParentObject(value As Object) As Object
            Dim o = TryCast(value, XPBaseObject)
            If o Is Nothing OrElse o.Session IsNot Me Then Return value
            Return fToParent(o)
        End Function
    End Class

    Public Class UnitOfWork
        Inherits Session

        Public Sub New()
        End Sub

        Public Sub New(layer As IDataLayer)
            MyBase.New(layer)
        End Sub

        Friend Sub New(parent As Session)
            MyBase.New(parent)
        End Sub
    End Class

    Public Class NestedUnitOfWork
        Inherits UnitOfWork

        Friend Sub New(parent As Session)
            MyBase.New(parent)
        End Sub

        Public Function GetNestedObject(Of T)(obj As T) As T
            Return CType(CObj(MapFromParent(CType(CObj(obj), XPBaseObject))), T)
        End Function
    End Class
End Namespace
