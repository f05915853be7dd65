''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form15
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "文字分配(難)"
    End Sub
End Class
