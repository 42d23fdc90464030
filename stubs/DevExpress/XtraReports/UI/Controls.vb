' Stand-in for the component library: the report controls, with the settings the report designer
' files make (kept, not acted on).
Namespace DevExpress.XtraReports.UI
    Public Enum SummaryFunc
        Sum
        Count
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Report
    End Enum

    Public Enum VerticalAnchorStyles
        None
        Both
    End Enum

    ''' <summary>A summary setting; summaries are not computed (a summary label prints blank).</summary>
    Public Class XRSummary
        Public Property Func As SummaryFunc
        Public Property Running As SummaryRunning
        Public Property IgnoreNullValues As Boolean
        Public Property FormatString As String
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True
        Public Property BorderDashStyle As XtraPrinting.BorderDashStyle
        Public Property Summary As New XRSummary()
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>The table's rows (its child controls).</summary>
        Public ReadOnly Property Rows As XRControlCollection
            Get
                Return Controls
            End Get
        End Property

        ' Row and cell sizes are not laid out by this stand-in, so there is nothing to batch.
        Public Sub SuspendLayout()
        End Sub
        Public Sub PerformLayout()
        End Sub
        Private Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double

        ''' <summary>The row's cells (its child controls).</summary>
        Public ReadOnly Property Cells As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Integer = 1
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As XtraPrinting.ImageSizeMode
    End Class

    Public Class XRShape
        Inherits XRControl
        Public Property FillColor As Color
        Public Property LineWidth As Integer = 1
        Public Property Shape As XtraPrinting.Shape.ShapeRectangle
    End Class

    Public Class XRBarCode
        Inherits XRControl
        Public Property Alignment As XtraPrinting.TextAlignment
        Public Property [Module] As Single
        Public Property Symbology As XtraPrinting.BarCode.Code128Generator
    End Class

    ''' <summary>Prints the current date and time when PageInfo is DateTime.</summary>
    Public Class XRPageInfo
        Inherits XRControl
        Public Property PageInfo As XtraPrinting.PageInfo
    End Class

    ''' <summary>Prints its ReportSource in place, with the printing report as its MasterReport.</summary>
    Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
    End Class

    ''' <summary>A frame drawn across bands; not printed by this stand-in.</summary>
    Public Class XRCrossBandControl
        Inherits XRControl
        Public Property StartBand As Band
        Public Property EndBand As Band
        Public Property StartPointFloat As DevExpress.Utils.PointFloat
        Public Property EndPointFloat As DevExpress.Utils.PointFloat
        Public Property AnchorVertical As VerticalAnchorStyles
    End Class

    Public Class XRCrossBandBox
        Inherits XRCrossBandControl
    End Class

    Public Class XRControlStyle
        Inherits System.ComponentModel.Component
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Single
        Public Property Borders As XtraPrinting.BorderSide
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Padding As XtraPrinting.PaddingInfo
    End Class

    Public Enum FieldType
        None
        [Decimal]
    End Enum

    ''' <summary>A calculated field; not computed by this stand-in.</summary>
    Public Class CalculatedField
        Inherits System.ComponentModel.Component
        Public Property Name As String
        Public Property DisplayName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property Expression As String
        Public Property FieldType As FieldType
    End Class
End Namespace
