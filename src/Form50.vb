''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form50
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "反比例のグラフ式"
    End Sub
End Class
