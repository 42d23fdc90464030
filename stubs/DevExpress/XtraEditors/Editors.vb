' Stand-in for the component library: the data editors (text, memo, button, look-up, check and
' picture editors), written from the project's callers. Each is a plain Windows Forms control with
' an EditValue and the events those callers handle.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public MustInherit Class BaseEdit
        Inherits Control

        Private fToolTip As String = ""
        Private fToolTipComponent As ToolTip

        Public MustOverride Property EditValue As Object

        Public Event EditValueChanged As EventHandler

        Protected Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Property ToolTip As String
            Get
                Return fToolTip
            End Get
            Set(value As String)
                fToolTip = value
                If fToolTipComponent Is Nothing AndAlso Not String.IsNullOrEmpty(value) Then fToolTipComponent = New ToolTip()
                If fToolTipComponent IsNot Nothing Then fToolTipComponent.SetToolTip(Me, value)
            End Set
        End Property

        ''' <summary>The bar manager whose menus the editor would use; kept only.</summary>
        Public Property MenuManager As DevExpress.XtraBars.BarManager

        ''' <summary>The font of the editor's appearance when it is set to be used.</summary>
        Friend Function AppearanceFont(item As RepositoryItem) As Font
            If item.Appearance.Options.UseFont AndAlso item.Appearance.Font IsNot Nothing Then Return item.Appearance.Font
            Return Font
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso fToolTipComponent IsNot Nothing Then fToolTipComponent.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A one-line text box; EditValue is the typed text.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Protected ReadOnly fProperties As RepositoryItemTextEdit
        Friend ReadOnly Box As New TextBox With {.BorderStyle = System.Windows.Forms.BorderStyle.None}
        Private fEditValue As Object
        Private fSettingText As Boolean

        Public Sub New()
            Me.New(New RepositoryItemTextEdit())
        End Sub

        Friend Sub New(properties As RepositoryItemTextEdit)
            fProperties = properties
            AddHandler fProperties.PropertiesChanged, AddressOf Properties_Changed
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = SystemColors.Window
            Controls.Add(Box)
            AddHandler Box.TextChanged, AddressOf Box_TextChanged
            Size = New Size(100, 20)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return fProperties
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return fEditValue
            End Get
            Set(value As Object)
                If Object.Equals(fEditValue, value) Then Return
                fEditValue = value
                UpdateDisplayText()
                OnEditValueChanged()
            End Set
        End Property

        Protected Overridable Function GetDisplayText() As String
            If fEditValue Is Nothing OrElse TypeOf fEditValue Is DBNull Then Return ""
            Return Convert.ToString(fEditValue)
        End Function

        ''' <summary>Shows the display text of EditValue in the box.</summary>
        Friend Sub UpdateDisplayText()
            fSettingText = True
            Box.Text = GetDisplayText()
            fSettingText = False
        End Sub

        Private Sub Box_TextChanged(sender As Object, e As EventArgs)
            If fSettingText Then Return
            fEditValue = Box.Text
            OnEditValueChanged()
        End Sub

        ''' <summary>The area the text box takes (the client area without border and buttons).</summary>
        Protected Overridable Function GetTextArea() As Rectangle
            Dim r = ClientRectangle
            If fProperties.BorderStyle <> BorderStyles.NoBorder Then r.Inflate(-2, -2)
            Return r
        End Function

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim r = GetTextArea()
            If Box.Multiline Then
                Box.Bounds = r
            Else
                Dim h = Box.PreferredHeight
                Box.Bounds = New Rectangle(r.Left + 1, r.Top + Math.Max(0, (r.Height - h) \ 2), Math.Max(0, r.Width - 2), Math.Min(h, r.Height))
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If fProperties.BorderStyle <> BorderStyles.NoBorder Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If Box.CanFocus Then Box.Focus()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If fProperties.AllowFocused AndAlso Box.CanFocus Then Box.Focus()
        End Sub

        Private Sub Properties_Changed(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        ''' <summary>Applies the settings object to the control.</summary>
        Protected Overridable Sub OnPropertiesChanged()
            Dim app = fProperties.Appearance
            If app.Options.UseBackColor AndAlso Not app.BackColor.IsEmpty Then
                BackColor = If(app.BackColor.A = 0, SystemColors.Control, app.BackColor)
            End If
            Box.BackColor = BackColor
            Box.Font = AppearanceFont(fProperties)
            PerformLayout()
            Invalidate()
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            Box.BackColor = BackColor
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then RemoveHandler fProperties.PropertiesChanged, AddressOf Properties_Changed
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A multi-line text box.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Box.Multiline = True
            Box.AcceptsReturn = True
            Box.ScrollBars = ScrollBars.Vertical
        End Sub
    End Class

    ''' <summary>A text box with buttons; pressing one raises ButtonPressed, releasing it over the
    ''' button raises ButtonClick (on the editor, then on its settings object).</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private fPressed As EditorButton

        Public Sub New()
            Me.New(New RepositoryItemButtonEdit())
        End Sub

        Friend Sub New(properties As RepositoryItemButtonEdit)
            MyBase.New(properties)
            OnPropertiesChanged()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(fProperties, RepositoryItemButtonEdit)
            End Get
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler

        Protected Overrides Function GetDisplayText() As String
            Dim e As New CustomDisplayTextEventArgs(EditValue, MyBase.GetDisplayText())
            RaiseEvent CustomDisplayText(Me, e)
            Return e.DisplayText
        End Function

        ''' <summary>Presses and releases the button, raising ButtonPressed and ButtonClick.</summary>
        Public Sub PerformClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            Properties.RaiseButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub

        Public Function GetViewInfo() As ViewInfo.ButtonEditViewInfo
            Return New ViewInfo.ButtonEditViewInfo(Me)
        End Function

        ''' <summary>Where each visible button is drawn: right-hand buttons from the right edge,
        ''' left-hand ones from the left.</summary>
        Friend Function ButtonBounds(button As EditorButton) As Rectangle
            Dim r = ClientRectangle
            If Properties.BorderStyle <> BorderStyles.NoBorder Then r.Inflate(-1, -1)
            Dim left = r.Left, right = r.Right
            For Each b In Properties.Buttons
                If Not b.Visible Then Continue For
                Dim w = If(b.Width > 0, b.Width, Math.Min(18, Math.Max(r.Height, 14)))
                Dim bounds As Rectangle
                If b.IsLeft Then
                    bounds = New Rectangle(left, r.Top, w, r.Height)
                    left += w
                Else
                    right -= w
                    bounds = New Rectangle(right, r.Top, w, r.Height)
                End If
                If b Is button Then Return bounds
            Next
            Return Rectangle.Empty
        End Function

        Private Function ButtonAt(pt As Point) As EditorButton
            For Each b In Properties.Buttons
                If b.Visible AndAlso b.Enabled AndAlso ButtonBounds(b).Contains(pt) Then Return b
            Next
            Return Nothing
        End Function

        Protected Overrides Function GetTextArea() As Rectangle
            Dim r = MyBase.GetTextArea()
            For Each b In Properties.Buttons
                If Not b.Visible Then Continue For
                Dim bb = ButtonBounds(b)
                If b.IsLeft Then
                    Dim newLeft = Math.Max(r.Left, bb.Right + 1)
                    r.Width -= newLeft - r.Left
                    r.X = newLeft
                Else
                    r.Width = Math.Min(r.Width, bb.Left - 1 - r.Left)
                End If
            Next
            r.Width = Math.Max(0, r.Width)
            Return r
        End Function

        Protected Overrides Sub OnPropertiesChanged()
            Box.ReadOnly = Properties.TextEditStyle = TextEditStyles.DisableTextEditor
            MyBase.OnPropertiesChanged()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Dim b = ButtonAt(e.Location)
            If b IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
                fPressed = b
                Invalidate()
                Dim args As New ButtonPressedEventArgs(b)
                Properties.RaiseButtonPressed(Me, args)
                Return
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim b = fPressed
            fPressed = Nothing
            If b Is Nothing Then Return
            Invalidate()
            If ButtonBounds(b).Contains(e.Location) Then
                Dim args As New ButtonPressedEventArgs(b)
                RaiseEvent ButtonClick(Me, args)
                Properties.RaiseButtonClick(Me, args)
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each b In Properties.Buttons
                If Not b.Visible Then Continue For
                DrawButton(e.Graphics, b, ButtonBounds(b), b Is fPressed, Enabled AndAlso b.Enabled, Font)
            Next
        End Sub

        Friend Shared Sub DrawButton(g As Graphics, b As EditorButton, bounds As Rectangle, pressed As Boolean, enabled As Boolean, font As Font)
            If bounds.Width <= 0 OrElse bounds.Height <= 0 Then Return
            ControlPaint.DrawButton(g, bounds, If(pressed, ButtonState.Pushed, If(enabled, ButtonState.Normal, ButtonState.Inactive)))
            If b.Image IsNot Nothing Then
                Dim sz = b.Image.Size
                Dim scale = Math.Min(1.0, Math.Min((bounds.Width - 4) / Math.Max(1, sz.Width), (bounds.Height - 4) / Math.Max(1, sz.Height)))
                Dim w = CInt(sz.Width * scale), h = CInt(sz.Height * scale)
                g.DrawImage(b.Image, bounds.Left + (bounds.Width - w) \ 2, bounds.Top + (bounds.Height - h) \ 2, w, h)
            Else
                TextRenderer.DrawText(g, b.FaceText, font, bounds, If(enabled, SystemColors.ControlText, SystemColors.GrayText),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
            End If
        End Sub
    End Class

    ''' <summary>A drop-down list of the rows of Properties.DataSource, each shown by its
    ''' DisplayMember; EditValue is the chosen row itself.</summary>
    Public Class LookUpEdit
        Inherits BaseEdit

        ''' <summary>
        ''' This stub's look-up editor never reads its settings' Buttons, TextEditStyle or button
        ''' events, and shows only a plain drop-down list. The library's look-up editor is a button
        ''' editor that draws those buttons and raises their events.
        ''' </summary>
        Private ReadOnly fProperties As New RepositoryItemLookUpEdit()
        Private ReadOnly fCombo As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Dock = DockStyle.Fill}
        Private fList As IBindingList
        Private fFilling As Boolean

        Public Sub New()
            AddHandler fProperties.PropertiesChanged, Sub() Fill()
            AddHandler fCombo.SelectedIndexChanged, Sub() If Not fFilling Then OnEditValueChanged()
            Controls.Add(fCombo)
            Size = New Size(100, 21)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return fProperties
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Dim item = TryCast(fCombo.SelectedItem, LookUpItem)
                Return If(item Is Nothing, Nothing, item.Row)
            End Get
            Set(value As Object)
                ' If no row matches the value, nothing is selected, so EditValue then reads back
                ' as Nothing. The library's look-up editor instead keeps the assigned value in
                ' EditValue and simply finds no row to display for it.
                fCombo.SelectedIndex = IndexOfRow(value)
            End Set
        End Property

        Private Function IndexOfRow(row As Object) As Integer
            If row Is Nothing Then Return -1
            For i = 0 To fCombo.Items.Count - 1
                If Object.Equals(DirectCast(fCombo.Items(i), LookUpItem).Row, row) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>Refills the list from the data source, keeping the chosen row when it is still there.</summary>
        Private Sub Fill()
            Dim current = EditValue
            If fList IsNot Nothing Then RemoveHandler fList.ListChanged, AddressOf List_Changed
            Dim source = fProperties.DataSource
            If TypeOf source Is IListSource Then source = DirectCast(source, IListSource).GetList()
            fList = TryCast(source, IBindingList)
            If fList IsNot Nothing Then AddHandler fList.ListChanged, AddressOf List_Changed
            fFilling = True
            fCombo.BeginUpdate()
            fCombo.Items.Clear()
            If TypeOf source Is IEnumerable Then
                For Each row In DirectCast(source, IEnumerable)
                    fCombo.Items.Add(New LookUpItem(row, fProperties.DisplayMember))
                Next
            End If
            fCombo.EndUpdate()
            fCombo.SelectedIndex = IndexOfRow(current)
            fFilling = False
            If Not Object.Equals(current, EditValue) Then OnEditValueChanged()
        End Sub

        Private Sub List_Changed(sender As Object, e As ListChangedEventArgs)
            Fill()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso fList IsNot Nothing Then RemoveHandler fList.ListChanged, AddressOf List_Changed
            MyBase.Dispose(disposing)
        End Sub

        Private Class LookUpItem
            Public ReadOnly Row As Object
            Private ReadOnly fMember As String

            Public Sub New(row As Object, member As String)
                Me.Row = row
                fMember = member
            End Sub

            Public Overrides Function ToString() As String
                If Row Is Nothing Then Return ""
                If Not String.IsNullOrEmpty(fMember) Then
                    Dim pd = TypeDescriptor.GetProperties(Row).Find(fMember, True)
                    If pd IsNot Nothing Then Return Convert.ToString(pd.GetValue(Row))
                End If
                Return Row.ToString()
            End Function
        End Class
    End Class

    ''' <summary>A check box drawn with its caption; EditValue is the Boolean Checked state.</summary>
    Public Class CheckEdit
        Inherits BaseEdit

        Private Const GlyphSize As Integer = 13
        Private ReadOnly fProperties As New RepositoryItemCheckEdit()
        Private fChecked As Boolean

        Public Sub New()
            AddHandler fProperties.PropertiesChanged, Sub() OnPropertiesChanged()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
            TabStop = True
            Size = New Size(75, 19)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return fProperties
            End Get
        End Property

        Public Event CheckedChanged As EventHandler

        Public Property Checked As Boolean
            Get
                Return fChecked
            End Get
            Set(value As Boolean)
                If fChecked = value Then Return
                fChecked = value
                If value AndAlso fProperties.RadioGroupIndex >= 0 AndAlso TopLevelControl IsNot Nothing Then UncheckGroup(TopLevelControl)
                Invalidate()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                OnEditValueChanged()
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return fChecked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso Convert.ToBoolean(value)
            End Set
        End Property

        Private ReadOnly Property ShowsGlyph As Boolean
            Get
                Return fProperties.CheckStyle <> CheckStyles.UserDefined
            End Get
        End Property

        Private Sub OnPropertiesChanged()
            If fProperties.AutoWidth Then
                Dim w = TextRenderer.MeasureText(If(fProperties.Caption, ""), AppearanceFont(fProperties)).Width + 4
                If ShowsGlyph Then w += GlyphSize + 6
                Width = w
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If CanFocus Then Focus()
            Checked = Not Checked OrElse fProperties.RadioGroupIndex >= 0
        End Sub

        ' Check edits of one window that share a radio group index act as radio buttons.
        Private Sub UncheckGroup(parent As Control)
            For Each c As Control In parent.Controls
                Dim other = TryCast(c, CheckEdit)
                If other IsNot Nothing AndAlso other IsNot Me AndAlso other.Properties.RadioGroupIndex = fProperties.RadioGroupIndex Then other.Checked = False
                UncheckGroup(c)
            Next
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Space Then Checked = Not Checked
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim text = New Rectangle(2, 0, Width - 4, Height)
            If ShowsGlyph Then
                Dim glyph As Rectangle
                If fProperties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far Then
                    glyph = New Rectangle(Width - GlyphSize - 2, (Height - GlyphSize) \ 2, GlyphSize, GlyphSize)
                Else
                    glyph = New Rectangle(2, (Height - GlyphSize) \ 2, GlyphSize, GlyphSize)
                    text.X += GlyphSize + 4
                End If
                text.Width -= GlyphSize + 4
                ControlPaint.DrawCheckBox(e.Graphics, glyph, If(fChecked, ButtonState.Checked, ButtonState.Normal) Or If(Enabled, ButtonState.Normal, ButtonState.Inactive) Or ButtonState.Flat)
            End If
            TextRenderer.DrawText(e.Graphics, fProperties.Caption, AppearanceFont(fProperties), text,
                                  If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis)
            If Focused AndAlso ShowFocusCues Then ControlPaint.DrawFocusRectangle(e.Graphics, ClientRectangle)
        End Sub
    End Class

    ''' <summary>Shows the image in EditValue (an Image or its bytes), scaled to fit.</summary>
    Public Class PictureEdit
        Inherits BaseEdit

        Private ReadOnly fProperties As New RepositoryItemPictureEdit()
        Private fEditValue As Object
        Private fImage As Image

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            AddHandler fProperties.PropertiesChanged, Sub()
                                                          If fProperties.Appearance.Options.UseBackColor Then BackColor = fProperties.Appearance.BackColor
                                                          Invalidate()
                                                      End Sub
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return fProperties
            End Get
        End Property

        ''' <summary>
        ''' This stub only stores the value, and tool tips here stay plain text. In the library,
        ''' this setting decides whether the editor's tool tip text is rendered as HTML.
        ''' </summary>
        Public Property AllowHtmlTextInToolTip As DevExpress.Utils.DefaultBoolean

        Public Overrides Property EditValue As Object
            Get
                Return fEditValue
            End Get
            Set(value As Object)
                If Object.Equals(fEditValue, value) Then Return
                fEditValue = value
                fImage = TryCast(value, Image)
                Dim bytes = TryCast(value, Byte())
                If bytes IsNot Nothing AndAlso bytes.Length > 0 Then fImage = Image.FromStream(New IO.MemoryStream(bytes))
                Invalidate()
                OnEditValueChanged()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If fImage Is Nothing OrElse fImage.Width = 0 OrElse fImage.Height = 0 Then Return
            Dim scale = Math.Min(Width / fImage.Width, Height / fImage.Height)
            Dim w = CInt(fImage.Width * scale), h = CInt(fImage.Height * scale)
            e.Graphics.DrawImage(fImage, (Width - w) \ 2, (Height - h) \ 2, w, h)
            If fProperties.BorderStyle <> BorderStyles.NoBorder Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            End If
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.ViewInfo

    ''' <summary>Where the parts of a button editor are drawn.</summary>
    Public Class ButtonEditViewInfo
        Private ReadOnly fEdit As ButtonEdit

        Friend Sub New(edit As ButtonEdit)
            fEdit = edit
        End Sub

        Public Function ButtonInfoByButton(button As EditorButton) As EditorButtonObjectInfoArgs
            Return New EditorButtonObjectInfoArgs(fEdit.ButtonBounds(button))
        End Function
    End Class

    Public Class EditorButtonObjectInfoArgs
        Friend Sub New(bounds As Rectangle)
            Me.Bounds = bounds
        End Sub
        ''' <summary>The button's rectangle in the editor's client coordinates.</summary>
        Public ReadOnly Property Bounds As Rectangle
    End Class

End Namespace
