''' <summary>
''' Warning window: Form44 opens it at the fifth mistake while inverse proportion is checked.
''' </summary>
Public Class Form85
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "注意（反比例）"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "間違いが続いています。" & vbCrLf & "反比例の式は y=a/x です。" & vbCrLf & "まず a の値を求めよう！"})
    End Sub
End Class
