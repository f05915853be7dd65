''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form21
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "因数分解"
    End Sub
End Class
