' Stand-in for the component library: the grid control, written from the project's callers. It is
' an owner-drawn Windows Forms control that shows its DataSource through its main view.

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>The handle of no row.</summary>
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        ''' <summary>The handle of the row that adds a new row.</summary>
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1

        Private fMainView As Views.Base.BaseView
        Private fDataSource As Object
        Friend ReadOnly ScrollBar As New VScrollBar With {.Dock = DockStyle.Right, .Visible = False}

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            TabStop = True
            Controls.Add(ScrollBar)
            AddHandler ScrollBar.ValueChanged, Sub() If View IsNot Nothing Then View.OnScroll()
        End Sub

        Public Property MainView As Views.Base.BaseView
            Get
                Return fMainView
            End Get
            Set(value As Views.Base.BaseView)
                If fMainView Is value Then Return
                fMainView = value
                If value IsNot Nothing AndAlso value.GridControl IsNot Me Then value.GridControl = Me
                If View IsNot Nothing Then View.DataSourceChanged()
            End Set
        End Property

        ''' <summary>
        ''' Only a GridView main view gets data, painting, mouse and key input here; the library's
        ''' grid also drives its other view types.
        ''' </summary>
        Private ReadOnly Property View As Views.Grid.GridView
            Get
                Return TryCast(fMainView, Views.Grid.GridView)
            End Get
        End Property

        ''' <summary>
        ''' Stored only: this stub shows no detail views.
        ''' </summary>
        Public Property ShowOnlyPredefinedDetails As Boolean
        Public ReadOnly Property ViewCollection As New ViewCollection
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection

        ''' <summary>The list (IList or IListSource) whose rows the view shows.</summary>
        Public Property DataSource As Object
            Get
                Return fDataSource
            End Get
            Set(value As Object)
                fDataSource = value
                If View IsNot Nothing Then View.DataSourceChanged()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If View IsNot Nothing Then View.Draw(e.Graphics)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            If View IsNot Nothing Then View.LayoutChanged()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If CanFocus Then Focus()
            If View IsNot Nothing Then View.OnGridMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If View IsNot Nothing Then View.OnGridMouseDoubleClick(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If View IsNot Nothing Then View.OnGridMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            If View IsNot Nothing Then View.OnGridMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If ScrollBar.Visible Then
                ScrollBar.Value = Math.Max(ScrollBar.Minimum, Math.Min(ScrollBar.Maximum - ScrollBar.LargeChange + 1, ScrollBar.Value - e.Delta \ 3))
            End If
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Home, Keys.End : Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If View IsNot Nothing Then View.OnGridKeyDown(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, so settings made between them take effect
        ''' at once; the library's grid holds its setup back until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of Views.Base.BaseView)

        Public Sub AddRange(views As Views.Base.BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class

End Namespace
