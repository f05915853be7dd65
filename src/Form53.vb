''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form53
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "座標の問題"
    End Sub
End Class
