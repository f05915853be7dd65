''' <summary>
''' Warning window: Form44 opens it at the fifth mistake while direct proportion is checked.
''' </summary>
Public Class Form83
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "注意（比例）"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "間違いが続いています。" & vbCrLf & "比例の式は y=ax です。" & vbCrLf & "まず a の値を求めよう！"})
    End Sub
End Class
