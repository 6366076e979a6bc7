' Stand-in for the MetroFramework Windows Forms control library, which no package served here holds:
' only what Contact's Form1 uses, as plain Windows Forms controls.
Namespace Controls
    Public Class MetroLabel
        Inherits Label
    End Class

    Public Class MetroProgressBar
        Inherits ProgressBar

        Public Property ProgressBarStyle As ProgressBarStyle
            Get
                Return MyBase.Style
            End Get
            Set(value As ProgressBarStyle)
                MyBase.Style = value
            End Set
        End Property

        Public Shadows Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
    End Class
End Namespace

Public Enum MetroColorStyle
    Blue
End Enum

Public Enum MetroThemeStyle
    Dark
End Enum
