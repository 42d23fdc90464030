' Stand-in for the component library: grid columns and sort settings, written from the project's
' callers.

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Public Property [ReadOnly] As Boolean
        Public Property AllowShowHide As Boolean = True
        ''' <summary>The column keeps its Width when the columns are fitted to the view.</summary>
        Public Property FixedWidth As Boolean
    End Class

    ''' <summary>A column of a grid view: the row value at FieldName (a property path) or, for an
    ''' unbound column, the value the view's CustomUnboundColumnData handler gives.</summary>
    Public Class GridColumn
        Inherits Component

        Private fView As Views.Base.ColumnView
        Private fFieldName As String = ""
        Private fVisible As Boolean
        Private fVisibleIndex As Integer = -1

        Friend Property View As Views.Base.ColumnView
            Get
                Return fView
            End Get
            Set(value As Views.Base.ColumnView)
                fView = value
            End Set
        End Property

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject

        Public Property FieldName As String
            Get
                Return fFieldName
            End Get
            Set(value As String)
                fFieldName = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return fVisible
            End Get
            Set(value As Boolean)
                fVisible = value
                If value AndAlso fVisibleIndex < 0 AndAlso fView IsNot Nothing Then fVisibleIndex = fView.NextVisibleIndex()
                If Not value Then fVisibleIndex = -1
                Changed()
            End Set
        End Property

        ''' <summary>The position among the shown columns; -1 when hidden.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return fVisibleIndex
            End Get
            Set(value As Integer)
                fVisibleIndex = value
                fVisible = value >= 0
                Changed()
            End Set
        End Property

        ''' <summary>The caption shown in the header: Caption, or FieldName split into words.</summary>
        Friend ReadOnly Property HeaderText As String
            Get
                If Not String.IsNullOrEmpty(Caption) Then Return Caption
                Dim sb As New Text.StringBuilder()
                For i = 0 To fFieldName.Length - 1
                    Dim c = fFieldName(i)
                    If i > 0 AndAlso Char.IsUpper(c) AndAlso Char.IsLower(fFieldName(i - 1)) Then sb.Append(" "c)
                    sb.Append(c)
                Next
                Return sb.ToString()
            End Get
        End Property

        Private Sub Changed()
            If fView IsNot Nothing Then fView.OnColumnChanged()
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly fView As Views.Base.ColumnView

        Friend Sub New(view As Views.Base.ColumnView)
            fView = view
        End Sub

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = fView
            MyBase.InsertItem(index, item)
            fView.OnColumnChanged()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    ''' <summary>The sort columns of a view; the first GroupCount of them also group the rows.</summary>
    Public Class GridColumnSortInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSortInfo)

        Private ReadOnly fView As Views.Base.ColumnView

        Friend Sub New(view As Views.Base.ColumnView)
            fView = view
        End Sub

        Public Sub AddRange(infos As GridColumnSortInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            fView.OnColumnChanged()
        End Sub
    End Class

End Namespace
