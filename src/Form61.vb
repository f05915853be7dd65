''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form61
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "１次方程式２"
    End Sub
End Class
