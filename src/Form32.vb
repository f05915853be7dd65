''' <summary>
''' Reward window: a drill opens it at the first threshold (Form43.TextBox1) with no mistakes.
''' </summary>
Public Class Form32
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "すばらしい！"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "間違いなしで目標の数だけ正解しました。" & vbCrLf & "この調子で頑張ろう！"})
    End Sub
End Class
