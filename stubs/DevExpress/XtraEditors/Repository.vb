' Stand-in for the component library: the editors' settings objects ("repository items"), also
' used by grid columns as cell editors, written from the project's callers.

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private fBorderStyle As Controls.BorderStyles
        Private fInit As Integer

        ''' <summary>Raised when a setting the owning editor shows has changed.</summary>
        Friend Event PropertiesChanged As EventHandler

        Protected Sub OnPropertiesChanged()
            If fInit = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Public Property Name As String = ""
        ''' <summary>
        ''' The editors in this stub read only BackColor and Font from the appearance, each only
        ''' when its Use option is on. Fore colour and the other appearance settings have no effect
        ''' here, unlike in the library.
        ''' </summary>
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        ''' <summary>
        ''' No editor in this stub reads AutoHeight, so heights stay at whatever they are set to.
        ''' The library sizes an editor's height to its font and content while this is True.
        ''' </summary>
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True

        Public Property BorderStyle As Controls.BorderStyles
            Get
                Return fBorderStyle
            End Get
            Set(value As Controls.BorderStyles)
                fBorderStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If fInit > 0 Then fInit -= 1
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private fTextEditStyle As Controls.TextEditStyles

        ''' <summary>
        ''' Here a new settings object starts with an empty Buttons list. The library's button
        ''' editor settings start with one ellipsis button.
        ''' </summary>
        Public Sub New()
            AddHandler Buttons.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Buttons As New Controls.EditorButtonCollection()

        Public Property TextEditStyle As Controls.TextEditStyles
            Get
                Return fTextEditStyle
            End Get
            Set(value As Controls.TextEditStyles)
                fTextEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>Raised (after the editor's own event) with the editor as sender.</summary>
        Public Event ButtonPressed As Controls.ButtonPressedEventHandler
        Public Event ButtonClick As Controls.ButtonPressedEventHandler

        Friend Sub RaiseButtonPressed(editor As Object, e As Controls.ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(editor, e)
        End Sub

        Friend Sub RaiseButtonClick(editor As Object, e As Controls.ButtonPressedEventArgs)
            RaiseEvent ButtonClick(editor, e)
        End Sub
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Private fDataSource As Object
        Private fDisplayMember As String = ""

        ''' <summary>The list whose rows are offered; EditValue is the chosen row.</summary>
        Public Property DataSource As Object
            Get
                Return fDataSource
            End Get
            Set(value As Object)
                fDataSource = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The property of a row shown for it.</summary>
        Public Property DisplayMember As String
            Get
                Return fDisplayMember
            End Get
            Set(value As String)
                fDisplayMember = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private fCaption As String = "Check"
        Private fAutoWidth As Boolean
        Private fCheckStyle As Controls.CheckStyles
        Private fGlyphAlignment As DevExpress.Utils.HorzAlignment

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The editor's width follows its caption.</summary>
        Public Property AutoWidth As Boolean
            Get
                Return fAutoWidth
            End Get
            Set(value As Boolean)
                fAutoWidth = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property CheckStyle As Controls.CheckStyles
            Get
                Return fCheckStyle
            End Get
            Set(value As Controls.CheckStyles)
                fCheckStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>Far puts the check box after the caption.</summary>
        Public Property GlyphAlignment As DevExpress.Utils.HorzAlignment
            Get
                Return fGlyphAlignment
            End Get
            Set(value As DevExpress.Utils.HorzAlignment)
                fGlyphAlignment = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>Kept only: editors of one form here are independent check boxes.</summary>
        Public Property RadioGroupIndex As Integer = -1
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each x In items
                Add(x)
            Next
        End Sub
    End Class

End Namespace
