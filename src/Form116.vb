''' <summary>
''' Hint window: Form58 opens it after a mistake on the diagram in PictureBox19.
''' </summary>
Public Class Form116
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "ヒント"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "∠b＝(180°－∠a)÷2"})
    End Sub
End Class
