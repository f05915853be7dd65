''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form38
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "y=ax²の変域"
    End Sub
End Class
