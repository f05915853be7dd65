''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form40
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "y=ax²と直線の式"
    End Sub
End Class
