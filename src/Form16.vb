''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form16
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "一次方程式"
    End Sub
End Class
