' Stand-in for the Infragistics WinForms controls: the appearance settings, button,
' popup container, radial menu, explorer bar and tab style that Form1 uses.
' The settings are held as plain values and not drawn.
Namespace Infragistics.Win

    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property ForeColor As Color
        Public Property TextHAlignAsString As String
        Public Property TextTrimming As TextTrimming
    End Class

    Public Enum DefaultableBoolean
        [False]
    End Enum

    Public Enum GradientAlignment
        Element
    End Enum

    Public Enum GradientStyle
        Vertical
        Horizontal
    End Enum

    Public Enum HeaderStyle
        WindowsXPCommand
    End Enum

    Public Enum TextTrimming
        EllipsisCharacter
    End Enum

    Public Enum UIElementBorderStyle
        Solid
        Dotted
    End Enum

End Namespace

Namespace Infragistics.Win.Misc

    Public Class UltraButton
        Inherits Button
    End Class

    Public Class UltraPopupControlContainer
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinRadialMenu

    Public Class UltraRadialMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property OwningControl As Control

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinExplorerBar

    ''' <summary>
    ''' Here the explorer bar is a blank Control that paints nothing, unlike the real one, which
    ''' draws its groups and items.
    ''' </summary>
    Public Class UltraExplorerBar
        Inherits Control
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinTabs

    Public Enum TabStyle
        VisualStudio2005
    End Enum

End Namespace
