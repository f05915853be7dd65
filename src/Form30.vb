''' <summary>
''' Reward window: a drill opens it at the third threshold (Form43.TextBox3) with no mistakes.
''' </summary>
Public Class Form30
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "最高です！"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "最後の目標まで間違いなしで正解しました。" & vbCrLf & "完璧です！"})
    End Sub
End Class
