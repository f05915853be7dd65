''' <summary>
''' Warning window: Form59 opens it at the sixth mistake.
''' </summary>
Public Class Form101
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "注意"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "％や割合の問題で間違いが続いています。" & vbCrLf & "もう一度よく考えよう！"})
    End Sub
End Class
