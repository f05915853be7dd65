Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses in the click handlers below bind to these
    ''' controls. If code ever assigns a different Button to one of these fields, Visual Basic
    ''' detaches the handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button107 and Button106 both open Form56. The order of the field declarations has no effect
    ''' on which handler a button runs; only the Handles clause decides that.
    ''' </summary>
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button65 is declared among the higher-numbered buttons, and its handler pairs it with
    ''' Button112, so both open Form59.
    ''' </summary>
    Friend WithEvents Button65 As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer1 is a Windows Forms timer, so Tick runs on the UI thread between other messages. That
    ''' is why Timer1_Tick can write Form43's labels and open message boxes directly. A new Tick can
    ''' start while the handler is still running only if a modal dialog it opened is pumping
    ''' messages.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button113 to Button117 complete the menu. Button113 and Button114 open Form60, Button115 and
    ''' Button116 open Form61, and Button117 opens Form34.
    ''' </summary>
    Friend WithEvents Button117 As System.Windows.Forms.Button

    ''' <summary>
    ''' tmoji1 to tmoji3 hold the hour, minute and second digits cut from TimeString on each tick.
    ''' </summary>
    Dim tmoji1 As String
    Dim tmoji2 As String
    ''' <summary>
    ''' tmoji3 is the seconds piece. Like the other two, it stays a String and becomes a number only
    ''' through Val inside Timer1_Tick.
    ''' </summary>
    Dim tmoji3 As String
    ''' <summary>
    ''' kaisu is the number of the next gated reminder. It only moves forward through 1, 2, 3 and 4,
    ''' so each gated message shows at most once.
    ''' </summary>
    Dim kaisu As Integer
    ''' <summary>
    ''' tmojih1 is fixed at start-up and tmojih2 is refreshed on every tick, both as seconds since
    ''' midnight.
    ''' </summary>
    Dim tmojih1 As Integer
    Dim tmojih2 As Integer
    ''' <summary>
    ''' tmojisa holds the seconds since start-up after the midnight correction, so it stays between
    ''' 0 and 86399. It is the only value that the reminder checks compare.
    ''' </summary>
    Dim tmojisa As Integer

    ''' <summary>
    ''' Records the start time in seconds since midnight. For example, 13:05:20 gives 13*3600 + 5*60
    ''' + 20 = 47120. TimeString is "HH:mm:ss", so Mid at 1, 4 and 7 takes two digits each, and Val
    ''' turns "08" into 8. Touching Form43 here creates its default instance if none exists yet.
    ''' </summary>
    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        '現在時刻の設定
        tmojih1 = Val(Mid(TimeString, 1, 2)) * 60 * 60 + Val(Mid(TimeString, 4, 2)) * 60 + Val(Mid(TimeString, 7, 2))
        ' Str puts a leading space before a non-negative number, so the label reads " 47120"
        ' rather than "47120".
        Form43.Label5.Text = Str(tmojih1)
        '集中タイマーの回数の設定
        kaisu = 1

    End Sub

    ''' <summary>
    ''' Recomputes the elapsed seconds on each tick and shows reminders at fixed elapsed times. Each
    ''' check uses =, so a reminder fires only if a tick lands in that exact second.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' For a TimeString of "23:59:59", positions 1, 4 and 7 give "23", "59" and "59", and the
        ' sum below becomes 23*3600 + 59*60 + 59 = 86399, the last second of the day.
        tmoji1 = Mid(TimeString, 1, 2)
        tmoji2 = Mid(TimeString, 4, 2)
        tmoji3 = Mid(TimeString, 7, 2)
        ' This is the same seconds-since-midnight sum as in Sub New. The largest value is 86399,
        ' well inside Integer.
        tmojih2 = Val(tmoji1) * 60 * 60 + Val(tmoji2) * 60 + Val(tmoji3)
        ' This is the number of seconds since start-up. The clock restarts at midnight while
        ' tmojih1 does not, so after midnight a day's seconds are added back.
        tmojisa = tmojih2 - tmojih1
        ' Example: if the program starts at 23:50:00, tmojih1 is 85800. At 00:05:00 tmojih2 is
        ' 300, so the difference is -85500, and adding 86400 gives 900. The 15-minute reminder
        ' still fires across midnight. Because the value is kept within one day, after a full 24
        ' hours of running it counts up from 0 again.
        If tmojisa < 0 Then tmojisa = tmojisa + 86400

        'デバッグ用ラベル表示
        Form43.Label6.Text = Str(tmojih2)
        ' Only Label6 and Label10 are refreshed on each tick, while Label5 is written once in Sub
        ' New. Each write goes through the Form43 default instance, so these labels stay current
        ' whether or not that window is visible. If the window has been closed, a fresh instance
        ' is created to receive them.
        Form43.Label10.Text = Str(tmojisa)

        '経過時間が15分になったら警告を表示
        If tmojisa = 900 Then
            ' The kaisu checks keep the reminders in order. The 40- and 50-minute reminders need
            ' kaisu 2 and 3, so each one shows only if every earlier one did.
            If kaisu = 1 Then
                ' kaisu is raised before MessageBox.Show because the dialog runs a modal message
                ' loop, and Timer1 keeps ticking during it. A second tick in the same second then
                ' finds kaisu already moved and does not open another box.
                kaisu = 2
                ' Show blocks until the user closes the box. This call to Timer1_Tick stays
                ' unfinished while further ticks run inside the dialog's own message loop, each
                ' one recomputing tmojisa and checking every threshold again.
                MessageBox.Show("15分が経過しました。集中して頑張ろう！")
                kaisu = 2

            End If

        End If

        ' 2400 seconds is 40 minutes. This fires only after the 900-second reminder has moved
        ' kaisu to 2.
        If tmojisa = 2400 Then
            If kaisu = 2 Then
                ' kaisu is raised before Show for the same reason as in the 900-second branch: a
                ' tick that arrives while this box is open finds kaisu at 3 and skips this branch.
                kaisu = 3
                ' Like the 15-minute box, this one holds the handler open until it is closed,
                ' while later ticks keep updating the debug labels.
                MessageBox.Show("40分が経過しました。目を保護するために一息つきましょう！")
                kaisu = 3
            End If

        End If


        ' 3000 seconds is 50 minutes. This fires only after the 2400-second reminder has moved
        ' kaisu to 3.
        If tmojisa = 3000 Then
            If kaisu = 3 Then
                ' Moving kaisu to 4 ends the gated chain, because no check in this method tests
                ' for 4. Later ticks that land on 900, 2400 or 3000 again, for example a day
                ' later, show nothing.
                kaisu = 4
                ' This is the last gated message, and it is shown with kaisu already at 4.
                MessageBox.Show("50分が経過しました。今日はこれまでにしましょう！")
                kaisu = 4
            End If

        End If

        ' This check is not gated by kaisu, so it shows on any tick where the difference is 3600,
        ' whatever the earlier reminders did.
        If tmojisa = 3600 Then
            ' This branch leaves kaisu unchanged, and tmojisa repeats every 86400 seconds, so the
            ' message can match again a day later if the program keeps running. Example: a start
            ' at 10:00:00 shows this box at 11:00:00, and again at 11:00:00 the next day.
            MessageBox.Show("１時間以上経過しました。今日は目の保護のためやめましょう！")
        End If

    End Sub


    ''' <summary>
    ''' Each FormN here is the Visual Basic default instance, so clicking again shows the same
    ''' window instead of opening another copy. Once that window is closed, the next access creates
    ''' a fresh one. Several buttons below open the same form in pairs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show opens the form without blocking, so this menu and Timer1 keep running while the
        ' opened form is on screen.
        Form2.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form3.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form4.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form5.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form6.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form7.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Form8.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form9.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Form10.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Form11.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Form12.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Form13.Show()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Form14.Show()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Form15.Show()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Form16.Show()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Form17.Show()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Form18.Show()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Form19.Show()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Form20.Show()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Form21.Show()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Form22.Show()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Form23.Show()
    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form, including the learning screens and Form43, not just
    ''' this menu.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Application.Exit()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Form24.Show()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Form25.Show()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Form26.Show()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Form27.Show()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Form28.Show()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' Button30, Button31 and Button32 repeat Button1 to Button3, opening Form2, Form3 and
        ' Form4. Either button of a pair brings up the same shared window.
        Form2.Show()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Form3.Show()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Form4.Show()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' Button37, Button38 and Button39 open Form5, Form6 and Form7, the same forms as Button4
        ' to Button6.
        Form5.Show()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Form6.Show()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Form7.Show()
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' The pairing is crossed here: Button35 opens Form9 and Button34 opens Form8, matching
        ' Button8 and Button7 respectively.
        Form9.Show()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Form8.Show()
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' Button36 and Button33 open Form10 and Form11, the same forms as Button9 and Button10.
        Form10.Show()
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Form11.Show()
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ' Button45 opens Form17, which it shares with Button16, while Button46 further down opens
        ' Form16.
        Form17.Show()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' Button40 opens Form28, the same form as Button29.
        Form28.Show()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Form12.Show()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Form13.Show()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Form14.Show()
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Form15.Show()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Form16.Show()
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' Form15 can be reached from three buttons: Button14, Button44 and Button51.
        Form15.Show()
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Form18.Show()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Form19.Show()
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ' Button48 and Button47 open Form24 and Form25, the same forms as Button25 and Button26.
        ' Button52 and Button53 likewise repeat Form27 and Form26.
        Form24.Show()
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Form25.Show()
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Form27.Show()
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        Form26.Show()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        ' Button54, Button57, Button55 and Button56 open Form20, Form21, Form22 and Form23,
        ' pairing with Button19 to Button22.
        Form20.Show()
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        Form23.Show()
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        Form21.Show()
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        Form22.Show()
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ' Button58, Button59 and Button60 all do what Button24 does. Application.Exit returns to
        ' this handler and the message loops end afterwards, so any statement added after it would
        ' still run. If a form cancels its FormClosing event, the exit stops.
        Application.Exit()
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        Application.Exit()
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Application.Exit()
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        ' Button62 and Button61 both open Form29. From here on, most forms are reached by two
        ' neighbouring buttons.
        Form29.Show()
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Form29.Show()
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Form33.Show()
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Form33.Show()
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        ' Button66 opens Form34, which Button117 at the end of this class also opens.
        Form34.Show()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' Button23 sits out of numeric order: it opens Form35 together with Button67.
        Form35.Show()
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Form35.Show()
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Form36.Show()
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        Form36.Show()

    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Form37.Show()

    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        Form37.Show()

    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        Form38.Show()

    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        Form38.Show()

    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        Form39.Show()

    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        Form39.Show()

    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        Form40.Show()

    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        Form40.Show()

    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        Form41.Show()

    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        Form41.Show()

    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        Form42.Show()

    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        Form42.Show()

    End Sub

    ''' <summary>
    ''' In this form, clicking Label1 opens Form43, which holds the debug labels written in Sub New
    ''' and Timer1_Tick.
    ''' </summary>
    Private Sub Label1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseClick
        ' Every tick already writes to Form43, so a hidden instance may exist when this runs. Show
        ' then displays that instance with the latest values.
        Form43.Show()

    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        ' Button83 and Button82 both open Form44. In the pairs from here up to Form57, the handler
        ' for the higher-numbered button comes first.
        Form44.Show()

    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        Form44.Show()

    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        Form45.Show()

    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Form45.Show()

    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        Form46.Show()

    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        Form46.Show()

    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        Form47.Show()

    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        Form47.Show()

    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        Form48.Show()

    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        Form48.Show()

    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        Form49.Show()

    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        Form49.Show()

    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        Form50.Show()

    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        Form50.Show()

    End Sub

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        Form51.Show()

    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        Form51.Show()

    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        Form52.Show()

    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        Form52.Show()

    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        Form53.Show()

    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        Form53.Show()

    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        Form54.Show()

    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        Form54.Show()

    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        Form55.Show()

    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        Form55.Show()

    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        Form56.Show()

    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        Form56.Show()

    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        Form57.Show()

    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        Form57.Show()

    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        ' From Form58 on, the lower-numbered button comes first again: Button110 and Button111
        ' open Form58.
        Form58.Show()

    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        Form58.Show()

    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        Form59.Show()

    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        Form59.Show()

    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        ' Button114 and Button113 open Form60, and Button116 and Button115 open Form61.
        Form60.Show()

    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        Form60.Show()

    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        Form61.Show()

    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        Form61.Show()

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        ' Like Button66, Button117 opens Form34, so both buttons show the same default-instance
        ' window.
        Form34.Show()
    End Sub
End Class
