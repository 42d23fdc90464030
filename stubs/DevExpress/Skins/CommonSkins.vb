' Stand-in for the component library: skin lookup, written from the project's callers. Controls are
' painted in plain system colours, so a skin translates a colour to itself.
Namespace DevExpress.Skins

    Public Class Skin
        Public Function TranslateColor(color As System.Drawing.Color) As System.Drawing.Color
            Return color
        End Function
    End Class

    Public Class CommonSkins
        Private Shared ReadOnly fSkin As New Skin()
        Public Shared Function GetSkin(lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel) As Skin
            Return fSkin
        End Function
    End Class

End Namespace
