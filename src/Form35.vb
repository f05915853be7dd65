''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form35
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "分数の加法減法"
    End Sub
End Class
