' Stand-in for the component library's persistence attributes, written from the program's callers.
Namespace DevExpress.Xpo

    ''' <summary>Marks the key property; with autoGenerate an Integer key is given max+1 (a Guid key a new Guid) on commit.</summary>
    <AttributeUsage(AttributeTargets.Property)>
    Public Class KeyAttribute
        Inherits Attribute

        Friend ReadOnly AutoGenerate As Boolean

        Public Sub New()
        End Sub

        Public Sub New(autoGenerate As Boolean)
            Me.AutoGenerate = autoGenerate
        End Sub
    End Class

    ''' <summary>Pairs a reference with a collection (one-to-many) or two collections (many-to-many) by name.</summary>
    <AttributeUsage(AttributeTargets.Property)>
    Public Class AssociationAttribute
        Inherits Attribute

        Friend ReadOnly Name As String

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    <AttributeUsage(AttributeTargets.Property)>
    Public Class NonPersistentAttribute
        Inherits Attribute
    End Class
End Namespace
