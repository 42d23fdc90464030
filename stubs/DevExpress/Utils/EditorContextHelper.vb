' Stand-in for the component library: the context a type editor is given for a property of a
' designed component, written from the project's callers.

Namespace DevExpress.Utils.Design

    Public Class EditorContextHelper
        Implements ITypeDescriptorContext

        Private ReadOnly fDesigner As IDesigner
        Private ReadOnly fDescriptor As PropertyDescriptor
        Private ReadOnly fServiceProvider As IServiceProvider

        ''' <summary>The context of the property of the designer's component; services come from the
        ''' component's site, else from serviceProvider.</summary>
        Public Sub New(designer As IDesigner, descriptor As PropertyDescriptor, serviceProvider As IServiceProvider)
            fDesigner = designer
            fDescriptor = descriptor
            fServiceProvider = serviceProvider
        End Sub

        Public ReadOnly Property Container As IContainer Implements ITypeDescriptorContext.Container
            Get
                Dim site = Me.Site
                Return If(site Is Nothing, Nothing, site.Container)
            End Get
        End Property

        Public ReadOnly Property Instance As Object Implements ITypeDescriptorContext.Instance
            Get
                Return If(fDesigner Is Nothing, Nothing, fDesigner.Component)
            End Get
        End Property

        Public ReadOnly Property PropertyDescriptor As PropertyDescriptor Implements ITypeDescriptorContext.PropertyDescriptor
            Get
                Return fDescriptor
            End Get
        End Property

        Private ReadOnly Property Site As ISite
            Get
                If fDesigner Is Nothing OrElse fDesigner.Component Is Nothing Then Return Nothing
                Return fDesigner.Component.Site
            End Get
        End Property

        ''' <summary>
        ''' In this stub, OnComponentChanging always returns True and OnComponentChanged does
        ''' nothing, so no change is reported to the designer's IComponentChangeService. The
        ''' library's helper announces the change to that service, and undo and the designer's
        ''' modified state rely on those announcements.
        ''' </summary>
        Public Function OnComponentChanging() As Boolean Implements ITypeDescriptorContext.OnComponentChanging
            Return True
        End Function

        Public Sub OnComponentChanged() Implements ITypeDescriptorContext.OnComponentChanged
        End Sub

        Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
            Dim service = If(Site Is Nothing, Nothing, Site.GetService(serviceType))
            If service Is Nothing AndAlso fServiceProvider IsNot Nothing Then service = fServiceProvider.GetService(serviceType)
            Return service
        End Function
    End Class

End Namespace
