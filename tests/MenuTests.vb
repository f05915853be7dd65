''' <summary>
''' Checks the menu Form1 and the check window Form43: menu buttons open their windows, Form43 opens
''' through a simulated left click on Label1, and the menu's Timer1_Tick is invoked directly instead
''' of waiting for the timer.
''' </summary>
Public Class MenuTests

    <Fact>
    Sub MenuButtonsOpenTheirWindows()
        Run(Sub(menu)
                Press(menu, "Button30")
                Dim placeholder = Opened("Form2")
                Assert.Equal("(  )＋(  )", placeholder.Text)
                ' Closed first so the next lookup can only find a Form2 opened by Button1.
                placeholder.Close()
                Press(menu, "Button1")
                Assert.NotNull(Opened("Form2"))
                Press(menu, "Button48")
                Assert.NotNull(Opened("Form24"))
            End Sub)
    End Sub

    <Fact>
    Sub CheckWindowShowsStartAndElapsedSeconds()
        Run(Sub(menu)
                OpenCheckWindow(menu)
                Dim check = Opened("Form43")
                ' Label5 holds the start as seconds since midnight, and Label10 the elapsed
                ' seconds, Label6 minus Label5.
                Dim start = Val(Shown(check, "Label5"))
                Assert.InRange(Now.TimeOfDay.TotalSeconds - start, 0, 5)
                Invoke(menu, "Timer1_Tick", menu, EventArgs.Empty)
                Dim current = Val(Shown(check, "Label6"))
                Assert.InRange(current - start, 0, 5)
                Assert.Equal(current - start, Val(Shown(check, "Label10")))
            End Sub)
    End Sub

    <Fact>
    Sub RewardOpensAtTheThresholdTypedInTheCheckWindow()
        Run(Sub(menu)
                Press(menu, "Button29")
                Dim drill = Opened("Form28")
                OpenCheckWindow(menu)
                ' With a threshold of 2, Form32 stays closed after the first correct answer and
                ' opens after the second.
                Ctl(Opened("Form43"), "TextBox1").Text = "2"
                For i = 1 To 2
                    Assert.Null(Opened("Form32"))
                    Press(drill, "Button1")
                    Answer(drill, "TextBox1", CStr(Field(drill, "scmoji")))
                Next
                Assert.NotNull(Opened("Form32"))
            End Sub)
    End Sub

    Private Sub OpenCheckWindow(ByVal menu As Form)
        ' OnMouseClick is protected, so it is reached through reflection.
        Invoke(Ctl(menu, "Label1"), "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub
End Class
