' Stand-in for the component library: look-and-feel settings, written from the project's callers.
' No skins are painted; the name is only kept.
Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Private Shared ReadOnly fDefault As New UserLookAndFeel()
        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return fDefault
            End Get
        End Property

        Public Property SkinName As String = ""
    End Class

End Namespace
