' Stand-in for DevExpress.LookAndFeel (skins) of the DevExpress WinForms suite: no package registry serves
' DevExpress; the style is only kept, the controls draw with plain Windows Forms.
Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace
