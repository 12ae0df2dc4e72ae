' Stand-in for the GlowingButton control library, which no package registry serves.
' It is written from the callers in the forms' designers, with only the members that they use.
' GlowButton is a plain Windows Forms button; the glow renderer is not rebuilt.
Imports System.Drawing
Imports System.Windows.Forms

Public Class GlowButton
    Inherits Button

    Public Enum LayerStatus
        Normal
        Necessary
    End Enum

    Public Property Layer As LayerStatus
    Public Property LayerColor As Color
    Public Property Renderer As CalmCyan
End Class

' The renderer that the designers hand to GlowButton.Renderer; it draws nothing here.
Public Class CalmCyan
End Class
