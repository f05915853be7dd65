''' <summary>
''' Warning window: Form44 opens it at the sixth mistake while direct proportion is checked.
''' </summary>
Public Class Form84
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "注意（比例）"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "まだ間違いが続いています。" & vbCrLf & "y=ax に x と y の値を入れて a を求め，" & vbCrLf & "もう一度よく考えよう！"})
    End Sub
End Class
