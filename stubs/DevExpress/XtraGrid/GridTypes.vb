' Stand-in for the component library: the grid's option objects, enums, event arguments and layout
' information, written from the project's callers.

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowButtonModeEnum
        ''' <summary>Buttons of cell editors are drawn in the focused row.</summary>
        [Default]
        ShowAlways
        ShowOnlyInEditor
    End Enum

    ''' <summary>
    ''' Carries no data in this stub; the library's arguments also give the previous and the new
    ''' focused row handle.
    ''' </summary>
    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    ''' <summary>Asks for (IsGetData) the value of an unbound column in a row.</summary>
    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        ''' <summary>
        ''' The stub's view only asks for values, with IsGetData always true; the library also
        ''' raises the event with IsSetData when an unbound cell is edited.
        ''' </summary>
        Public Sub New(column As Columns.GridColumn, row As Object, isGetData As Boolean, value As Object)
            Me.Column = column
            Me.Row = row
            Me.IsGetData = isGetData
            Me.Value = value
        End Sub
        Public ReadOnly Property Column As Columns.GridColumn
        Public ReadOnly Property Row As Object
        Public ReadOnly Property IsGetData As Boolean
        Public Property Value As Object
    End Class

    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    ''' <summary>
    ''' Unlike the library's arguments, these give no Column or Value, so a handler cannot see which
    ''' column or raw value the text is for.
    ''' </summary>
    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(listSourceRowIndex As Integer, displayText As String)
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.DisplayText = displayText
        End Sub
        ''' <summary>The row's index in the data source (-1 for a group row).</summary>
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public Property DisplayText As String
    End Class

    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)

    Public Class CustomDrawEventArgs
        Inherits EventArgs
        Public Sub New(cache As DevExpress.Utils.Drawing.GraphicsCache)
            Me.Cache = cache
        End Sub
        Public ReadOnly Property Cache As DevExpress.Utils.Drawing.GraphicsCache
    End Class

    Public Delegate Sub CustomDrawEventHandler(sender As Object, e As CustomDrawEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        [Default]
        None
        RowFocus
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
    End Enum

    ''' <summary>Row: the menu of a row; User: anywhere else in the view.</summary>
    Public Enum GridMenuType
        ''' <summary>
        ''' Only these two kinds are raised here; the library also has menu kinds for column headers
        ''' and group rows.
        ''' </summary>
        [User]
        Row
    End Enum

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridOptionsView
        Private ReadOnly fView As GridView

        Friend Sub New(view As GridView)
            fView = view
        End Sub

        ''' <summary>
        ''' Stored only: the stub draws no group panel, while the library shows one above the
        ''' headers by default.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True

        Private fShowPreview As Boolean
        Private fShowColumnHeaders As Boolean = True
        Private fShowButtonMode As Base.ShowButtonModeEnum
        Private fNewItemRowPosition As NewItemRowPosition

        ''' <summary>Shows the PreviewFieldName text under each data row.</summary>
        Public Property ShowPreview As Boolean
            Get
                Return fShowPreview
            End Get
            Set(value As Boolean)
                fShowPreview = value
                fView.LayoutChanged()
            End Set
        End Property

        Public Property ShowColumnHeaders As Boolean
            Get
                Return fShowColumnHeaders
            End Get
            Set(value As Boolean)
                fShowColumnHeaders = value
                fView.LayoutChanged()
            End Set
        End Property

        Public Property ShowButtonMode As Base.ShowButtonModeEnum
            Get
                Return fShowButtonMode
            End Get
            Set(value As Base.ShowButtonModeEnum)
                fShowButtonMode = value
                fView.LayoutChanged()
            End Set
        End Property

        ''' <summary>Top shows a row above the data that adds a new row when clicked.</summary>
        Public Property NewItemRowPosition As NewItemRowPosition
            Get
                Return fNewItemRowPosition
            End Get
            Set(value As NewItemRowPosition)
                fNewItemRowPosition = value
                fView.RefreshData()
            End Set
        End Property
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(menuType As GridMenuType, menu As DevExpress.Utils.Menu.DXSubMenuItem, hitInfo As ViewInfo.GridHitInfo)
            Me.MenuType = menuType
            Me.Menu = menu
            Me.HitInfo = hitInfo
        End Sub
        Public ReadOnly Property MenuType As GridMenuType
        ''' <summary>The menu the handler fills; it is shown when it has items.</summary>
        Public ReadOnly Property Menu As DevExpress.Utils.Menu.DXSubMenuItem
        Public ReadOnly Property HitInfo As ViewInfo.GridHitInfo
    End Class

    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>What is at a point of the view.</summary>
    Public Class GridHitInfo
        Public Sub New(rowHandle As Integer, column As Columns.GridColumn, inRow As Boolean)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.InRow = inRow
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As Columns.GridColumn
        Public ReadOnly Property InRow As Boolean
    End Class

    Public Class GridViewRects
        Friend Sub New(emptyRows As Rectangle)
            Me.EmptyRows = emptyRows
        End Sub
        ''' <summary>The part of the rows area below the last row.</summary>
        Public ReadOnly Property EmptyRows As Rectangle
    End Class

    Public Class GridViewInfo
        Friend Sub New(rects As GridViewRects)
            ViewRects = rects
        End Sub
        Public ReadOnly Property ViewRects As GridViewRects
    End Class

End Namespace
