' Stand-in for the component library's persistent class metadata, written from the program's callers.
' Persistent = public read/write properties (not NonPersistent) of simple types or of a persistent class
' (a reference), plus association collections. The store element of a class is its short name.
Namespace DevExpress.Xpo.Metadata

    Friend Enum MemberKind
        Simple
        Reference
        Collection
    End Enum

    Public Class XPClassInfo
        Private Shared ReadOnly fInfos As New Dictionary(Of Type, XPClassInfo)
        Private Shared fClasses As List(Of Type)
        Private Shared fAssemblyCount As Integer

        Friend ReadOnly ClassType As Type
        Friend ReadOnly Members As New List(Of XPMemberInfo)
        Private ReadOnly fKey As XPMemberInfo

        Private Sub New(t As Type)
            ClassType = t
            Dim byName As New Dictionary(Of String, Reflection.PropertyInfo)
            Dim level = t
            While level IsNot Nothing AndAlso level IsNot GetType(Object)
                ' Only properties are gathered here. The library's metadata also takes public
                ' fields as persistent members, so a field on a persistent class is neither stored
                ' nor loaded in this stub.
                For Each p In level.GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                    If Not byName.ContainsKey(p.Name) AndAlso p.GetIndexParameters.Length = 0 Then byName.Add(p.Name, p)
                Next
                level = level.BaseType
            End While
            For Each p In byName.Values
                If p.IsDefined(GetType(NonPersistentAttribute), True) OrElse Not p.CanRead Then Continue For
                Dim association = CType(Attribute.GetCustomAttribute(p, GetType(AssociationAttribute), True), AssociationAttribute)
                Dim writable = p.CanWrite AndAlso p.GetSetMethod IsNot Nothing
                Dim kind As MemberKind
                If writable AndAlso IsSimpleType(p.PropertyType) Then
                    kind = MemberKind.Simple
                ElseIf writable AndAlso GetType(XPBaseObject).IsAssignableFrom(p.PropertyType) Then
                    kind = MemberKind.Reference
                ElseIf association IsNot Nothing AndAlso p.PropertyType.IsGenericType AndAlso GetType(XPCollection).IsAssignableFrom(p.PropertyType) Then
                    kind = MemberKind.Collection
                Else
                    Continue For
                End If
                Dim m As New XPMemberInfo(p, kind, If(association Is Nothing, Nothing, association.Name))
                If p.IsDefined(GetType(KeyAttribute), True) Then
                    fKey = m
                    Members.Insert(0, m)
                Else
                    Members.Add(m)
                End If
            Next
        End Sub

        Friend Shared Function GetInfo(t As Type) As XPClassInfo
            SyncLock fInfos
                Dim info As XPClassInfo = Nothing
                If Not fInfos.TryGetValue(t, info) Then
                    info = New XPClassInfo(t)
                    fInfos.Add(t, info)
                End If
                Return info
            End SyncLock
        End Function

        Public ReadOnly Property KeyProperty As XPMemberInfo
            Get
                Return fKey
            End Get
        End Property

        Friend ReadOnly Property TableName As String
            Get
                Return ClassType.Name
            End Get
        End Property

        Friend Function FindMember(name As String) As XPMemberInfo
            Return Members.FirstOrDefault(Function(m) m.Name = name)
        End Function

        ''' <summary>The non-abstract persistent classes of the loaded assemblies that are (or derive from) the given type.</summary>
        Friend Shared Function ConcreteTypes(baseType As Type) As List(Of Type)
            SyncLock fInfos
                Dim assemblies = AppDomain.CurrentDomain.GetAssemblies
                If fClasses Is Nothing OrElse assemblies.Length <> fAssemblyCount Then
                    fAssemblyCount = assemblies.Length
                    fClasses = New List(Of Type)
                    For Each a In assemblies.Where(Function(x) Not x.IsDynamic)
                        Dim types() As Type
                        Try
                            types = a.GetTypes
                        Catch ex As Reflection.ReflectionTypeLoadException
                            types = ex.Types.Where(Function(x) x IsNot Nothing).ToArray
                        End Try
                        fClasses.AddRange(types.Where(Function(x) x.IsClass AndAlso Not x.IsAbstract AndAlso Not x.ContainsGenericParameters AndAlso GetType(XPBaseObject).IsAssignableFrom(x)))
                    Next
                End If
                Dim result = fClasses.Where(Function(x) baseType.IsAssignableFrom(x)).ToList
                If Not baseType.IsAbstract AndAlso Not result.Contains(baseType) Then result.Insert(0, baseType)
                Return result
            End SyncLock
        End Function

        Friend Shared Function IsSimpleType(t As Type) As Boolean
            t = If(Nullable.GetUnderlyingType(t), t)
            Return t.IsPrimitive OrElse t.IsEnum OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse
                t Is GetType(DateTime) OrElse t Is GetType(Guid) OrElse t Is GetType(Byte())
        End Function

        ''' <summary>A value as the store file writes it (invariant culture).</summary>
        Friend Shared Function ToText(value As Object) As String
            If TypeOf value Is XPBaseObject Then
                Dim o = DirectCast(value, XPBaseObject)
                Return ToText(GetInfo(o.GetType).KeyProperty.GetValue(o))
            End If
            If TypeOf value Is Boolean Then Return If(CBool(value), "true", "false")
            If TypeOf value Is DateTime Then Return CDate(value).ToString("yyyy-MM-ddTHH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            If TypeOf value Is Byte() Then Return Convert.ToBase64String(DirectCast(value, Byte()))
            Return Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
        End Function

        Friend Shared Function FromText(text As String, t As Type) As Object
            t = If(Nullable.GetUnderlyingType(t), t)
            If t Is GetType(String) Then Return text
            If t Is GetType(Guid) Then Return New Guid(text)
            If t.IsEnum Then Return [Enum].Parse(t, text, True)
            If t Is GetType(Byte()) Then Return Convert.FromBase64String(text)
            If t Is GetType(Boolean) Then Return Xml.XmlConvert.ToBoolean(text.ToLowerInvariant)
            Return Convert.ChangeType(text, t, Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class XPMemberInfo
        Friend ReadOnly [Property] As Reflection.PropertyInfo
        Friend ReadOnly Kind As MemberKind
        Friend ReadOnly AssociationName As String
        Private fPartner As XPMemberInfo
        Private fPartnerFound As Boolean

        Friend Sub New(p As Reflection.PropertyInfo, kind As MemberKind, associationName As String)
            [Property] = p
            Me.Kind = kind
            Me.AssociationName = associationName
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return [Property].Name
            End Get
        End Property

        Friend ReadOnly Property MemberType As Type
            Get
                Return [Property].PropertyType
            End Get
        End Property

        Friend ReadOnly Property AutoGenerate As Boolean
            Get
                Dim key = CType(Attribute.GetCustomAttribute([Property], GetType(KeyAttribute), True), KeyAttribute)
                Return key IsNot Nothing AndAlso key.AutoGenerate
            End Get
        End Property

        ''' <summary>The class a reference points to, or the item class of a collection.</summary>
        Friend ReadOnly Property ElementType As Type
            Get
                If Kind = MemberKind.Collection Then Return MemberType.GetGenericArguments(0)
                Return MemberType
            End Get
        End Property

        ''' <summary>The other end of the association: a collection for a reference, the child's reference
        ''' or the other collection for a collection.</summary>
        Friend ReadOnly Property Partner As XPMemberInfo
            Get
                If Not fPartnerFound Then
                    If AssociationName IsNot Nothing Then
                        fPartner = XPClassInfo.GetInfo(ElementType).Members.FirstOrDefault(Function(m) m.AssociationName = AssociationName AndAlso m IsNot Me)
                    End If
                    fPartnerFound = True
                End If
                Return fPartner
            End Get
        End Property

        Friend ReadOnly Property IsManyToMany As Boolean
            Get
                Return Kind = MemberKind.Collection AndAlso Partner IsNot Nothing AndAlso Partner.Kind = MemberKind.Collection
            End Get
        End Property

        Friend Function GetValue(obj As Object) As Object
            Return [Property].GetValue(obj, Nothing)
        End Function

        Friend Sub SetValue(obj As Object, value As Object)
            [Property].SetValue(obj, value, Nothing)
        End Sub
    End Class
End Namespace
