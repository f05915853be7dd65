''' <summary>
''' Warning window: Form44 opens it at the fourth mistake.
''' </summary>
Public Class Form82
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "注意"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "比例・反比例の式で間違いが続いています。" & vbCrLf & "もう一度よく考えよう！"})
    End Sub
End Class
