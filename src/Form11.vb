''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form11
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "加法減法混合"
    End Sub
End Class
