''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form10
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "項加法減法４"
    End Sub
End Class
