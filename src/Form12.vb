''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form12
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "四則混合計算"
    End Sub
End Class
