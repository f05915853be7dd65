''' <summary>
''' Hint window: Form58 opens it after a mistake on the diagram in PictureBox21 or PictureBox22.
''' </summary>
Public Class Form117
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "ヒント"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "∠e がないとき：∠a＝180°＋∠c－∠b－∠d" & vbCrLf & "∠e があるとき：∠a＝540°－∠b－∠c－∠d－∠e"})
    End Sub
End Class
