''' <summary>
''' Runs a drill in multiplying two monomials in a and b. question builds a random problem, shows
''' it, and stores the expected product as text. seitouhandan then compares the typed answer with
''' that text character for character. The handankai flag links the two: question sets it to 0 so
''' that one correct answer can be counted, and a correct answer sets it back to 1. The question,
''' correct and wrong counts last for the life of the form. Together with the thresholds read from
''' Form43, they decide when Form30, Form31, Form32 or Form104 is shown.
''' </summary>
Public Class Form24

    ''' <summary>
    ''' Coefficients of the first and second factor; question keeps each between -10 and 10 and
    ''' never 0.
    ''' </summary>
    Private ataia As Integer
    Private ataib As Integer
    ''' <summary>
    ''' Exponents of a (ataiaa, ataibb) and of b (ataiaf, ataibf) in the first and second factor,
    ''' each 0 to 2.
    ''' </summary>
    Private ataiaa As Integer
    Private ataibb As Integer
    Private ataiaf As Integer
    Private ataibf As Integer
    ''' <summary>
    ''' sa, sb and sc hold the text of the first factor, the second factor and the whole problem.
    ''' scmoji is the expected answer, which kotae must equal exactly.
    ''' </summary>
    Private sa As String
    Private sb As String
    Private saa As String
    Private sbb As String
    Private sc As String
    Private scmoji As String
    Private kotae As String
    ''' <summary>
    ''' Coefficient, exponent of a and exponent of b of the product.
    ''' </summary>
    Private seitou As Integer
    Private seitoua As Integer
    Private seitoub As Integer
    ''' <summary>
    ''' Questions asked, correct answers and wrong tries; only the constructor sets them back to 0,
    ''' so they add up across every question.
    ''' </summary>
    Private mondaisu As Integer
    Private marusu As Integer
    Private matigaisu As Integer
    ''' <summary>
    ''' 0 while the current question waits for a correct answer, 1 otherwise; seitouhandan judges
    ''' only at 0.
    ''' </summary>
    Private handankai As Integer
    ''' <summary>
    ''' Correct-answer counts at which the award forms are shown, parsed from Form43's text boxes.
    ''' </summary>
    Private marusuti1 As Integer
    Private marusuti2 As Integer
    Private marusuti3 As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        question()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        seitouhandan()

    End Sub
    ''' <summary>
    ''' Enter submits like Button2. F1 to F6 add ² to ⁷ in that order, the same characters the
    ''' superscript buttons add; AppendText always adds at the end of the text, not at the caret.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            seitouhandan()
        End If

        If e.KeyCode = Keys.F1 Then
            TextBox1.Focus()
            TextBox1.AppendText("²")
        End If

        If e.KeyCode = Keys.F2 Then
            TextBox1.Focus()
            TextBox1.AppendText("³")
        End If

        If e.KeyCode = Keys.F3 Then
            TextBox1.Focus()
            TextBox1.AppendText("⁴")
        End If

        If e.KeyCode = Keys.F4 Then
            TextBox1.Focus()
            TextBox1.AppendText("⁵")
        End If

        If e.KeyCode = Keys.F5 Then
            TextBox1.Focus()
            TextBox1.AppendText("⁶")
        End If

        If e.KeyCode = Keys.F6 Then
            TextBox1.Focus()
            TextBox1.AppendText("⁷")
        End If

    End Sub
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        Randomize()

        Label4.Text = ""
        Label2.Text = ""
        Label5.ForeColor = Color.DarkGreen
        Label5.Text = "問題をクリックして下さい"

        ' With the counters at 0 and handankai at 1, a submission made before the first question
        ' gets only the length check.
        mondaisu = 0
        marusu = 0
        matigaisu = 0
        handankai = 1 '問題を出すまでは判定しない
        Label7.Text = ""
        Label9.Text = ""
        Label11.Text = ""
        Label12.Text = ""

        '++++++++++++++++++++++++++++++++++++++++++

        Form43.TextBox1.Text = "30"
        Form43.TextBox2.Text = "40"
        Form43.TextBox3.Text = "50"

        ' Val turns the text into a number and gives 0 for text without leading digits.
        ' seitouhandan parses these boxes again for each answer, so later edits on Form43 take
        ' effect.
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)

        '+++++++++++++++++++++++++++++++++++++++++++++
    End Sub
    ''' <summary>
    ''' Buttons 3, 4, 5, 8, 7 and 6 add ² to ⁷ in that order, mirroring F1 to F6. Focus goes back to
    ''' the text box first, so typing can continue after a click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox1.Focus()
        TextBox1.AppendText("²")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1.Focus()
        TextBox1.AppendText("³")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox1.Focus()
        TextBox1.AppendText("⁴")
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox1.Focus()
        TextBox1.AppendText("⁵")
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TextBox1.Focus()
        TextBox1.AppendText("⁶")
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TextBox1.Focus()
        TextBox1.AppendText("⁷")
    End Sub
    ''' <summary>
    ''' Judges the typed answer against scmoji, updates the counters and labels, and opens the award
    ''' or warning forms.
    ''' </summary>
    Public Sub seitouhandan()

        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)

        kotae = TextBox1.Text      'キーボードで入力した答えを呼び出し、代入する

        ' An answer of 11 or more characters is refused before judging: no counter changes and
        ' handankai keeps its value, so the same question can still be answered.
        If Len(kotae) >= 11 Then
            Label5.ForeColor = Color.Red
            Label5.Text = "しっかり考えて入力しなさい！"
            Label12.Text = ""
            MessageBox.Show("遊んではだめです。しっかりやりなさい！")
            Beep()
            Exit Sub
        End If

        ' At 1 (no question yet, or the current one already solved) nothing is judged, so pressing
        ' Enter twice cannot count one question twice.
        If handankai = 0 Then
            ' Plain string equality. For (-3a)×2a²b only -6a³b is accepted; spaces, b before a, or
            ' a written coefficient of 1 all count as wrong.
            If kotae = scmoji Then   '正答とキーボードで入力した答えが一致している場合
                Label4.ForeColor = Color.Fuchsia
                Label4.Text = "正解"
                Label5.ForeColor = Color.DarkGreen
                Label5.Text = "問題をクリックして下さい"
                Label12.ForeColor = Color.DarkGreen
                Label12.Text = "　もしくは「Alt」＋「m」キーを押して下さい"
                marusu = marusu + 1
                Label9.Text = Str(marusu)
                handankai = 1

                '問題クリックボタンにフォーカス移動処理
                Button1.Focus() 'ボタンにフォーカス設定

                ' mondaisu = marusu holds only while no question has been skipped, because
                ' question raises mondaisu even if the previous question was never solved. Wrong
                ' tries do not raise mondaisu, so matigaisu is checked separately. With the
                ' defaults, a 30th correct answer with no wrong tries shows Form32.
                If marusu = marusuti1 And mondaisu = marusu And matigaisu = 0 Then
                    Form32.Show()
                    Form32.Focus()

                End If

                ' At the second threshold up to two wrong tries are allowed; at the third, none.
                If marusu = marusuti2 And mondaisu = marusu And matigaisu <= 2 Then
                    Form31.Show()
                    Form31.Focus()

                End If

                If marusu = marusuti3 And mondaisu = marusu And matigaisu = 0 Then
                    Form30.Show()
                    Form30.Focus()

                End If

            Else
                ' Submitting an empty box is not counted as wrong; only the focus is set.
                If TextBox1.Text <> "" Then
                    'テキストボックス（答え）を空にしないと、前回の内容が残る
                    Label4.ForeColor = Color.Red
                    Label4.Text = "間違い"
                    Label5.ForeColor = Color.Red
                    Label5.Text = "答えを入れ直して下さい"
                    Label12.Text = ""
                    TextBox1.Clear()

                    TextBox1.Focus() 'フォーカス設定

                    matigaisu = matigaisu + 1
                    Label11.Text = Str(matigaisu)

                    ' The test is equality, so Form104 opens only on exactly the sixth wrong try
                    ' of the session.
                    If matigaisu = 6 Then
                        Form104.Show()
                        Form104.Focus()
                        Form104.TopMost = True

                    End If

                End If


                TextBox1.Focus() 'フォーカス設定

            End If

        End If

    End Sub

    ''' <summary>
    ''' Makes a new problem from random coefficients and exponents, shows it in Label2, and builds
    ''' scmoji in the same notation the student must type.
    ''' </summary>
    Public Sub question()
        ' Judging is opened, and the question count rises even if the previous question was never
        ' solved.
        handankai = 0
        mondaisu = mondaisu + 1
        Label7.Text = Str(mondaisu)
        Label4.Text = ""

        Randomize()
        ' Assigning Rnd()*20-10 to an Integer rounds it to a whole number from -10 to 10. Zero is
        ' replaced by 2, so 2 comes up more often than the other coefficients.
        ataia = Rnd() * 20 - 10
        If ataia = 0 Then ataia = 2
        ' Rnd()*2 rounds to an exponent of 0, 1 or 2. Each product exponent is therefore 0 to 4.
        ataiaa = Rnd() * 2
        ataiaf = Rnd() * 2

        ataib = Rnd() * 20 - 10
        If ataib = 0 Then ataib = 2
        ataibb = Rnd() * 2
        ataibf = Rnd() * 2

        ' If all four exponents were 0, both factors would be plain numbers, so a² and a are
        ' forced; for example, 3×(-2) becomes 3a²×(-2a).
        If ataiaa = 0 And ataibb = 0 And ataiaf = 0 And ataibf = 0 Then
            ataiaa = 2
            ataibb = 1
        End If

        ' A coefficient of ±1 is not printed, so a factor with no variables would show as blank or
        ' "(-)". A variable is added instead: a or b for +1, b or a for -1.
        If ataia = 1 And ataiaa = 0 And ataiaf = 0 Then ataiaa = 1
        If ataib = 1 And ataibb = 0 And ataibf = 0 Then ataibf = 1

        If ataia = -1 And ataiaa = 0 And ataiaf = 0 Then ataiaf = 1
        If ataib = -1 And ataibb = 0 And ataibf = 0 Then ataibb = 1

        ' A coefficient above 1 is printed without Str's leading space, and 1 is omitted. For -1
        ' the factor opens with "(-", and below -1 with "(" and the number; a negative factor is
        ' closed with ")" after its variables. a always comes before b, and exponent 2 is shown as
        ' ². For example, -3 with ataiaa 1 and ataiaf 0 gives "(-3a)".
        Select Case ataia
            Case Is > 1

                sa = LTrim(Str(ataia))




                Select Case ataiaa
                    Case 0
                        sa = sa
                    Case 1

                        sa = sa + "a"
                    Case 2
                        sa = sa + "a" + "²"

                End Select


                Select Case ataiaf
                    Case 0
                        sa = sa
                    Case 1
                        sa = sa + "b"
                    Case 2
                        sa = sa + "b" + "²"

                End Select

            Case 1
                sa = ""
                Select Case ataiaa
                    Case 0
                        sa = sa
                    Case 1
                        sa = sa + "a"
                    Case 2
                        sa = sa + "a" + "²"
                End Select


                Select Case ataiaf
                    Case 0
                        sa = sa
                    Case 1
                        sa = sa + "b"
                    Case 2
                        sa = sa + "b" + "²"
                End Select

            Case -1
                sa = "(-"

                Select Case ataiaa
                    Case 0
                        sa = sa
                    Case 1
                        sa = sa + "a"
                    Case 2
                        sa = sa + "a" + "²"
                End Select


                Select Case ataiaf
                    Case 0
                        sa = sa
                    Case 1
                        sa = sa + "b"
                    Case 2
                        sa = sa + "b" + "²"
                End Select
                sa = sa & ")"

            Case Is < -1
                sa = "(" + LTrim(Str(ataia))

                Select Case ataiaa
                    Case 0
                        sa = sa
                    Case 1
                        sa = sa + "a"
                    Case 2
                        sa = sa + "a" + "²"
                End Select


                Select Case ataiaf
                    Case 0
                        sa = sa
                    Case 1
                        sa = sa + "b"
                    Case 2
                        sa = sa + "b" + "²"
                End Select
                sa = sa & ")"


        End Select

        ' The second factor follows the same rules using ataib, ataibb and ataibf.
        Select Case ataib
            Case Is > 1

                sb = LTrim(Str(ataib))

                Select Case ataibb
                    Case 0
                        sb = sb
                    Case 1

                        sb = sb + "a"
                    Case 2
                        sb = sb + "a" + "²"

                End Select


                Select Case ataibf
                    Case 0
                        sb = sb
                    Case 1
                        sb = sb + "b"
                    Case 2
                        sb = sb + "b" + "²"

                End Select

            Case 1
                sb = ""
                Select Case ataibb
                    Case 0
                        sb = sb
                    Case 1
                        sb = sb + "a"
                    Case 2
                        sb = sb + "a" + "²"
                End Select


                Select Case ataibf
                    Case 0
                        sb = sb
                    Case 1
                        sb = sb + "b"
                    Case 2
                        sb = sb + "b" + "²"
                End Select

            Case -1
                sb = "(-"

                Select Case ataibb
                    Case 0
                        sb = sb
                    Case 1
                        sb = sb + "a"
                    Case 2
                        sb = sb + "a" + "²"
                End Select


                Select Case ataibf
                    Case 0
                        sb = sb
                    Case 1
                        sb = sb + "b"
                    Case 2
                        sb = sb + "b" + "²"
                End Select
                sb = sb & ")"

            Case Is < -1
                sb = "(" + LTrim(Str(ataib))

                Select Case ataibb
                    Case 0
                        sb = sb
                    Case 1
                        sb = sb + "a"
                    Case 2
                        sb = sb + "a" + "²"
                End Select


                Select Case ataibf
                    Case 0
                        sb = sb
                    Case 1
                        sb = sb + "b"
                    Case 2
                        sb = sb + "b" + "²"
                End Select
                sb = sb & ")"


        End Select
        ' For example, "(-3a)" and "2a²b" give "(-3a)×2a²b".
        sc = sa + "×" + sb

        ' Coefficients are multiplied and exponents added. Neither coefficient is 0, so seitou is
        ' never 0 and one case below always applies. For the example: seitou -6, seitoua 1+2=3,
        ' seitoub 0+1=1.
        seitou = ataia * ataib
        seitoua = ataiaa + ataibb
        seitoub = ataiaf + ataibf


        ' 1 is omitted and -1 becomes a bare minus. Str writes negatives with no leading space, so
        ' -6, a³ and b give "-6a³b".
        Select Case seitou
            Case Is > 1
                scmoji = LTrim(Str(seitou))
            Case 1
                scmoji = ""
            Case -1
                scmoji = "-"
            Case Is < -1
                scmoji = Str(seitou)
        End Select


        Select Case seitoua
            Case 0
                scmoji = scmoji
            Case 1

                scmoji = scmoji + "a"
            Case 2
                scmoji = scmoji + "a" + "²"
            Case 3
                scmoji = scmoji + "a" + "³"
            Case 4
                scmoji = scmoji + "a" + "⁴"
            Case 5
                scmoji = scmoji + "a" + "⁵"
            Case 6
                scmoji = scmoji + "a" + "⁶"
            Case 7
                scmoji = scmoji + "a" + "⁷"
        End Select


        Select Case seitoub
            Case 0
                scmoji = scmoji
            Case 1
                scmoji = scmoji + "b"
            Case 2
                scmoji = scmoji + "b" + "²"
            Case 3
                scmoji = scmoji + "b" + "³"
            Case 4
                scmoji = scmoji + "b" + "⁴"
            Case 5
                scmoji = scmoji + "b" + "⁵"
            Case 6
                scmoji = scmoji + "b" + "⁶"
            Case 7
                scmoji = scmoji + "b" + "⁷"
        End Select

        ' Clearing the box and setting the prompts only after scmoji is built means the old answer
        ' text can't be judged against the new question.
        Label2.Text = sc
        TextBox1.Clear()    'テキストボックス（答え）を空にしないと、前回の内容が残る

        TextBox1.Focus() 'フォーカス設定
        Label4.Text = ""
        Label5.ForeColor = Color.DarkGreen
        Label5.Text = "答えを入力し解答をクリックして下さい"
        Label12.ForeColor = Color.DarkGreen
        Label12.Text = "  もしくは「Alt」＋「k」キーを押して下さい"
    End Sub

End Class
