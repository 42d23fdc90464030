' Stand-in for the component library: appearance settings and the small enums of DevExpress.Utils
' that the project's forms set, written from those callers.

Namespace DevExpress.Utils

    ''' <summary>
    ''' The library's enum also has Center. This stub has no centred horizontal alignment.
    ''' </summary>
    Public Enum HorzAlignment
        [Default]
        Near
        Far
    End Enum

    ''' <summary>
    ''' The library also has Center and Bottom. DrawString centres vertically for every value except
    ''' Top.
    ''' </summary>
    Public Enum VertAlignment
        [Default]
        Top
    End Enum

    ''' <summary>Any value other than Default (the callers pass -1) wraps the text.</summary>
    Public Enum WordWrap
        [Default]
    End Enum

    ''' <summary>
    ''' The library's DefaultBoolean also has False. This stub offers only Default and True.
    ''' </summary>
    Public Enum DefaultBoolean
        [Default]
        [True]
    End Enum

    Public Class KeyShortcut
        ''' <summary>Shortcuts are not handled; the key is not kept.</summary>
        Public Sub New(key As System.Windows.Forms.Keys)
        End Sub
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Colours, font and text layout of a painted element, and the drawing done with them.</summary>
    Public Class AppearanceObject
        Implements IDisposable

        Private Shared ReadOnly fEmpty As New AppearanceObject()
        Public Shared ReadOnly Property EmptyAppearance As AppearanceObject
            Get
                Return fEmpty
            End Get
        End Property

        Public Sub New()
        End Sub

        ''' <summary>Starts as a copy of the given appearance.</summary>
        Public Sub New(source As AppearanceObject)
            If source Is Nothing Then Return
            Font = source.Font
            ForeColor = source.ForeColor
            BackColor = source.BackColor
            TextOptions.HAlignment = source.TextOptions.HAlignment
            TextOptions.VAlignment = source.TextOptions.VAlignment
            TextOptions.WordWrap = source.TextOptions.WordWrap
        End Sub

        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Sub DrawBackground(cache As Drawing.GraphicsCache, bounds As Rectangle)
            If BackColor.IsEmpty OrElse BackColor.A = 0 Then Return
            Using b As New SolidBrush(BackColor)
                cache.Graphics.FillRectangle(b, bounds)
            End Using
        End Sub

        Public Sub DrawString(cache As Drawing.GraphicsCache, text As String, bounds As Rectangle)
            Dim flags = System.Windows.Forms.TextFormatFlags.NoPrefix
            flags = flags Or If(TextOptions.WordWrap = WordWrap.Default, System.Windows.Forms.TextFormatFlags.SingleLine, System.Windows.Forms.TextFormatFlags.WordBreak)
            If TextOptions.HAlignment = HorzAlignment.Far Then flags = flags Or System.Windows.Forms.TextFormatFlags.Right
            If TextOptions.VAlignment <> VertAlignment.Top Then flags = flags Or System.Windows.Forms.TextFormatFlags.VerticalCenter
            System.Windows.Forms.TextRenderer.DrawText(cache.Graphics, text, If(Font, System.Windows.Forms.Control.DefaultFont), bounds,
                                                       If(ForeColor.IsEmpty, SystemColors.ControlText, ForeColor), flags)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    ''' <summary>The graphics a custom-draw handler paints on.</summary>
    Public Class GraphicsCache
        Public Sub New(graphics As System.Drawing.Graphics)
            Me.Graphics = graphics
        End Sub
        Public ReadOnly Property Graphics As System.Drawing.Graphics
    End Class

End Namespace
