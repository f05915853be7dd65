''' <summary>
''' Reward window: a drill opens it at the second threshold (Form43.TextBox2) with few mistakes.
''' </summary>
Public Class Form31
    Inherits System.Windows.Forms.Form

    Sub New()
        Text = "よく頑張りました！"
        Controls.Add(New Label With {.AutoSize = True, .Location = New Point(20, 20), .Text = "間違いが少なく，次の目標まで正解しました。" & vbCrLf & "よく頑張りました！"})
    End Sub
End Class
