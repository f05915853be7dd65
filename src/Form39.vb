''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form39
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "対角線の長さ"
    End Sub
End Class
