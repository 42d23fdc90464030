' Stand-in for the component library: the bar manager, bar items and popup menus, written from the
' project's callers. A popup menu is shown as a Windows Forms context menu strip.

Namespace DevExpress.XtraBars

    ''' <summary>Holds a form's bar items; its dock controls take no room (no bars are shown).</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New BarItems
        Public Property Form As Control
        Public Property MaxItemId As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)

        Public Sub AddRange(items As BarItem())
            For Each x In items
                Add(x)
            Next
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Control
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItem
        Inherits Component

        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Tag As Object

        Public Event ItemClick As ItemClickEventHandler

        ''' <summary>Raises ItemClick, as choosing the item in a shown menu does.</summary>
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    ''' <summary>The place of an item in a menu.</summary>
    Public Class BarItemLink
        Implements IDisposable

        Friend Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class BarButtonItemLink
        Inherits BarItemLink

        Friend Sub New(item As BarItem)
            MyBase.New(item)
        End Sub
    End Class

    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
    End Class

    ''' <summary>A menu of item links shown at a screen point; choosing an item raises its ItemClick.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Private fStrip As ContextMenuStrip

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Manager As BarManager
        Public Property Name As String = ""
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection

        ''' <summary>Adds the item at the end of the menu and returns its link.</summary>
        Public Function AddItem(item As BarItem) As BarItemLink
            Dim link As BarItemLink = If(TypeOf item Is BarButtonItem, New BarButtonItemLink(item), New BarItemLink(item))
            ItemLinks.Add(link)
            Return link
        End Function

        Public Sub RemoveLink(link As BarItemLink)
            ItemLinks.Remove(link)
        End Sub

        Public Sub ShowPopup(screenPoint As Point)
            If fStrip IsNot Nothing Then fStrip.Dispose()
            fStrip = New ContextMenuStrip()
            For Each link In ItemLinks
                Dim item = link.Item
                Dim ti As New ToolStripMenuItem(item.Caption)
                AddHandler ti.Click, Sub() item.PerformClick()
                fStrip.Items.Add(ti)
            Next
            fStrip.Show(screenPoint)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso fStrip IsNot Nothing Then fStrip.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
