''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form37
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "有理化練習"
    End Sub
End Class
