' Declares the enumerations for themed control kinds, background styles, color themes, panel
' modes, gradient directions, high-contrast variants, button appearances and rotation.
Option Explicit On
Option Infer Off
Option Strict On

Namespace Themes

    Public Enum ControlType
        DSPanel
        DSSplitter
        DSButton
        DSLabel
        All
    End Enum

    Public Enum ControlsBackgroundStyle
        Gradient
        Solid
        Transparent
    End Enum

    Public Enum ControlsTheme
        Blue
        Silver
        Black
        Custom
        ''' <summary>
        ''' Square brackets escape the name so it reads as a member, not the System namespace.
        ''' </summary>
        [System]
    End Enum

    Public Enum PanelMode As Integer
        HeaderPanel
        BasePanel
        ThemedHeaderPanel
    End Enum

    Public Enum Direction
        TopBottom
        BottomUp
    End Enum

    Public Enum HighContrastTheme
        White
        Black
    End Enum

    Public Enum ButtonAppearanceStyle As Integer
        Standard

        Image

        Text

        TextWithImage
    End Enum

    Public Enum RotationType As Integer
        ''' <summary>
        ''' Explicit values pin Horizontal to 0, which is also a new RotationType's default.
        ''' </summary>
        Horizontal = 0
        Vertical = 1
    End Enum

End Namespace
