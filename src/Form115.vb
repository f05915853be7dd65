''' <summary>
''' Hint window: Form58 opens it after a mistake on the diagram in PictureBox16.
''' </summary>
Public Class Form115
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "ヒント"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "∠a＝∠b＋∠c"})
    End Sub
End Class
