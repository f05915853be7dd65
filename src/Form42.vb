''' <summary>
''' Placeholder: the drill behind this menu button is not in the source, so the window shows only
''' its title.
''' </summary>
Public Class Form42
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "円周角と中心角"
    End Sub
End Class
