''' <summary>
''' Warning window: Form57 opens it at the sixth mistake.
''' </summary>
Public Class Form100
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "注意"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "代入計算で間違いが続いています。" & vbCrLf & "符号に気をつけて，もう一度よく考えよう！"})
    End Sub
End Class
