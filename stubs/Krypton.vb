' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no registry serves:
' only the members Ribbon_TEST calls, on plain Windows Forms; no palette is drawn.
Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonForm
        Inherits Form
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Enum PaletteModeManager
        SparklePurple
    End Enum

    Public Class KryptonManager
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property GlobalPaletteMode As PaletteModeManager
    End Class

    Public Class KryptonCommand
        Inherits Component

        Public Property Text As String
    End Class

End Namespace
