' Stand-in for the component library: the base of every report element (report, band, control),
' with the layout settings the report designer files make (kept, not acted on), the data bindings
' and the printing events that the report engine raises.
Namespace DevExpress.XtraReports.UI
    Public Delegate Sub PrintOnPageEventHandler(sender As Object, e As PrintOnPageEventArgs)
    Public Delegate Sub HtmlEventHandler(sender As Object, e As HtmlEventArgs)

    Public Class PrintOnPageEventArgs
        Inherits EventArgs
        Friend Sub New(pageIndex As Integer, pageCount As Integer)
            Me.PageIndex = pageIndex
            Me.PageCount = pageCount
        End Sub
        Public ReadOnly Property PageIndex As Integer
        Public ReadOnly Property PageCount As Integer
    End Class

    Public Class HtmlEventArgs
        Inherits EventArgs
        Friend Sub New(brick As XtraPrinting.VisualBrick)
            Me.Brick = brick
        End Sub
        Public ReadOnly Property Brick As XtraPrinting.VisualBrick
    End Class

    Public Class DataSourceRowEventArgs
        Inherits EventArgs
    End Class

    Public Class XRControl
        Inherits System.ComponentModel.Component

        Private Shared ReadOnly DefaultFont As New Font("Times New Roman", 9.75!)
        Private fFont As Font
        Private ReadOnly fControls As XRControlCollection
        Private fParent As XRControl

        Public Sub New()
            fControls = CreateControls()
        End Sub

        Friend Overridable Function CreateControls() As XRControlCollection
            Return New XRControlCollection(Me)
        End Function

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Visible As Boolean = True

        ''' <summary>The control's own font, else its parent's.</summary>
        Public Property Font As Font
            Get
                If fFont IsNot Nothing Then Return fFont
                If Parent IsNot Nothing Then Return Parent.Font
                Return DefaultFont
            End Get
            Set(value As Font)
                fFont = value
            End Set
        End Property

        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Single = 1
        Public Property Borders As XtraPrinting.BorderSide
        Public Property Padding As XtraPrinting.PaddingInfo
        Public Property TextAlignment As XtraPrinting.TextAlignment
        Public Property Dpi As Single = 100
        Public Property LocationFloat As DevExpress.Utils.PointFloat
        Public Property SizeF As SizeF
        Public Property StyleName As String
        Public ReadOnly Property StylePriority As New StylePriority()
        Public ReadOnly Property Scripts As New XRControlScripts()

        ' Height comes before HeightF, so that a layout restores the exact HeightF last.
        Public Property Height As Integer
            Get
                Return CInt(HeightF)
            End Get
            Set(value As Integer)
                HeightF = value
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(value As Single)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property

        Public ReadOnly Property Controls As XRControlCollection
            Get
                Return fControls
            End Get
        End Property

        Public ReadOnly Property DataBindings As New XRBindingCollection()

        Public Property Parent As XRControl
            Get
                Return fParent
            End Get
            Friend Set(value As XRControl)
                fParent = value
            End Set
        End Property

        Public Event BeforePrint As System.Drawing.Printing.PrintEventHandler
        Public Event AfterPrint As EventHandler
        Public Event PrintOnPage As PrintOnPageEventHandler
        Public Event HtmlItemCreated As HtmlEventHandler

        ''' <summary>Raises BeforePrint; True when a handler cancelled printing.</summary>
        Friend Function OnBeforePrint() As Boolean
            Dim e As New System.Drawing.Printing.PrintEventArgs()
            RaiseEvent BeforePrint(Me, e)
            Return e.Cancel
        End Function

        Friend Sub OnAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub

        Friend ReadOnly Property HasPrintOnPage As Boolean
            Get
                Return PrintOnPageEvent IsNot Nothing
            End Get
        End Property

        Friend Sub OnPrintOnPage(pageIndex As Integer, pageCount As Integer)
            RaiseEvent PrintOnPage(Me, New PrintOnPageEventArgs(pageIndex, pageCount))
        End Sub

        Friend Sub OnHtmlItemCreated(brick As XtraPrinting.VisualBrick)
            RaiseEvent HtmlItemCreated(Me, New HtmlEventArgs(brick))
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderDashStyle As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>Names of script procedures; report scripts are not run.</summary>
    Public Class XRControlScripts
        Public Property OnBeforePrint As String
        Public Property OnAfterPrint As String
    End Class

    ''' <summary>A collection with AddRange, as the report designer files fill them.</summary>
    Public Class RangeCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Public Sub AddRange(values As T())
            For Each value In values
                Add(value)
            Next
        End Sub
    End Class

    ''' <summary>The child controls (or bands) of an element; adding one sets its Parent.</summary>
    Public Class XRControlCollection
        Inherits RangeCollection(Of XRControl)

        Private ReadOnly fOwner As XRControl

        Friend Sub New(owner As XRControl)
            fOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, control As XRControl)
            MyBase.InsertItem(index, control)
            control.Parent = fOwner
        End Sub

        Protected Overrides Sub ClearItems()
            For Each control In Me
                control.Parent = Nothing
            Next
            MyBase.ClearItems()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Parent = Nothing
            MyBase.RemoveItem(index)
        End Sub
    End Class

    ''' <summary>Binds a property (Text) to a path of the data; the data source is always the report's.</summary>
    Public Class XRBinding
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub
        ''' <summary>
        ''' The dataSource argument is dropped and the binding keeps no DataSource, unlike the
        ''' library's XRBinding, which exposes the source passed to it as its DataSource property.
        ''' </summary>
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits RangeCollection(Of XRBinding)
    End Class
End Namespace
