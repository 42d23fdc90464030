' Stand-in for the component library: the report bands, with the settings the report designer
' files make; the report engine reads their grouping, sorting, data and page-break settings.
Namespace DevExpress.XtraReports.UI
    Public Enum PageBreak
        None
        BeforeBandExceptFirstEntry
        AfterBandExceptLastEntry
    End Enum

    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum GroupUnion
        None
        WithFirstDetail
    End Enum

    Public Enum GroupFooterUnion
        None
        WithLastDetail
    End Enum

    Public Enum MultiColumnMode
        None
        UseColumnCount
    End Enum

    Public Class Band
        Inherits XRControl
        Public Property Expanded As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property PageBreak As PageBreak
    End Class

    Public Class BandCollection
        Inherits XRControlCollection
        Friend Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class GroupField
        Public Sub New(fieldName As String)
            Me.New(fieldName, XRColumnSortOrder.Ascending)
        End Sub
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder
    End Class

    Public Class GroupFieldCollection
        Inherits RangeCollection(Of GroupField)
    End Class

    Public Class MultiColumn
        Public Property ColumnCount As Integer = 1
        Public Property Layout As XtraPrinting.ColumnLayout
        Public Property Mode As MultiColumnMode
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property SortFields As New GroupFieldCollection()
        Public ReadOnly Property MultiColumn As New MultiColumn()
    End Class

    Public MustInherit Class GroupBand
        Inherits Band
        Public Property Level As Integer
    End Class

    Public Class GroupHeaderBand
        Inherits GroupBand
        Public ReadOnly Property GroupFields As New GroupFieldCollection()
        Public Property GroupUnion As GroupUnion
    End Class

    Public Class GroupFooterBand
        Inherits GroupBand
        Public Property GroupUnion As GroupFooterUnion
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
        Public Property PrintAtBottom As Boolean
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    ''' <summary>
    ''' A report or a detail report band: bands printed over the rows of a data source.
    ''' </summary>
    Public Class XtraReportBase
        Inherits Band

        Friend Overrides Function CreateControls() As XRControlCollection
            Return New BandCollection(Me)
        End Function

        Public ReadOnly Property Bands As BandCollection
            Get
                Return CType(Controls, BandCollection)
            End Get
        End Property

        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property FilterString As String = ""

        ''' <summary>The row being printed (set by the report engine while it prints).</summary>
        Friend Property CurrentRow As Object

        Public Function GetCurrentRow() As Object
            Return CurrentRow
        End Function
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase
        Public Property Level As Integer
        Public Property PrintOnEmptyDataSource As Boolean = True
    End Class
End Namespace
