''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form51
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "放物線のグラフ式"
    End Sub
End Class
