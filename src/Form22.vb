''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form22
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "展開練習"
    End Sub
End Class
