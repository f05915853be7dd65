' Runs an angle drill. question picks one of twenty figure types at random, shows its picture and
' given angles, and stores the expected answer as text in scmoji. Button2, or Enter in TextBox1,
' calls seitouhandan, which compares the typed text with scmoji. Counters mondaisu, marusu and
' matigaisu track questions issued, right answers and wrong tries for the form's whole life, and
' handankai lets each question be scored correct only once. Reward forms open when the
' right-answer count reaches thresholds read from Form43, and a wrong answer can open a form
' paired with the visible figure.
Option Explicit On

Public Class Form58
    ''' <summary>
    ''' Figure type drawn by question: values 0 to 18 pick the matching Case and 19 falls to Case
    ''' Else.
    ''' </summary>
    Dim syurui As Integer
    ''' <summary>
    ''' Generated angles, which case by case are either given on the figure or expected as the
    ''' answer. Being Integers, each Single result of Rnd arithmetic assigned to them is rounded to
    ''' a whole number.
    ''' </summary>
    Dim ataia, ataib, ataiaa, ataibb, ataiaf, ataibf As Integer
    Dim sa, sb, saa, sbb, sc As String
    ''' <summary>
    ''' Expected answer as trimmed text, written by question and compared verbatim with the typed
    ''' answer in seitouhandan.
    ''' </summary>
    Dim scmoji As String
    Dim kotae As String
    Dim seitou As Single
    ''' <summary>
    ''' mondaisu counts questions issued, marusu right answers and matigaisu wrong tries. handankai
    ''' is 0 while a question awaits a correct answer and 1 otherwise.
    ''' </summary>
    Dim seitoua, seitoub, mondaisu, marusu, matigaisu, handankai As Integer
    ''' <summary>
    ''' Right-answer counts that trigger the reward forms. seitouhandan refreshes them from Form43's
    ''' text boxes on every judgement.
    ''' </summary>
    Dim marusuti1, marusuti2, marusuti3 As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        question()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        seitouhandan()
    End Sub


    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Enter submits exactly as Button2 does.
        If e.KeyCode = Keys.Enter Then
            seitouhandan()

        End If
        ' F1 adds the π character at the end of the text, wherever the caret is.
        If e.KeyCode = Keys.F1 Then

            TextBox1.AppendText("π")

        End If

    End Sub
   Public Sub New()


        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Randomize()
        ' Result and counter labels start empty until the first question fills them.
        Label4.Text = ""
        Label2.Text = ""
        Label5.ForeColor = Color.DarkGreen
        Label5.Text = "問題をクリックして下さい"
        mondaisu = 0
        marusu = 0
        matigaisu = 0
        handankai = 1 '問題を出すまでは判定しない
        Label7.Text = ""
        Label9.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        Label13.Text = ""
        Label16.Text = ""
        Label18.Text = ""

        ' Hides every figure so none shows before the first question.
        picclear()

        ' Writes default thresholds of 30, 40 and 50 into Form43's default instance, replacing
        ' whatever it held. Because seitouhandan re-reads these boxes, edits made on Form43 later
        ' still take effect.
        Form43.TextBox1.Text = "30"
        Form43.TextBox2.Text = "40"
        Form43.TextBox3.Text = "50"
        ' Val yields 0 for text with no leading number, so a blank box gives a threshold of 0.
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)

    End Sub
    ''' <summary>
    ''' Judges the current text in TextBox1. Input of 11 or more characters is refused before
    ''' anything is counted; otherwise nothing happens unless handankai is 0. A match with scmoji
    ''' counts a right answer and closes the question; other non-empty text counts a mistake and
    ''' leaves the question open, and empty text changes nothing.
    ''' </summary>
    Public Sub seitouhandan()
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)
        kotae = TextBox1.Text
        ' This check runs even when no question is pending, so it warns and beeps without touching
        ' any counter.
        If Len(kotae) >= 11 Then
            Label5.ForeColor = Color.Red
            Label5.Text = "しっかり考えて入力しなさい！"
            Label12.Text = ""
            MessageBox.Show("遊んではだめです。しっかりやりなさい！")
            Beep()
            Exit Sub
        End If
        If handankai = 0 Then

            ' Plain string equality: a typed "50.0", "050" or " 50" does not match "50".
            If (kotae = scmoji) Then
                Label4.ForeColor = Color.Fuchsia
                Label4.Text = "正解"
                Label5.ForeColor = Color.DarkGreen
                Label5.Text = "問題をクリックして下さい"
                Label12.ForeColor = Color.DarkGreen  'TEXTBOX1.TEXTもクリアすると残りが見えないからクリア解除
                Label12.Text = "　もしくは「Alt」＋「m」キーを押して下さい"
                marusu = marusu + 1

                Label9.Text = Str(marusu)

                ' Closing the question means further Enter presses or Button2 clicks do nothing
                ' until question runs again, so one question is never counted as correct twice.
                handankai = 1
                Button1.Focus()
                ' mondaisu = marusu holds only if every question issued so far was answered
                ' correctly, and each test uses equality, so a reward fires only at that exact
                ' count. With the defaults, the 40th right answer in 40 questions opens Form31 if
                ' there were at most 2 wrong tries, while Form32 at 30 and Form30 at 50 need none.
                If marusu = marusuti1 And mondaisu = marusu And matigaisu = 0 Then
                    Form32.Show()
                    Form32.Focus()
                End If
                If marusu = marusuti2 And mondaisu = marusu And matigaisu <= 2 Then
                    Form31.Show()
                    Form31.Focus()

                End If
                If marusu = marusuti3 And mondaisu = marusu And matigaisu = 0 Then
                    Form30.Show()
                    Form30.Focus()

                End If
            Else
                ' Empty input is ignored: no mistake is counted and the question stays open.
                If Not TextBox1.Text = "" Then
                    Label4.ForeColor = Color.Red
                    Label4.Text = "間違い"
                    Label5.ForeColor = Color.Red
                    Label5.Text = "答えを入れ直して下さい"
                    Label12.Text = ""
                    TextBox1.Clear()
                    TextBox1.Focus()

                    ' Mistakes count per attempt, so three wrong tries on one question add 3.
                    matigaisu = matigaisu + 1

                    Label11.Text = Str(matigaisu)
                    ' The figures PictureBox3, 6, 7, 12, 15, 16, 19, 21 and 22 each open a paired
                    ' form on top, and 21 and 22 share Form117. Since picclear hides all figures
                    ' before question shows one, at most one of these fires; other figures open
                    ' nothing.
                    If PictureBox3.Visible = True Then
                        Form110.Show()
                        Form110.Focus()
                        Form110.TopMost = True

                    End If
                    If PictureBox6.Visible = True Then
                        Form111.Show()
                        Form111.Focus()
                        Form111.TopMost = True

                    End If
                    If PictureBox7.Visible = True Then
                        Form112.Show()
                        Form112.Focus()
                        Form112.TopMost = True

                    End If
                    If PictureBox12.Visible = True Then
                        Form113.Show()
                        Form113.Focus()
                        Form113.TopMost = True

                    End If
                    If PictureBox15.Visible = True Then
                        Form114.Show()
                        Form114.Focus()
                        Form114.TopMost = True

                    End If
                    If PictureBox16.Visible = True Then
                        Form115.Show()
                        Form115.Focus()
                        Form115.TopMost = True

                    End If
                    If PictureBox19.Visible = True Then
                        Form116.Show()
                        Form116.Focus()
                        Form116.TopMost = True

                    End If
                    If PictureBox21.Visible = True Then
                        Form117.Show()
                        Form117.Focus()
                        Form117.TopMost = True

                    End If
                    If PictureBox22.Visible = True Then
                        Form117.Show()
                        Form117.Focus()
                        Form117.TopMost = True

                    End If
                End If

                TextBox1.Focus()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Issues a new question. It opens judging, raises the question count, clears the previous
    ''' figure and value labels, then draws a type and fills in the figure, the given-angle labels,
    ''' the full question text in Label15 and the answer in scmoji. Calling it again before
    ''' answering replaces the question and leaves mondaisu ahead of marusu.
    ''' </summary>
    Public Sub question()
        handankai = 0
        mondaisu = mondaisu + 1
        Label7.Text = Str(mondaisu)
        Label4.Text = ""
        Label2.Text = ""
        ' Label13, 16 and 18 are cleared here because only the cases with two or more given angles
        ' refill them.
        Label13.Text = ""
        Label16.Text = ""
        Label18.Text = ""
        picclear()
        ' PictureBox23 goes to the back of the z-order, beneath the figure brought to front below.
        PictureBox23.SendToBack()

        Randomize()

        ' 19 * Rnd() lies in [0, 19) and is rounded when stored, giving 0 to 19. Since 0 and 19
        ' each cover only half a unit of that span, Case 0 and Case Else come up about half as
        ' often as the other types. Case k shows PictureBox(k+3).
        syurui = 19 * Rnd()

        Select Case syurui
            Case 0
                PictureBox3.Visible = True
                PictureBox3.BringToFront()

                ' Rounding gives 30 to 80, and the answer equals the given angle.
                ataia = 30 + 50 * Rnd()
                ataib = ataia

                ' Str puts a leading space before a non-negative number, so LTrim or Trim strips
                ' it for display and for scmoji, which must equal the typed digits exactly.
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                ' Each case moves the value labels to fixed coordinates over its own figure and
                ' brings them in front of it.
                Label2.Location = New Point(82, 230)
                Label2.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°のとき，∠aの値を答えなさい。"
                scmoji = LTrim(Str(ataia))

            Case 1
                PictureBox4.Visible = True
                PictureBox4.BringToFront()

                ' b runs from 90 to 130, so a = 180 - b runs from 50 to 90; for example, b = 115
                ' gives 65.
                ataib = 90 + 40 * Rnd()
                ataia = 180 - ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(69, 237)
                Label2.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))
            Case 2
                PictureBox5.Visible = True
                PictureBox5.BringToFront()

                ' b runs from 10 to 40, so a = 90 - b runs from 50 to 80.
                ataib = 10 + 30 * Rnd()
                ataia = 90 - ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(69, 249)
                Label2.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))
            Case 3
                PictureBox6.Visible = True
                PictureBox6.BringToFront()

                ' Same rule as Case 0 (a equals b) on another figure. Case 4 repeats it with b
                ' from 20 to 50.
                ataib = 30 + 50 * Rnd()
                ataia = ataib

                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(153, 237)
                Label2.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))
            Case 4
                PictureBox7.Visible = True
                PictureBox7.BringToFront()

                ataib = 20 + 30 * Rnd()
                ataia = ataib

                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(153, 237)
                Label2.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))
            Case 5
                PictureBox8.Visible = True
                PictureBox8.BringToFront()

                ' Cases 5 and 6 share the rule a = 180 - b with b from 20 to 70, so a runs from
                ' 110 to 160; only the picture differs.
                ataib = 20 + 50 * Rnd()
                ataia = 180 - ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(153, 237)
                Label2.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))
            Case 6
                PictureBox9.Visible = True
                PictureBox9.BringToFront()

                ataib = 20 + 50 * Rnd()
                ataia = 180 - ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(153, 237)
                Label2.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))

            Case 7
                PictureBox10.Visible = True
                PictureBox10.BringToFront()

                ' a = b + c, ranging from 30 to 130; for example, b = 40 and c = 25 give 65.
                ataib = 20 + 50 * Rnd()
                ataiaa = 10 + 50 * Rnd()
                ataia = ataib + ataiaa
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(180, 157)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(175, 237)
                Label13.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))
            Case 8
                PictureBox11.Visible = True
                PictureBox11.BringToFront()

                ataib = 20 + 50 * Rnd()
                ataiaa = 90 + 50 * Rnd()
                ' a = c - b with c from 90 to 140 and b from 20 to 70, so a runs from 20 to 120.
                ataia = ataiaa - ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(30, 121)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(150, 265)
                Label13.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))
          
            Case 9
                PictureBox12.Visible = True
                PictureBox12.BringToFront()

                ataib = 20 + 50 * Rnd()
                ataiaa = 10 + 50 * Rnd()
                ' Same sum rule as Case 7, on a different figure.
                ataia = ataiaa + ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(150, 250)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(49, 129)
                Label13.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))
            Case 10
                PictureBox13.Visible = True
                PictureBox13.BringToFront()

                ataib = 20 + 50 * Rnd()
                ataiaa = 30 + 50 * Rnd()
                ' a = 180 - c - b; for example, b = 50 and c = 60 give 70. With b at most 70 and c
                ' at most 80, a stays at 30 or more.
                ataia = 180 - ataiaa - ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(100, 80)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(166, 253)
                Label13.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))

            Case 11
                PictureBox14.Visible = True
                PictureBox14.BringToFront()

                ' Here ∠c is asked and the answer is ataibb. Because b is drawn 10 to 30 above a,
                ' b - a runs from 10 to 30 and c = d + b - a lies between 30 and 70; for example,
                ' a = 20, b = 45 and d = 30 give 55.
                ataia = 10 + 20 * Rnd()
                ataib = ataia + 20 * Rnd() + 10
                ataiaa = 20 + 20 * Rnd()
                ataibb = ataiaa + ataib - ataia

                Label2.Text = "∠a=" & LTrim(Str(ataia)) & "°"
                Label2.Location = New Point(107, 78)
                Label2.BringToFront()
                Label13.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label13.Location = New Point(55, 141)
                Label13.BringToFront()
                Label16.Text = "∠d=" & LTrim(Str(ataiaa)) & "°"
                Label16.Location = New Point(118, 259)
                Label16.BringToFront()
                Label3.Text = "∠c="
                Label15.Text = "∠a=" & LTrim(Str(ataia)) & "°，∠b=" & LTrim(Str(ataib)) & "°，∠d=" & LTrim(Str(ataiaa)) & "°のとき，∠cの値を答えなさい"
                scmoji = Trim(Str(ataibb))

            Case 12
                PictureBox15.Visible = True
                PictureBox15.BringToFront()

                ataib = 20 + 40 * Rnd()
                ataiaa = 10 + 50 * Rnd()
                ' a = 180 - c - b with b from 20 to 60 and c from 10 to 60, so a runs from 60 to
                ' 150.
                ataia = 180 - ataiaa - ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(91, 195)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(175, 253)
                Label13.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))

            Case 13
                PictureBox16.Visible = True
                PictureBox16.BringToFront()

                ataib = 20 + 40 * Rnd()
                ataiaa = 10 + 50 * Rnd()
                ' a = b + c, ranging from 30 to 120.
                ataia = ataiaa + ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(49, 250)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(175, 85)
                Label13.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "°のとき，∠aの値を答えなさい。"
                scmoji = Trim(Str(ataia))

            Case 14
                PictureBox17.Visible = True
                PictureBox17.BringToFront()

                ataib = 20 + 30 * Rnd()
                ataiaa = 20 + 30 * Rnd()
                ataibb = 20 + 30 * Rnd()
                ' a = b + c + d with each from 20 to 50, so a runs from 60 to 150.
                ataia = ataiaa + ataibb + ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(48, 258)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(70, 85)
                Label13.BringToFront()
                Label16.Text = "∠d=" & LTrim(Str(ataibb)) & "°"
                Label16.Location = New Point(170, 258)
                Label16.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "°，∠d=" & LTrim(Str(ataibb)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))

            Case 15
                PictureBox18.Visible = True
                PictureBox18.BringToFront()

                ataib = 20 + 30 * Rnd()
                ataiaa = 20 + 30 * Rnd()
                ataibb = 20 + 30 * Rnd()
                ' a = c + d - b with each drawn from 20 to 50; for example, c = 40, d = 35 and b =
                ' 30 give 45.
                ataia = ataiaa + ataibb - ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(180, 141)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(48, 255)
                Label13.BringToFront()
                Label16.Text = "∠d=" & LTrim(Str(ataibb)) & "°"
                Label16.Location = New Point(175, 256)
                Label16.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "°，∠d=" & LTrim(Str(ataibb)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))

            Case 16
                PictureBox19.Visible = True
                PictureBox19.BringToFront()

                ' Drawing 0 to 15 and then doubling makes a an even number from 10 to 40, so b =
                ' (180 - a) / 2 is always whole; for example, a = 24 gives b = 78. Here the answer
                ' is ∠b.
                ataia = 15 * Rnd
                ataia = 10 + 2 * ataia
                ataib = (180 - ataia) / 2
                Label2.Text = "∠a=" & LTrim(Str(ataia)) & "°"
                Label2.Location = New Point(125, 165)
                Label2.BringToFront()
                Label3.Text = "∠b="
                Label15.Text = "∠a=" & LTrim(Str(ataia)) & "°のとき，∠bの値を答えなさい。（二等辺三角形）"
                scmoji = LTrim(Str(ataib))

            Case 17
                PictureBox20.Visible = True
                PictureBox20.BringToFront()

                ataib = 100 + 50 * Rnd()
                ' a = 2b - 180 with b from 100 to 150, so a runs from 20 to 120; for example, b =
                ' 130 gives 80.
                ataia = ataib * 2 - 180
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(90, 265)
                Label2.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°のとき，∠aの値を答えなさい。"
                scmoji = LTrim(Str(ataia))
            Case 18
                PictureBox21.Visible = True
                PictureBox21.BringToFront()

                ataib = 50 + 30 * Rnd()
                ataiaa = 40 + 30 * Rnd()
                ataibb = 50 + 30 * Rnd()

                ' a = 180 + c - d - b, which these ranges keep between 60 and 150; for example, b
                ' = 60, c = 50 and d = 70 give 100.
                ataia = 180 + (ataiaa) - ataibb - ataib
                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(69, 261)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(170, 226)
                Label13.BringToFront()
                Label16.Text = "∠d=" & LTrim(Str(ataibb)) & "°"
                Label16.Location = New Point(170, 90)
                Label16.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "°，∠d=" & LTrim(Str(ataibb)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))
            Case Else
                PictureBox22.Visible = True
                PictureBox22.BringToFront()

                ataib = 80 + 30 * Rnd()
                ataiaa = 90 + 30 * Rnd()
                ataibb = 100 + 20 * Rnd()
                ataiaf = 90 + 20 * Rnd()

                ' a is 540, the interior angle sum of a pentagon, minus the four given angles.
                ' Those sum to 360 to 460, so a runs from 80 to 180; for example, 90 + 100 + 110 +
                ' 100 = 400 gives 140.
                ataia = 540 - ataiaa - ataibb - ataib - ataiaf

                Label2.Text = "∠b=" & LTrim(Str(ataib)) & "°"
                Label2.Location = New Point(30, 248)
                Label2.BringToFront()
                Label13.Text = "∠c=" & LTrim(Str(ataiaa)) & "°"
                Label13.Location = New Point(165, 263)
                Label13.BringToFront()
                Label16.Text = "∠d=" & LTrim(Str(ataibb)) & "°"
                Label16.Location = New Point(125, 161)
                Label16.BringToFront()
                Label18.Text = "∠e=" & LTrim(Str(ataiaf)) & "°"
                Label18.Location = New Point(117, 68)
                Label18.BringToFront()
                Label3.Text = "∠a="
                Label15.Text = "∠b=" & LTrim(Str(ataib)) & "°，∠c=" & LTrim(Str(ataiaa)) & "°，" & "  ∠d=" & LTrim(Str(ataibb)) & "°，∠e=" & LTrim(Str(ataiaf)) & "°のとき，∠aの値を答えなさい"
                scmoji = Trim(Str(ataia))


        End Select
        ' Input and prompts are reset after every case so the user can type straight away.
        TextBox1.Clear()
        TextBox1.Focus()

        Label4.Text = ""
        Label5.ForeColor = Color.DarkGreen
        Label5.Text = "答えを入力し解答をクリックして下さい"
        Label12.ForeColor = Color.DarkGreen
        Label12.Text = "  もしくは「Alt」＋「k」キーを押して下さい"

    End Sub
    ''' <summary>
    ''' Hides all twenty figure boxes, PictureBox3 to PictureBox22, so after question exactly one is
    ''' visible. seitouhandan relies on that visibility to choose which form to open.
    ''' </summary>
    Public Sub picclear()

        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False
        PictureBox11.Visible = False
        PictureBox12.Visible = False
        PictureBox13.Visible = False
        PictureBox14.Visible = False
        PictureBox15.Visible = False
        PictureBox16.Visible = False
        PictureBox17.Visible = False
        PictureBox18.Visible = False
        PictureBox19.Visible = False
        PictureBox20.Visible = False
        PictureBox21.Visible = False
        PictureBox22.Visible = False

    End Sub
End Class
