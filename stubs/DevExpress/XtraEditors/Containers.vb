' Stand-in for the component library: forms, containers, buttons and labels, written from the
' project's callers. They are the plain Windows Forms controls with the members those callers set.

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

    Public Class XtraUserControl
        Inherits UserControl
    End Class

    Public Class XtraScrollableControl
        Inherits Panel

        Public Sub New()
            AutoScroll = True
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    ''' <summary>A panel with a thin border (unless NoBorder) that children dock inside.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private fBorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Private fHidden As Boolean
        Private fParentSizeWhenHidden As Size

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return fBorderStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                fBorderStyle = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                If fBorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder Then Return r
                r.Inflate(-2, -2)
                Return r
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If fBorderStyle <> DevExpress.XtraEditors.Controls.BorderStyles.NoBorder Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            End If
        End Sub

        ''' <summary>Mono leaves a hidden panel where it was while its parent is resized, and then
        ''' measures its anchors from there; when it shows again it moves with the parent's change
        ''' in width as its left and right anchors ask.</summary>
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            Dim parentSize = If(Parent Is Nothing, Size.Empty, Parent.ClientSize)
            If Not value AndAlso Not fHidden Then fParentSizeWhenHidden = parentSize
            Dim showing = value AndAlso fHidden AndAlso Parent IsNot Nothing
            fHidden = Not value
            MyBase.SetVisibleCore(value)
            If Not showing OrElse Dock <> DockStyle.None Then Return
            Dim b = Bounds
            Dim dw = parentSize.Width - fParentSizeWhenHidden.Width
            If (Anchor And AnchorStyles.Right) <> 0 Then If (Anchor And AnchorStyles.Left) <> 0 Then b.Width += dw Else b.X += dw
            Bounds = b
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A bordered panel with its Text as a caption band across the top.</summary>
    Public Class GroupControl
        Inherits PanelControl

        Private Const CaptionHeight As Integer = 20

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = ClientRectangle
                Return New Rectangle(r.Left + 2, r.Top + CaptionHeight, Math.Max(0, r.Width - 4), Math.Max(0, r.Height - CaptionHeight - 2))
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim band As New Rectangle(0, 0, Width, CaptionHeight)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, band)
            TextRenderer.DrawText(e.Graphics, Text, New Font(Font, FontStyle.Bold), New Rectangle(6, 0, Width - 8, CaptionHeight), SystemColors.ControlText,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
    End Class

End Namespace
