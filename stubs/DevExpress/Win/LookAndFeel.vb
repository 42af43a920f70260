' Stand-in for DevExpress.LookAndFeel (DevExpress WinForms): the look-and-feel settings the
' ZalleNia designers set. There are no skins here, so they are kept and not drawn.
Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Skin
        UltraFlat
    End Enum

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace
