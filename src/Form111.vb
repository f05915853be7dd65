''' <summary>
''' Hint window: Form58 opens it after a mistake on the diagram in PictureBox6.
''' </summary>
Public Class Form111
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "ヒント"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "∠a＝∠b"})
    End Sub
End Class
