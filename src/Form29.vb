''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form29
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "三平方の定理"
    End Sub
End Class
