''' <summary>
''' Warning window: Form24 opens it at the sixth mistake.
''' </summary>
Public Class Form104
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "注意"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "文字の乗法で間違いが続いています。" & vbCrLf & "係数と指数をもう一度よく考えよう！"})
    End Sub
End Class
