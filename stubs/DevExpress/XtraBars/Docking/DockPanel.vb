' Stand-in for the component library: dock panels, written from the project's callers. A panel
' either shows its own controls (ControlContainer), or is a container whose child panels are shown
' as tabs (a tab container) or fill it (a plain container).

Namespace DevExpress.XtraBars.Docking

    Public Class DockPanel
        Inherits Panel

        Private fParentPanel As DockPanel
        Private ReadOnly fChildren As New List(Of DockPanel)
        Private ReadOnly fTabs As TabControl
        Private ReadOnly fControlContainer As ControlContainer
        ''' <summary>The list of all panels of the dock manager; new panels are added to it.</summary>
        Friend Registry As List(Of DockPanel)

        Public Sub New()
            fControlContainer = New ControlContainer With {.Dock = DockStyle.Fill}
            Controls.Add(fControlContainer)
        End Sub

        ''' <summary>A container panel: tabbed shows the child panels as tabs.</summary>
        Friend Sub New(tabbed As Boolean)
            If tabbed Then
                fTabs = New TabControl With {.Dock = DockStyle.Fill}
                ' Mono's tab control sizes its pages only once it has a window; until then they keep
                ' a default size that the panels' anchored controls would lay out against.
                AddHandler fTabs.Layout, Sub() If Not fTabs.IsHandleCreated Then For Each page As TabPage In fTabs.TabPages : page.Bounds = fTabs.DisplayRectangle : Next
                Controls.Add(fTabs)
            End If
        End Sub

        Public ReadOnly Property ParentPanel As DockPanel
            Get
                Return fParentPanel
            End Get
        End Property

        ''' <summary>The area holding the panel's own controls.</summary>
        Public ReadOnly Property ControlContainer As ControlContainer
            Get
                Return fControlContainer
            End Get
        End Property

        ''' <summary>Adds a new panel to this container (a new tab in a tab container).</summary>
        Public Function AddPanel() As DockPanel
            Dim panel As New DockPanel()
            AddChild(panel)
            Return panel
        End Function

        Friend Sub AddChild(panel As DockPanel)
            panel.fParentPanel = Me
            panel.Registry = Registry
            If Registry IsNot Nothing Then Registry.Add(panel)
            fChildren.Add(panel)
            panel.Dock = DockStyle.Fill
            If fTabs IsNot Nothing Then
                Dim page As New TabPage(panel.Text)
                page.Controls.Add(panel)
                fTabs.TabPages.Add(page)
            Else
                Controls.Add(panel)
            End If
        End Sub

        ''' <summary>The position of the panel among its container's panels (its tab order).</summary>
        Public Property Index As Integer
            Get
                If fParentPanel Is Nothing Then Return 0
                Return fParentPanel.fChildren.IndexOf(Me)
            End Get
            Set(value As Integer)
                If fParentPanel Is Nothing Then Return
                Dim siblings = fParentPanel.fChildren
                siblings.Remove(Me)
                value = Math.Max(0, Math.Min(value, siblings.Count))
                siblings.Insert(value, Me)
                Dim tabs = fParentPanel.fTabs
                If tabs IsNot Nothing Then
                    Dim page = DirectCast(Parent, TabPage)
                    Dim selected = tabs.SelectedTab
                    tabs.TabPages.Remove(page)
                    tabs.TabPages.Insert(value, page)
                    If selected IsNot Nothing Then tabs.SelectedTab = selected
                End If
            End Set
        End Property

        ''' <summary>The child panel whose tab is shown.</summary>
        Public Property ActiveChild As DockPanel
            Get
                If fTabs Is Nothing OrElse fTabs.SelectedTab Is Nothing Then Return fChildren.FirstOrDefault()
                Return fChildren.FirstOrDefault(Function(p) p.Parent Is fTabs.SelectedTab)
            End Get
            Set(value As DockPanel)
                If fTabs IsNot Nothing AndAlso value IsNot Nothing AndAlso TypeOf value.Parent Is TabPage Then fTabs.SelectedTab = DirectCast(value.Parent, TabPage)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If TypeOf Parent Is TabPage Then Parent.Text = Text
        End Sub
    End Class

    Public Class ControlContainer
        Inherits Panel
    End Class

End Namespace
