' Stand-in for the component library: the grid views, written from the project's callers. The view
' reads the rows of its grid's DataSource, sorts and groups them by SortInfo (the first GroupCount
' entries group), shows group rows, data rows with their cells and preview text, a new-item row,
' keeps the focused row and the selection, opens cell editors and raises the events its callers
' handle. It paints itself on the grid control.
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private fGridControl As GridControl
        Private fInit As Integer

        Public Property Name As String = ""
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Public Property GridControl As GridControl
            Get
                Return fGridControl
            End Get
            Set(value As GridControl)
                fGridControl = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
                OnGridControlChanged()
            End Set
        End Property

        Protected Overridable Sub OnGridControlChanged()
        End Sub

        Protected ReadOnly Property IsInitializing As Boolean
            Get
                Return fInit > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If fInit > 0 Then fInit -= 1
            If fInit = 0 Then OnEndInit()
        End Sub

        Protected Overridable Sub OnEndInit()
        End Sub
    End Class

    Public MustInherit Class ColumnView
        Inherits BaseView

        Protected Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection

        ''' <summary>The number of data rows (group rows not counted).</summary>
        Public MustOverride ReadOnly Property DataRowCount As Integer

        Public MustOverride Function GetViewInfo() As GridViewInfo

        ''' <summary>Called by a column when a setting of it changed.</summary>
        Friend MustOverride Sub OnColumnChanged()

        Friend Function NextVisibleIndex() As Integer
            Dim n = 0
            For Each c In Columns
                If c.VisibleIndex >= n Then n = c.VisibleIndex + 1
            Next
            Return n
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridView
        Inherits Base.ColumnView

        Private Const GroupIndent As Integer = 16
        Private Const IndicatorWidth As Integer = 14

        ' Data: the source list, the data rows in display order (row handle = position) and their
        ' indexes in the source list.
        Private fList As IList
        Private fBindingList As IBindingList
        Private ReadOnly fRows As New List(Of Object)
        Private ReadOnly fListIndexes As New List(Of Integer)
        ' Groups: group row handle -1 is fGroups(0), -2 is fGroups(1) ...
        Private ReadOnly fGroups As New List(Of GroupRow)
        Private ReadOnly fTopGroups As New List(Of GroupRow)
        Private ReadOnly fExpanded As New HashSet(Of String)
        ' The rows shown, top to bottom.
        Private ReadOnly fVisibleRows As New List(Of Integer)

        Private fFocused As Integer = GridControl.InvalidRowHandle
        Private ReadOnly fSelected As New List(Of Integer)
        Private fSelectionLock As Integer
        Private fSelectionChangedInLock As Boolean

        Private fEditor As TextEdit
        Private fEditorColumn As GridColumn
        Private fEditorRow As Object

        Private fTopOffset As Integer
        ''' <summary>
        ''' Here {2} is the plain count of data rows in the group; the library fills {2} with the
        ''' group summary text instead.
        ''' </summary>
        Private fGroupFormat As String = "{0}: {1}"
        Private fPreviewFieldName As String = ""
        Private fGroupCount As Integer

        Public Sub New()
            SortInfo = New GridColumnSortInfoCollection(Me)
            OptionsView = New GridOptionsView(Me)
        End Sub

        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        ''' <summary>
        ''' Stored only: this stub shows no detail views, while the library's view, with master mode
        ''' on, lets rows that have detail data expand to show it.
        ''' </summary>
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As GridOptionsView
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public Property FocusRectStyle As DrawFocusRectStyle

        ''' <summary>How many of the first SortInfo entries group the rows.</summary>
        Public Property GroupCount As Integer
            Get
                Return fGroupCount
            End Get
            Set(value As Integer)
                fGroupCount = value
                RefreshData()
            End Set
        End Property

        ''' <summary>The group row text: {0} the column caption, {1} the value's display text,
        ''' {2} the number of data rows in the group.</summary>
        Public Property GroupFormat As String
            Get
                Return fGroupFormat
            End Get
            Set(value As String)
                fGroupFormat = value
                LayoutChanged()
            End Set
        End Property

        Public Property PreviewFieldName As String
            Get
                Return fPreviewFieldName
            End Get
            Set(value As String)
                fPreviewFieldName = If(value, "")
                LayoutChanged()
            End Set
        End Property

        Public Property ShowButtonMode As Base.ShowButtonModeEnum
            Get
                Return OptionsView.ShowButtonMode
            End Get
            Set(value As Base.ShowButtonModeEnum)
                OptionsView.ShowButtonMode = value
            End Set
        End Property

        Public Event CustomUnboundColumnData As Base.CustomColumnDataEventHandler
        Public Event CustomColumnDisplayText As Base.CustomColumnDisplayTextEventHandler
        Public Event CustomDrawEmptyForeground As Base.CustomDrawEventHandler
        Public Event FocusedRowChanged As Base.FocusedRowChangedEventHandler
        Public Event SelectionChanged As SelectionChangedEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler
        Public Event RowCountChanged As EventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event MouseLeave As EventHandler

        Private Class GroupRow
            Public Handle As Integer
            Public Level As Integer
            Public Column As GridColumn
            Public Value As Object
            Public Key As String
            Public FirstRow As Integer
            Public RowCount As Integer
            Public ReadOnly Children As New List(Of GroupRow)
        End Class

#Region "Data"

        Friend Sub DataSourceChanged()
            If fBindingList IsNot Nothing Then RemoveHandler fBindingList.ListChanged, AddressOf List_Changed
            Dim source = If(GridControl Is Nothing, Nothing, GridControl.DataSource)
            If TypeOf source Is IListSource Then source = DirectCast(source, IListSource).GetList()
            fList = TryCast(source, IList)
            fBindingList = TryCast(source, IBindingList)
            If fBindingList IsNot Nothing Then AddHandler fBindingList.ListChanged, AddressOf List_Changed
            fTopOffset = 0
            RefreshData(True)
        End Sub

        Private Sub List_Changed(sender As Object, e As ListChangedEventArgs)
            RefreshData()
        End Sub

        Protected Overrides Sub OnGridControlChanged()
            DataSourceChanged()
        End Sub

        Protected Overrides Sub OnEndInit()
            RefreshData()
        End Sub

        Friend Overrides Sub OnColumnChanged()
            RefreshData()
        End Sub

        Private ReadOnly Property GroupColumns As List(Of GridColumn)
            Get
                Dim result As New List(Of GridColumn)
                For i = 0 To Math.Min(fGroupCount, SortInfo.Count) - 1
                    result.Add(SortInfo(i).Column)
                Next
                Return result
            End Get
        End Property

        Friend Sub RefreshData()
            RefreshData(False)
        End Sub

        ''' <summary>Reads, sorts and groups the rows again; keeps the focused row (by its object)
        ''' unless resetFocus, and raises the events for what changed.</summary>
        Private Sub RefreshData(resetFocus As Boolean)
            If IsInitializing Then Return
            Dim oldCount = fRows.Count
            Dim oldFocused = fFocused
            Dim oldFocusedRow = GetRow(fFocused)
            Dim oldFocusedGroupKey = If(IsGroupRow(fFocused), fGroups(-fFocused - 1).Key, Nothing)
            Dim hadSelection = fSelected.Count > 0

            ' Rows in sort order (stable, so equal rows keep their list order).
            Dim items As New List(Of KeyValuePair(Of Integer, Object))
            If fList IsNot Nothing Then
                For i = 0 To fList.Count - 1
                    items.Add(New KeyValuePair(Of Integer, Object)(i, fList(i)))
                Next
            End If
            Dim ordered As IEnumerable(Of KeyValuePair(Of Integer, Object)) = items
            Dim sorted As IOrderedEnumerable(Of KeyValuePair(Of Integer, Object)) = Nothing
            For Each info In SortInfo
                If info.SortOrder = ColumnSortOrder.None Then Continue For
                Dim column = info.Column
                Dim key As Func(Of KeyValuePair(Of Integer, Object), Object) = Function(kv) GetListRowValue(kv.Key, kv.Value, column)
                Dim comparer As New ValueComparer()
                If sorted Is Nothing Then
                    sorted = If(info.SortOrder = ColumnSortOrder.Descending, ordered.OrderByDescending(key, comparer), ordered.OrderBy(key, comparer))
                Else
                    sorted = If(info.SortOrder = ColumnSortOrder.Descending, sorted.ThenByDescending(key, comparer), sorted.ThenBy(key, comparer))
                End If
            Next
            If sorted IsNot Nothing Then ordered = sorted
            fRows.Clear()
            fListIndexes.Clear()
            For Each kv In ordered.ToList()
                fRows.Add(kv.Value)
                fListIndexes.Add(kv.Key)
            Next

            ' Groups: consecutive rows with equal values of each group column.
            fGroups.Clear()
            fTopGroups.Clear()
            Dim groupCols = GroupColumns
            If groupCols.Count > 0 Then BuildGroups(fTopGroups, groupCols, 0, 0, fRows.Count, "")
            BuildVisibleRows()

            ' Focus: the same row object or group when still there, else the first row shown.
            Dim newFocused = GridControl.InvalidRowHandle
            If Not resetFocus Then
                If oldFocusedRow IsNot Nothing Then
                    newFocused = fRows.IndexOf(oldFocusedRow)
                    If newFocused < 0 Then newFocused = GridControl.InvalidRowHandle
                ElseIf oldFocusedGroupKey IsNot Nothing Then
                    Dim g = fGroups.FirstOrDefault(Function(x) x.Key = oldFocusedGroupKey)
                    If g IsNot Nothing Then newFocused = g.Handle
                ElseIf oldFocused = GridControl.NewItemRowHandle AndAlso fVisibleRows.Contains(oldFocused) Then
                    newFocused = oldFocused
                End If
                If newFocused = GridControl.InvalidRowHandle AndAlso IsValidHandle(oldFocused) AndAlso oldFocused <> GridControl.NewItemRowHandle Then
                    newFocused = oldFocused
                End If
            End If
            If newFocused = GridControl.InvalidRowHandle Then newFocused = FirstVisibleRow()

            ' The editor stays open only while its row is still shown.
            If fEditor IsNot Nothing AndAlso Not fRows.Contains(fEditorRow) Then HideEditor()

            fSelected.Clear()
            fFocused = newFocused
            If OptionsSelection.MultiSelect AndAlso IsValidHandle(newFocused) Then fSelected.Add(newFocused)
            If hadSelection OrElse fSelected.Count > 0 Then RaiseSelectionChanged(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle)

            LayoutChanged()
            If oldCount <> fRows.Count Then RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            If oldFocused <> fFocused OrElse Not Object.Equals(oldFocusedRow, GetRow(fFocused)) Then
                RaiseEvent FocusedRowChanged(Me, New Base.FocusedRowChangedEventArgs())
            End If
        End Sub

        Private Sub BuildGroups(target As List(Of GroupRow), groupCols As List(Of GridColumn), level As Integer, first As Integer, count As Integer, parentKey As String)
            Dim column = groupCols(level)
            Dim i = first
            While i < first + count
                Dim value = GetRowCellValue(i, column)
                Dim j = i + 1
                While j < first + count AndAlso Object.Equals(GetRowCellValue(j, column), value)
                    j += 1
                End While
                Dim g As New GroupRow With {.Handle = -(fGroups.Count + 1), .Level = level, .Column = column, .Value = value,
                    .Key = parentKey & "|" & Convert.ToString(value), .FirstRow = i, .RowCount = j - i}
                fGroups.Add(g)
                target.Add(g)
                If level + 1 < groupCols.Count Then BuildGroups(g.Children, groupCols, level + 1, i, j - i, g.Key)
                i = j
            End While
        End Sub

        Private Sub BuildVisibleRows()
            fVisibleRows.Clear()
            If OptionsView.NewItemRowPosition = NewItemRowPosition.Top AndAlso fBindingList IsNot Nothing AndAlso fBindingList.AllowNew Then
                fVisibleRows.Add(GridControl.NewItemRowHandle)
            End If
            If fTopGroups.Count = 0 Then
                For h = 0 To fRows.Count - 1
                    fVisibleRows.Add(h)
                Next
            Else
                For Each g In fTopGroups
                    AddVisibleGroup(g)
                Next
            End If
        End Sub

        Private Sub AddVisibleGroup(g As GroupRow)
            fVisibleRows.Add(g.Handle)
            If Not fExpanded.Contains(g.Key) Then Return
            If g.Children.Count > 0 Then
                For Each child In g.Children
                    AddVisibleGroup(child)
                Next
            Else
                For h = g.FirstRow To g.FirstRow + g.RowCount - 1
                    fVisibleRows.Add(h)
                Next
            End If
        End Sub

        Private Function FirstVisibleRow() As Integer
            For Each h In fVisibleRows
                If h <> GridControl.NewItemRowHandle Then Return h
            Next
            Return GridControl.InvalidRowHandle
        End Function

        ''' <summary>Orders values: Nothing first, then by their own comparison, else as text.</summary>
        Private Class ValueComparer
            Implements IComparer(Of Object)

            Public Function Compare(x As Object, y As Object) As Integer Implements IComparer(Of Object).Compare
                If x Is Nothing OrElse TypeOf x Is DBNull Then Return If(y Is Nothing OrElse TypeOf y Is DBNull, 0, -1)
                If y Is Nothing OrElse TypeOf y Is DBNull Then Return 1
                If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then Return DirectCast(x, IComparable).CompareTo(y)
                Return String.Compare(Convert.ToString(x), Convert.ToString(y), StringComparison.CurrentCulture)
            End Function
        End Class

        Public Overrides ReadOnly Property DataRowCount As Integer
            Get
                Return fRows.Count
            End Get
        End Property

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < fRows.Count
        End Function

        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return rowHandle < 0 AndAlso rowHandle > GridControl.NewItemRowHandle AndAlso -rowHandle - 1 < fGroups.Count
        End Function

        Private Function IsValidHandle(rowHandle As Integer) As Boolean
            Return IsDataRow(rowHandle) OrElse IsGroupRow(rowHandle) OrElse (rowHandle = GridControl.NewItemRowHandle AndAlso fVisibleRows.Contains(rowHandle))
        End Function

        ''' <summary>The row object of a data row; Nothing for other rows.</summary>
        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsDataRow(rowHandle) Then Return Nothing
            Return fRows(rowHandle)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(fFocused)
        End Function

        ''' <summary>The value of a cell: the unbound column's value from CustomUnboundColumnData,
        ''' else the row's value at the column's FieldName.</summary>
        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If Not IsDataRow(rowHandle) Then Return Nothing
            Return GetListRowValue(fListIndexes(rowHandle), fRows(rowHandle), column)
        End Function

        Private Function GetListRowValue(listIndex As Integer, row As Object, column As GridColumn) As Object
            If column.UnboundType <> UnboundColumnType.Bound Then
                Dim e As New Base.CustomColumnDataEventArgs(column, row, True, Nothing)
                RaiseEvent CustomUnboundColumnData(Me, e)
                Return e.Value
            End If
            Return FieldAccess.GetValue(row, column.FieldName)
        End Function

        Private Function DisplayTextFor(column As GridColumn, listIndex As Integer, value As Object) As String
            Dim text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", Convert.ToString(value))
            Dim e As New Base.CustomColumnDisplayTextEventArgs(listIndex, text)
            RaiseEvent CustomColumnDisplayText(Me, e)
            Return e.DisplayText
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If Not IsDataRow(rowHandle) Then Return ""
            Return DisplayTextFor(column, fListIndexes(rowHandle), GetRowCellValue(rowHandle, column))
        End Function

        ''' <summary>The text of a group row, by GroupFormat.</summary>
        Public Function GetGroupRowDisplayText(rowHandle As Integer) As String
            If Not IsGroupRow(rowHandle) Then Return ""
            Dim g = fGroups(-rowHandle - 1)
            Return String.Format(fGroupFormat, g.Column.HeaderText, DisplayTextFor(g.Column, -1, g.Value), g.RowCount)
        End Function

        ''' <summary>The preview text of a data row: its value at PreviewFieldName.</summary>
        Public Function GetRowPreviewDisplayText(rowHandle As Integer) As String
            If Not IsDataRow(rowHandle) OrElse fPreviewFieldName = "" Then Return ""
            Dim value = FieldAccess.GetValue(fRows(rowHandle), fPreviewFieldName)
            Return If(value Is Nothing, "", Convert.ToString(value))
        End Function

        Public Sub ExpandAllGroups()
            For Each g In fGroups
                fExpanded.Add(g.Key)
            Next
            BuildVisibleRows()
            LayoutChanged()
        End Sub

        Private Sub ToggleGroup(rowHandle As Integer)
            Dim g = fGroups(-rowHandle - 1)
            If Not fExpanded.Remove(g.Key) Then fExpanded.Add(g.Key)
            BuildVisibleRows()
            LayoutChanged()
        End Sub

        ''' <summary>Removes a data row from the data source.</summary>
        Public Sub DeleteRow(rowHandle As Integer)
            If Not IsDataRow(rowHandle) OrElse fList Is Nothing Then Return
            HideEditor()
            fList.RemoveAt(fListIndexes(rowHandle))
            If fBindingList Is Nothing Then RefreshData()
        End Sub

#End Region

#Region "Focus and selection"

        Public Property FocusedRowHandle As Integer
            Get
                Return fFocused
            End Get
            Set(value As Integer)
                SetFocusedRow(value, True)
            End Set
        End Property

        Private Sub SetFocusedRow(rowHandle As Integer, selectOnly As Boolean)
            If Not IsValidHandle(rowHandle) Then Return
            If IsDataRow(rowHandle) AndAlso Not fVisibleRows.Contains(rowHandle) Then
                ' A row in a collapsed group: its groups are expanded.
                For Each g In fGroups
                    If rowHandle >= g.FirstRow AndAlso rowHandle < g.FirstRow + g.RowCount Then fExpanded.Add(g.Key)
                Next
                BuildVisibleRows()
            End If
            If fEditor IsNot Nothing AndAlso Not Object.Equals(GetRow(rowHandle), fEditorRow) Then CloseEditor()
            Dim prev = fFocused
            fFocused = rowHandle
            If selectOnly AndAlso OptionsSelection.MultiSelect Then SelectOnlyRow(rowHandle)
            MakeRowVisible(rowHandle)
            LayoutChanged()
            If prev <> rowHandle Then RaiseEvent FocusedRowChanged(Me, New Base.FocusedRowChangedEventArgs())
        End Sub

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        ''' <summary>The selected rows (group rows included); without MultiSelect, the focused row.</summary>
        Public Function GetSelectedRows() As Integer()
            If Not OptionsSelection.MultiSelect Then
                Return If(IsValidHandle(fFocused) AndAlso fFocused <> GridControl.NewItemRowHandle, {fFocused}, New Integer() {})
            End If
            Return fSelected.ToArray()
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            If Not OptionsSelection.MultiSelect OrElse Not (IsDataRow(rowHandle) OrElse IsGroupRow(rowHandle)) OrElse fSelected.Contains(rowHandle) Then Return
            fSelected.Add(rowHandle)
            RaiseSelectionChanged(CollectionChangeAction.Add, rowHandle)
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            If Not fSelected.Remove(rowHandle) Then Return
            RaiseSelectionChanged(CollectionChangeAction.Remove, rowHandle)
        End Sub

        ''' <summary>Changes made until EndSelection are reported as one Refresh.</summary>
        Public Sub BeginSelection()
            fSelectionLock += 1
        End Sub

        Public Sub EndSelection()
            If fSelectionLock > 0 Then fSelectionLock -= 1
            If fSelectionLock = 0 AndAlso fSelectionChangedInLock Then
                fSelectionChangedInLock = False
                RaiseSelectionChanged(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle)
            End If
        End Sub

        Private Sub RaiseSelectionChanged(action As CollectionChangeAction, rowHandle As Integer)
            Invalidate()
            If fSelectionLock > 0 Then
                fSelectionChangedInLock = True
                Return
            End If
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(action, rowHandle))
        End Sub

        Private Sub SelectOnlyRow(rowHandle As Integer)
            If fSelected.Count = 1 AndAlso fSelected(0) = rowHandle Then Return
            If fSelected.Count = 0 Then
                SelectRow(rowHandle)
                Return
            End If
            BeginSelection()
            For Each h In fSelected.ToArray()
                UnselectRow(h)
            Next
            SelectRow(rowHandle)
            EndSelection()
        End Sub

        Private Sub SelectRange(fromHandle As Integer, toHandle As Integer)
            Dim a = fVisibleRows.IndexOf(fromHandle), b = fVisibleRows.IndexOf(toHandle)
            If a < 0 Then a = b
            BeginSelection()
            For Each h In fSelected.ToArray()
                UnselectRow(h)
            Next
            For i = Math.Min(a, b) To Math.Max(a, b)
                If fVisibleRows(i) <> GridControl.NewItemRowHandle Then SelectRow(fVisibleRows(i))
            Next
            EndSelection()
        End Sub

        Private Sub SelectAllRows()
            BeginSelection()
            For Each h In fVisibleRows
                If h <> GridControl.NewItemRowHandle Then SelectRow(h)
            Next
            EndSelection()
        End Sub

        Private Function IsRowSelected(rowHandle As Integer) As Boolean
            If OptionsSelection.MultiSelect Then Return fSelected.Contains(rowHandle)
            Return rowHandle = fFocused AndAlso OptionsSelection.EnableAppearanceFocusedRow
        End Function

#End Region

#Region "Editing"

        ''' <summary>Opens the cell editor of the focused row in the column: a button editor for a
        ''' button repository item (its events reach the repository item with the editor as
        ''' sender), else a text editor.</summary>
        Private Sub ShowEditor(column As GridColumn)
            If Not IsDataRow(fFocused) OrElse GridControl Is Nothing Then Return
            CloseEditor()
            Dim bounds = CellBounds(fFocused, column)
            If bounds.IsEmpty Then Return
            ' Only a button repository item gets its own editor here; any other item, boolean
            ' cells included, is edited in a text editor, while the library opens the editor of
            ' the column's repository item.
            Dim buttonItem = TryCast(column.ColumnEdit, RepositoryItemButtonEdit)
            Dim editor As TextEdit
            If buttonItem IsNot Nothing Then
                Dim be As New ButtonEdit(buttonItem)
                AddHandler be.CustomDisplayText, Sub(s, e) e.DisplayText = DisplayTextFor(column, fListIndexes(fFocused), e.Value)
                editor = be
            Else
                editor = New TextEdit(If(TryCast(column.ColumnEdit, RepositoryItemTextEdit), New RepositoryItemTextEdit()))
            End If
            fEditor = editor
            fEditorColumn = column
            fEditorRow = fRows(fFocused)
            editor.EditValue = GetRowCellValue(fFocused, column)
            editor.UpdateDisplayText()
            editor.Bounds = bounds
            GridControl.Controls.Add(editor)
            editor.BringToFront()
            AddHandler editor.Leave, Sub() If GridControl IsNot Nothing AndAlso GridControl.IsHandleCreated Then GridControl.BeginInvoke(New Action(Sub() If fEditor Is editor Then CloseEditor()))
            AddHandler editor.Box.KeyDown, Sub(s, e)
                                               If e.KeyCode = Keys.Enter Then
                                                   CloseEditor()
                                                   e.Handled = True
                                               ElseIf e.KeyCode = Keys.Escape Then
                                                   HideEditor()
                                                   e.Handled = True
                                               End If
                                           End Sub
            If Not editor.Box.ReadOnly Then
                editor.Box.Focus()
                editor.Box.SelectAll()
            End If
        End Sub

        ''' <summary>Writes the open editor's value to its cell when it differs.</summary>
        Public Sub PostEditor()
            If fEditor Is Nothing Then Return
            Dim value = fEditor.EditValue
            Dim h = fRows.IndexOf(fEditorRow)
            If h < 0 OrElse Object.Equals(value, GetRowCellValue(h, fEditorColumn)) Then Return
            ' Edited values of unbound columns are dropped here; the library raises
            ' CustomUnboundColumnData with IsSetData so that the handler can store them.
            If fEditorColumn.UnboundType <> UnboundColumnType.Bound Then Return
            FieldAccess.SetValue(fEditorRow, fEditorColumn.FieldName, value)
            If fBindingList Is Nothing OrElse Not TypeOf fEditorRow Is INotifyPropertyChanged Then Invalidate()
        End Sub

        ''' <summary>Posts and closes the open editor.</summary>
        Public Sub CloseEditor()
            PostEditor()
            HideEditor()
        End Sub

        Private Sub HideEditor()
            Dim editor = fEditor
            If editor Is Nothing Then Return
            fEditor = Nothing
            fEditorColumn = Nothing
            fEditorRow = Nothing
            Dim hadFocus = editor.ContainsFocus
            If editor.Parent IsNot Nothing Then editor.Parent.Controls.Remove(editor)
            editor.Dispose()
            If hadFocus AndAlso GridControl IsNot Nothing AndAlso GridControl.CanFocus Then GridControl.Focus()
            Invalidate()
        End Sub

        ''' <summary>Adds a row to the data source (the new-item row was clicked), focuses it and
        ''' opens the editor of the clicked column.</summary>
        Private Sub AddNewRow(column As GridColumn)
            If fBindingList Is Nothing OrElse Not fBindingList.AllowNew Then Return
            ' The new row is committed at once with EndNew and focused as an ordinary data row; in
            ' the library it stays under NewItemRowHandle until it is posted, and Escape can
            ' cancel it.
            Dim row = fBindingList.AddNew()
            Dim cancelAddNew = TryCast(fBindingList, ICancelAddNew)
            If cancelAddNew IsNot Nothing Then cancelAddNew.EndNew(fBindingList.IndexOf(row))
            Dim h = fRows.IndexOf(row)
            If h < 0 Then Return
            SetFocusedRow(h, True)
            If column IsNot Nothing AndAlso CanEdit(column) Then ShowEditor(column)
        End Sub

        Private Function CanEdit(column As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso Not column.OptionsColumn.ReadOnly
        End Function

#End Region

#Region "Layout"

        Private Structure RowLayout
            Public Handle As Integer
            Public Bounds As Rectangle
            Public CellsBounds As Rectangle
            Public PreviewBounds As Rectangle
        End Structure

        Friend Sub LayoutChanged()
            If GridControl Is Nothing Then Return
            UpdateScrollBar()
            ' An open editor stays over its cell as the columns move.
            If fEditor IsNot Nothing Then fEditor.Bounds = CellBounds(fRows.IndexOf(fEditorRow), fEditorColumn)
            Invalidate()
        End Sub

        Private Sub Invalidate()
            If GridControl IsNot Nothing Then GridControl.Invalidate()
        End Sub

        Private ReadOnly Property ViewFont As Font
            Get
                Return If(GridControl Is Nothing, Control.DefaultFont, GridControl.Font)
            End Get
        End Property

        Private ReadOnly Property RowHeight As Integer
            Get
                Return Math.Max(20, ViewFont.Height + 6)
            End Get
        End Property

        Private ReadOnly Property HeaderHeight As Integer
            Get
                Return If(OptionsView.ShowColumnHeaders, RowHeight, 0)
            End Get
        End Property

        Private ReadOnly Property ViewWidth As Integer
            Get
                Dim w = GridControl.ClientSize.Width
                If GridControl.ScrollBar.Visible Then w -= GridControl.ScrollBar.Width
                Return Math.Max(0, w)
            End Get
        End Property

        Private ReadOnly Property RowsArea As Rectangle
            Get
                Return New Rectangle(0, HeaderHeight, ViewWidth, Math.Max(0, GridControl.ClientSize.Height - HeaderHeight))
            End Get
        End Property

        Private ReadOnly Property LeftOfCells As Integer
            Get
                Return If(OptionsView.ShowIndicator, IndicatorWidth, 0) + GroupColumns.Count * GroupIndent
            End Get
        End Property

        Private ReadOnly Property ShowsPreview As Boolean
            Get
                Return OptionsView.ShowPreview AndAlso fPreviewFieldName <> ""
            End Get
        End Property

        Private Function VisibleColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible AndAlso c.VisibleIndex >= 0).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        ''' <summary>Column left edges and widths: fixed-width columns keep their Width, the others
        ''' share the rest of the view in proportion to theirs.</summary>
        Private Function ColumnLayout() As List(Of KeyValuePair(Of GridColumn, Rectangle))
            Dim result As New List(Of KeyValuePair(Of GridColumn, Rectangle))
            Dim cols = VisibleColumns()
            Dim available = ViewWidth - LeftOfCells
            Dim fixedSum = cols.Where(Function(c) c.OptionsColumn.FixedWidth).Sum(Function(c) c.Width)
            Dim flexSum = cols.Where(Function(c) Not c.OptionsColumn.FixedWidth).Sum(Function(c) Math.Max(1, c.Width))
            Dim remaining = Math.Max(0, available - fixedSum)
            Dim x = LeftOfCells
            For i = 0 To cols.Count - 1
                Dim c = cols(i)
                Dim w As Integer
                If c.OptionsColumn.FixedWidth OrElse flexSum = 0 Then
                    w = c.Width
                Else
                    w = CInt(Math.Floor(remaining * Math.Max(1, c.Width) / flexSum))
                End If
                If i = cols.Count - 1 AndAlso flexSum > 0 Then w = Math.Max(w, ViewWidth - x)
                result.Add(New KeyValuePair(Of GridColumn, Rectangle)(c, New Rectangle(x, 0, w, 0)))
                x += w
            Next
            Return result
        End Function

        Private Function PreviewHeight(rowHandle As Integer) As Integer
            Dim width = Math.Max(20, ViewWidth - LeftOfCells - GroupIndent)
            Dim text = GetRowPreviewDisplayText(rowHandle)
            Dim size = TextRenderer.MeasureText(If(text = "", " ", text), ViewFont, New Size(width, 0), TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
            Return size.Height + 4
        End Function

        Private Function RowLayouts() As List(Of RowLayout)
            Dim result As New List(Of RowLayout)
            Dim y = HeaderHeight - fTopOffset
            Dim w = ViewWidth
            For Each h In fVisibleRows
                Dim layout As New RowLayout With {.Handle = h}
                Dim height = RowHeight
                If IsGroupRow(h) Then height += 2
                layout.CellsBounds = New Rectangle(0, y, w, height)
                If IsDataRow(h) AndAlso ShowsPreview Then
                    Dim ph = PreviewHeight(h)
                    layout.PreviewBounds = New Rectangle(LeftOfCells, y + height, w - LeftOfCells, ph)
                    height += ph
                End If
                layout.Bounds = New Rectangle(0, y, w, height)
                result.Add(layout)
                y += height
            Next
            Return result
        End Function

        Private Function CellBounds(rowHandle As Integer, column As GridColumn) As Rectangle
            Dim row = RowLayouts().FirstOrDefault(Function(r) r.Handle = rowHandle)
            If row.Bounds.IsEmpty Then Return Rectangle.Empty
            For Each kv In ColumnLayout()
                If kv.Key Is column Then Return New Rectangle(kv.Value.X, row.CellsBounds.Y, kv.Value.Width, row.CellsBounds.Height - 1)
            Next
            Return Rectangle.Empty
        End Function

        Private Function TotalRowsHeight() As Integer
            Dim layouts = RowLayouts()
            If layouts.Count = 0 Then Return 0
            Return layouts(layouts.Count - 1).Bounds.Bottom + fTopOffset - HeaderHeight
        End Function

        ''' <summary>
        ''' The view scrolls by pixels through fTopOffset, so the top row can be cut off; the
        ''' library view scrolls by whole rows unless pixel scrolling is turned on.
        ''' </summary>
        Private Sub UpdateScrollBar()
            Dim bar = GridControl.ScrollBar
            Dim areaHeight = Math.Max(1, GridControl.ClientSize.Height - HeaderHeight)
            Dim total = TotalRowsHeight()
            Dim needed = total > areaHeight
            If bar.Visible <> needed Then bar.Visible = needed
            If Not needed Then
                If fTopOffset <> 0 Then fTopOffset = 0
                Return
            End If
            bar.Minimum = 0
            bar.Maximum = total
            bar.LargeChange = areaHeight
            bar.SmallChange = RowHeight
            fTopOffset = Math.Min(fTopOffset, total - areaHeight)
            If bar.Value <> fTopOffset Then bar.Value = fTopOffset
        End Sub

        Friend Sub OnScroll()
            If fTopOffset = GridControl.ScrollBar.Value Then Return
            If fEditor IsNot Nothing Then CloseEditor()
            fTopOffset = GridControl.ScrollBar.Value
            Invalidate()
        End Sub

        Private Sub MakeRowVisible(rowHandle As Integer)
            If GridControl Is Nothing Then Return
            Dim row = RowLayouts().FirstOrDefault(Function(r) r.Handle = rowHandle)
            If row.Bounds.IsEmpty Then Return
            Dim area = RowsArea
            If row.Bounds.Top < area.Top Then
                fTopOffset -= area.Top - row.Bounds.Top
            ElseIf row.Bounds.Bottom > area.Bottom Then
                fTopOffset += Math.Min(row.Bounds.Bottom - area.Bottom, row.Bounds.Top - area.Top)
            End If
            fTopOffset = Math.Max(0, fTopOffset)
        End Sub

        Public Overrides Function GetViewInfo() As GridViewInfo
            Dim area = RowsArea
            Dim layouts = RowLayouts()
            Dim top = If(layouts.Count = 0, area.Top, Math.Max(area.Top, layouts(layouts.Count - 1).Bounds.Bottom))
            Return New GridViewInfo(New GridViewRects(New Rectangle(area.Left, top, area.Width, Math.Max(0, area.Bottom - top))))
        End Function

        ''' <summary>What is at a point of the grid control.</summary>
        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            If GridControl Is Nothing OrElse Not RowsArea.Contains(pt) Then Return New GridHitInfo(GridControl.InvalidRowHandle, Nothing, False)
            For Each row In RowLayouts()
                If Not row.Bounds.Contains(pt) Then Continue For
                Dim column As GridColumn = Nothing
                If row.CellsBounds.Contains(pt) Then
                    For Each kv In ColumnLayout()
                        If pt.X >= kv.Value.Left AndAlso pt.X < kv.Value.Right Then column = kv.Key
                    Next
                End If
                Return New GridHitInfo(row.Handle, column, True)
            Next
            Return New GridHitInfo(GridControl.InvalidRowHandle, Nothing, False)
        End Function

        Private Function ExpandButtonBounds(row As RowLayout) As Rectangle
            Dim g = fGroups(-row.Handle - 1)
            Dim x = If(OptionsView.ShowIndicator, IndicatorWidth, 0) + g.Level * GroupIndent + 3
            Return New Rectangle(x, row.CellsBounds.Top + (row.CellsBounds.Height - 9) \ 2, 9, 9)
        End Function

#End Region

#Region "Mouse and keys"

        Friend Sub OnGridMouseDown(e As MouseEventArgs)
            Dim hit = CalcHitInfo(e.Location)
            Dim h = hit.RowHandle
            Dim shift = (Control.ModifierKeys And Keys.Shift) = Keys.Shift
            Dim ctrl = (Control.ModifierKeys And Keys.Control) = Keys.Control
            If e.Button = MouseButtons.Right Then
                If hit.InRow AndAlso h <> GridControl.NewItemRowHandle Then
                    If OptionsSelection.MultiSelect AndAlso fSelected.Contains(h) Then
                        SetFocusedRow(h, False)
                    Else
                        SetFocusedRow(h, True)
                    End If
                End If
                ShowPopupMenu(hit, e.Location)
                Return
            End If
            ' A click on a column header gives no row and ends here, so headers neither sort nor
            ' resize columns, as they do in the library view.
            If e.Button <> MouseButtons.Left OrElse Not hit.InRow Then Return
            If h = GridControl.NewItemRowHandle Then
                CloseEditor()
                AddNewRow(hit.Column)
                Return
            End If
            If OptionsSelection.MultiSelect AndAlso ctrl Then
                SetFocusedRow(h, False)
                If fSelected.Contains(h) Then UnselectRow(h) Else SelectRow(h)
            ElseIf OptionsSelection.MultiSelect AndAlso shift Then
                Dim anchor = fFocused
                SetFocusedRow(h, False)
                SelectRange(anchor, h)
            Else
                SetFocusedRow(h, True)
            End If
            If IsGroupRow(h) Then
                Dim row = RowLayouts().First(Function(r) r.Handle = h)
                If ExpandButtonBounds(row).Contains(e.Location) Then ToggleGroup(h)
                Return
            End If
            Dim column = hit.Column
            If column Is Nothing OrElse Not CanEdit(column) OrElse ctrl OrElse shift Then Return
            Dim cell = CellBounds(h, column)
            If Not cell.Contains(e.Location) Then Return
            ShowEditor(column)
            Dim be = TryCast(fEditor, ButtonEdit)
            If be IsNot Nothing Then
                Dim local = New Point(e.X - cell.X, e.Y - cell.Y)
                For Each b In be.Properties.Buttons
                    If b.Visible AndAlso b.Enabled AndAlso be.ButtonBounds(b).Contains(local) Then
                        be.PerformClick(b)
                        Exit For
                    End If
                Next
            End If
        End Sub

        Private Sub ShowPopupMenu(hit As GridHitInfo, location As Point)
            Dim menu As New DevExpress.Utils.Menu.DXSubMenuItem()
            Dim e As New PopupMenuShowingEventArgs(If(hit.InRow, GridMenuType.Row, GridMenuType.User), menu, hit)
            RaiseEvent PopupMenuShowing(Me, e)
            If menu.Items.Count = 0 OrElse GridControl Is Nothing Then Return
            Dim strip = menu.CreateStrip()
            AddHandler strip.Closed, Sub() GridControl.BeginInvoke(New Action(Sub() strip.Dispose()))
            strip.Show(GridControl, location)
        End Sub

        Friend Sub OnGridMouseDoubleClick(e As MouseEventArgs)
            Dim hit = CalcHitInfo(e.Location)
            If IsGroupRow(hit.RowHandle) Then
                Dim row = RowLayouts().First(Function(r) r.Handle = hit.RowHandle)
                If Not ExpandButtonBounds(row).Contains(e.Location) Then ToggleGroup(hit.RowHandle)
            End If
        End Sub

        Friend Sub OnGridMouseMove(e As MouseEventArgs)
            RaiseEvent MouseMove(Me, e)
        End Sub

        Friend Sub OnGridMouseLeave(e As EventArgs)
            RaiseEvent MouseLeave(Me, e)
        End Sub

        Friend Sub OnGridKeyDown(e As KeyEventArgs)
            Dim index = fVisibleRows.IndexOf(fFocused)
            ' Page Up, Page Down and Tab move nothing here, unlike in the library view.
            Select Case e.KeyCode
                Case Keys.Up
                    If index > 0 Then SetFocusedRow(fVisibleRows(index - 1), True)
                Case Keys.Down
                    If index < fVisibleRows.Count - 1 Then SetFocusedRow(fVisibleRows(index + 1), True)
                Case Keys.Home
                    If fVisibleRows.Count > 0 Then SetFocusedRow(fVisibleRows(0), True)
                Case Keys.End
                    If fVisibleRows.Count > 0 Then SetFocusedRow(fVisibleRows(fVisibleRows.Count - 1), True)
                Case Keys.Left, Keys.Right, Keys.Enter
                    If IsGroupRow(fFocused) Then
                        Dim expanded = fExpanded.Contains(fGroups(-fFocused - 1).Key)
                        If e.KeyCode = Keys.Enter OrElse expanded = (e.KeyCode = Keys.Left) Then ToggleGroup(fFocused)
                    End If
                Case Keys.A
                    If e.Control AndAlso OptionsSelection.MultiSelect Then SelectAllRows()
            End Select
        End Sub

#End Region

#Region "Painting"

        Private Function ShowsButtons(rowHandle As Integer) As Boolean
            Select Case OptionsView.ShowButtonMode
                Case Base.ShowButtonModeEnum.ShowAlways : Return True
                Case Base.ShowButtonModeEnum.ShowOnlyInEditor : Return False
                Case Else : Return rowHandle = fFocused
            End Select
        End Function

        Friend Sub Draw(g As Graphics)
            Dim font = ViewFont
            Dim w = ViewWidth
            g.Clear(SystemColors.Window)
            Dim cols = ColumnLayout()
            Dim indicator = If(OptionsView.ShowIndicator, IndicatorWidth, 0)

            If OptionsView.ShowColumnHeaders Then
                Dim hh = HeaderHeight
                g.FillRectangle(SystemBrushes.Control, 0, 0, w, hh)
                For Each kv In cols
                    Dim r = New Rectangle(kv.Value.X, 0, kv.Value.Width, hh)
                    ControlPaint.DrawBorder3D(g, r, Border3DStyle.Etched, Border3DSide.Right Or Border3DSide.Bottom)
                    TextRenderer.DrawText(g, kv.Key.HeaderText, font, Rectangle.Inflate(r, -3, 0), SystemColors.ControlText,
                                          TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
                Next
                g.DrawLine(SystemPens.ControlDark, 0, hh - 1, w, hh - 1)
            End If

            Dim area = RowsArea
            Dim state = g.Save()
            g.SetClip(area)
            Dim focusedArea = GridControl.Focused OrElse GridControl.ContainsFocus
            For Each row In RowLayouts()
                If row.Bounds.Bottom < area.Top OrElse row.Bounds.Top > area.Bottom Then Continue For
                Dim h = row.Handle
                Dim selected = IsRowSelected(h)
                If h = GridControl.NewItemRowHandle Then
                    TextRenderer.DrawText(g, "Click here to add a new row", font, New Rectangle(indicator + 4, row.CellsBounds.Y, w - indicator - 4, row.CellsBounds.Height),
                                          SystemColors.GrayText, TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
                    g.DrawLine(SystemPens.ControlDark, 0, row.Bounds.Bottom - 1, w, row.Bounds.Bottom - 1)
                ElseIf IsGroupRow(h) Then
                    Dim grp = fGroups(-h - 1)
                    Dim r = row.CellsBounds
                    Dim left = indicator + grp.Level * GroupIndent
                    g.FillRectangle(If(selected, SystemBrushes.Highlight, SystemBrushes.ControlLight), left, r.Y, w - left, r.Height)
                    Dim box = ExpandButtonBounds(row)
                    g.FillRectangle(SystemBrushes.Window, box)
                    g.DrawRectangle(SystemPens.ControlDark, box)
                    Dim mid = box.Top + box.Height \ 2
                    g.DrawLine(SystemPens.ControlText, box.Left + 2, mid, box.Right - 2, mid)
                    If Not fExpanded.Contains(grp.Key) Then
                        Dim cx = box.Left + box.Width \ 2
                        g.DrawLine(SystemPens.ControlText, cx, box.Top + 2, cx, box.Bottom - 2)
                    End If
                    Using bold As New Font(font, FontStyle.Bold)
                        TextRenderer.DrawText(g, GetGroupRowDisplayText(h), bold, New Rectangle(box.Right + 6, r.Y, w - box.Right - 6, r.Height),
                                              If(selected, SystemColors.HighlightText, SystemColors.ControlText),
                                              TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
                    End Using
                    g.DrawLine(SystemPens.ControlDark, left, r.Bottom - 1, w, r.Bottom - 1)
                Else
                    DrawDataRow(g, row, cols, selected, font)
                End If
                If OptionsView.ShowIndicator AndAlso h = fFocused Then
                    TextRenderer.DrawText(g, "►", font, New Rectangle(0, row.CellsBounds.Y, IndicatorWidth, row.CellsBounds.Height), SystemColors.ControlText,
                                          TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                End If
                If h = fFocused AndAlso FocusRectStyle = DrawFocusRectStyle.RowFocus AndAlso focusedArea Then
                    ControlPaint.DrawFocusRectangle(g, New Rectangle(indicator, row.Bounds.Y, w - indicator, row.Bounds.Height))
                End If
            Next

            If fVisibleRows.All(Function(h) h = GridControl.NewItemRowHandle) Then
                Dim info = GetViewInfo()
                Dim e As New Base.CustomDrawEventArgs(New DevExpress.Utils.Drawing.GraphicsCache(g))
                RaiseEvent CustomDrawEmptyForeground(Me, e)
            End If
            g.Restore(state)
        End Sub

        ''' <summary>
        ''' Of the column's AppearanceCell only the horizontal text alignment is applied; its colors
        ''' and font are not used here, unlike in the library.
        ''' </summary>
        Private Sub DrawDataRow(g As Graphics, row As RowLayout, cols As List(Of KeyValuePair(Of GridColumn, Rectangle)), selected As Boolean, font As Font)
            Dim h = row.Handle
            Dim left = LeftOfCells
            Dim fore = If(selected, SystemColors.HighlightText, SystemColors.WindowText)
            ' Selected rows keep this highlight when the grid loses focus;
            ' EnableAppearanceHideSelection is not read here, while in the library it changes how
            ' the selection looks out of focus.
            If selected Then g.FillRectangle(SystemBrushes.Highlight, left, row.Bounds.Y, ViewWidth - left, row.Bounds.Height)
            For Each kv In cols
                Dim column = kv.Key
                Dim cell = New Rectangle(kv.Value.X, row.CellsBounds.Y, kv.Value.Width, row.CellsBounds.Height - 1)
                If fEditor IsNot Nothing AndAlso fEditorColumn Is column AndAlso Object.Equals(fEditorRow, fRows(h)) Then Continue For
                Dim value = GetRowCellValue(h, column)
                Dim text = GetRowCellDisplayText(h, column)
                Dim textArea = cell
                Dim buttonItem = TryCast(column.ColumnEdit, RepositoryItemButtonEdit)
                If buttonItem IsNot Nothing AndAlso ShowsButtons(h) Then
                    Dim right = cell.Right
                    For Each b In buttonItem.Buttons
                        If Not b.Visible Then Continue For
                        Dim bw = If(b.Width > 0, b.Width, Math.Min(18, cell.Height))
                        right -= bw
                        ButtonEdit.DrawButton(g, b, New Rectangle(right, cell.Y, bw, cell.Height), False, True, font)
                    Next
                    textArea.Width = right - cell.X
                End If
                If TypeOf value Is Boolean AndAlso text = value.ToString() Then
                    Dim box = New Rectangle(cell.X + (cell.Width - 13) \ 2, cell.Y + (cell.Height - 13) \ 2, 13, 13)
                    ControlPaint.DrawCheckBox(g, box, If(CBool(value), ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
                Else
                    Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix Or TextFormatFlags.SingleLine
                    Dim align = column.AppearanceCell.TextOptions.HAlignment
                    If (column.AppearanceCell.Options.UseTextOptions AndAlso align = DevExpress.Utils.HorzAlignment.Far) OrElse
                       (Not column.AppearanceCell.Options.UseTextOptions AndAlso IsNumber(value)) Then flags = flags Or TextFormatFlags.Right
                    TextRenderer.DrawText(g, text, font, Rectangle.Inflate(textArea, -3, 0), fore, flags)
                End If
                g.DrawLine(SystemPens.ControlLight, cell.Right - 1, cell.Y, cell.Right - 1, cell.Bottom)
            Next
            If Not row.PreviewBounds.IsEmpty Then
                Dim pr = row.PreviewBounds
                TextRenderer.DrawText(g, GetRowPreviewDisplayText(h), font, New Rectangle(pr.X + GroupIndent, pr.Y + 1, pr.Width - GroupIndent - 2, pr.Height - 2),
                                      If(selected, SystemColors.HighlightText, Color.SteelBlue), TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
            End If
            g.DrawLine(SystemPens.ControlLight, left, row.Bounds.Bottom - 1, ViewWidth, row.Bounds.Bottom - 1)
        End Sub

        Private Shared Function IsNumber(value As Object) As Boolean
            Return TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse
                   TypeOf value Is Single OrElse TypeOf value Is Short
        End Function

#End Region

    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>Reads and writes a row's value at a property path ("A.B.C").</summary>
    Friend Module FieldAccess

        ''' <summary>Read through the criteria evaluator (a property path is followed over the row).</summary>
        Public Function GetValue(row As Object, path As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(path) Then Return Nothing
            Return New DevExpress.Data.Filtering.Helpers.ExpressionEvaluator(Nothing, New DevExpress.Data.Filtering.OperandProperty(path)).Evaluate(row)
        End Function

        Public Sub SetValue(row As Object, path As String, value As Object)
            Dim parts = path.Split("."c)
            Dim owner = If(parts.Length = 1, row, GetValue(row, String.Join(".", parts, 0, parts.Length - 1)))
            If owner Is Nothing Then Return
            Dim pd = TypeDescriptor.GetProperties(owner).Find(parts(parts.Length - 1), False)
            If pd Is Nothing OrElse pd.IsReadOnly Then Return
            If value IsNot Nothing AndAlso Not pd.PropertyType.IsInstanceOfType(value) AndAlso TypeOf value Is String Then
                value = pd.Converter.ConvertFromString(DirectCast(value, String))
            End If
            pd.SetValue(owner, value)
        End Sub

    End Module

End Namespace
