' Stand-in for the Dotnetrix tab-control library, which no package registry serves: a plain
' Windows Forms TabControl and TabPage with just the members that frmMain's designer sets.
Namespace Global.Dotnetrix.Controls

    Public Enum TabAppearanceEX
        Bevel
    End Enum

    Public Class TabControlEX
        Inherits System.Windows.Forms.TabControl

        Public Shadows Property Appearance As TabAppearanceEX
        Public Property AutoLoadTabPages As Boolean
        Public Property UseVisualStyles As Boolean
    End Class

    Public Class TabPageEX
        Inherits System.Windows.Forms.TabPage
    End Class

End Namespace
