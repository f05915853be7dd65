''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form17
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "乗法計算(４)"
    End Sub
End Class
