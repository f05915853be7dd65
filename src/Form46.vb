''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form46
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "立体の表面積"
    End Sub
End Class
