''' <summary>
''' Generates random signed-integer arithmetic drills and checks typed answers, keeping running
''' counts of questions asked, correct answers and wrong answers. question picks a problem type from
''' the two check boxes and fills shared fields: the expression text, the integer answer and one or
''' two accepted answer strings. It then opens judging by setting handankai to 0. seitouhandan is
''' reached from Button2 or Enter in TextBox1; it compares the input with those strings and closes
''' judging after a correct answer. Because the constructor starts handankai at 1, nothing is scored
''' until a question is issued, and thresholds read from Form43 decide when Form32, Form31 or Form30
''' appears.
''' </summary>
Public Class Form60
    ''' <summary>
    ''' ataia, ataib, ataiaa and ataibb hold the random operands of the current question. Each draw
    ''' of Rnd()*20-10 is rounded on assignment to an Integer, giving -10 to 10.
    ''' </summary>
    Dim ataia As Integer
    Dim ataib As Integer
    Dim ataiaa As Integer
    Dim ataibb As Integer
    Dim ataiaf As Integer
    Dim ataibf As Integer
    ''' <summary>
    ''' syurui picks which problem type question builds; it is written and read only inside
    ''' question.
    ''' </summary>
    Dim syurui As Integer
    ''' <summary>
    ''' sa, sb, saa and sbb hold operand texts, and sc holds the full expression shown in Label2.
    ''' </summary>
    Dim sa As String
    Dim sb As String
    Dim saa As String
    Dim sbb As String
    Dim sc As String
    ''' <summary>
    ''' scmoji and scmoji2 are the accepted answer strings; they differ only for positive answers,
    ''' where scmoji2 carries a leading "+".
    ''' </summary>
    Dim scmoji As String
    Dim scmoji2 As String
    Dim kotae As String
    ''' <summary>
    ''' seitou holds the integer answer of the current question.
    ''' </summary>
    Dim seitou As Integer
    Dim seitoua As Integer
    Dim seitoub As Integer
    ''' <summary>
    ''' mondaisu counts questions issued, marusu correct answers and matigaisu wrong tries; all
    ''' three only grow for the life of the form.
    ''' </summary>
    Dim mondaisu As Integer
    Dim marusu As Integer
    Dim matigaisu As Integer
    ''' <summary>
    ''' handankai is 0 while a question is open for judging and 1 otherwise; seitouhandan scores
    ''' input only when it is 0.
    ''' </summary>
    Dim handankai As Integer
    ''' <summary>
    ''' marusuti1 to marusuti3 are correct-answer counts at which a reward form is shown.
    ''' </summary>
    Dim marusuti1 As Integer
    Dim marusuti2 As Integer
    Dim marusuti3 As Integer

    ''' <summary>
    ''' Every press counts as a new question. If it is pressed before the current question is
    ''' answered correctly, mondaisu stays ahead of marusu, which rules out the reward forms for the
    ''' rest of the session.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call question()
    End Sub

    ''' <summary>
    ''' Runs the same judgment as pressing Enter in TextBox1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call seitouhandan()
    End Sub

    'テキストボックスでキーが押された時
    Private Sub TextBox1_KeyDown(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyEventArgs) _
            Handles TextBox1.KeyDown
        ' Enter submits the answer without leaving the text box.
        If e.KeyCode = Keys.Enter Then
            Call seitouhandan()
        End If
    End Sub

    ''' <summary>
    ''' Sets up the form after the designer code: clears the result labels, zeros the counters,
    ''' checks the first problem set and writes default thresholds into Form43.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは設計者で必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Randomize()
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

        ' 基本をチェックする
        CheckBox1.CheckState = CheckState.Checked
        ' 条件設定
        Form43.TextBox1.Text = "20"
        ' Writing Form43's boxes here applies the defaults each time this form is created;
        ' seitouhandan re-reads them, so later edits on Form43 take effect.
        Form43.TextBox2.Text = "30"
        Form43.TextBox3.Text = "40"
        ' Val returns 0 for non-numeric or blank text. A threshold of 0 can never equal marusu
        ' after a correct answer, so that reward is effectively turned off.
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)

    End Sub

    ' 正答判断
    Public Sub seitouhandan()
        ' Thresholds are re-read before every judgment so that changes made on Form43 during a
        ' drill apply at once.
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)
        kotae = TextBox1.Text          ' 回答を変数に読み込み
        ' Lenは、文字列の長さを調べる。
        If Len(kotae) >= 11 Then       ' 10がけた以上なら
            ' This branch runs before handankai is tested, so overlong input is rejected even when
            ' no question is open. It changes no counter.
            Label5.ForeColor = Color.Red
            Label5.Text = "しっかり考えて入力しなさい！"
            Label12.Text = ""
            MessageBox.Show("遊んではだめです。しっかりやりなさい！")
            Beep()
        ElseIf handankai = 0 Then
            ' 正答のときの処理
            If kotae = scmoji Or kotae = scmoji2 Then
                Label4.ForeColor = Color.Fuchsia
                Label4.Text = "正解"
                Label5.ForeColor = Color.DarkGreen
                Label5.Text = "問題をクリックして下さい"
                Label12.ForeColor = Color.DarkGreen
                Label12.Text = "　もしくは「Alt」＋「m」キーを押して下さい"

                ' Setting handankai to 1 right after counting stops repeated Enter presses from
                ' scoring the same question twice, so marusu never exceeds mondaisu.
                marusu = marusu + 1
                Label9.Text = Str(marusu)
                handankai = 1
                Button1.Focus()

                ' mondaisu = marusu holds only if every issued question was eventually answered
                ' correctly, while matigaisu limits the wrong tries along the way. The equality
                ' tests make each reward fire once at the exact count; with the default 20, the
                ' 20th correct answer with no mistakes shows Form32.
                If marusu = marusuti1 And mondaisu = marusu And matigaisu = 0 Then
                    Form32.Show()
                    Form32.Focus()
                End If

                ' This threshold tolerates up to two wrong tries, whereas the other two require
                ' none.
                If marusu = marusuti2 And mondaisu = marusu And matigaisu <= 2 Then
                    Form31.Show()
                    Form31.Focus()
                End If

                If marusu = marusuti3 And mondaisu = marusu And matigaisu = 0 Then
                    Form30.Show()
                    Form30.Focus()
                End If

            Else

                ' 間違いのときの処理
                If TextBox1.Text <> "" Then
                    Label4.ForeColor = Color.Red
                    Label4.Text = "間違い"
                    Label5.ForeColor = Color.Red
                    Label5.Text = "答えを入れ直して下さい"
                    Label12.Text = ""
                    TextBox1.Clear()
                    TextBox1.Focus()
                    ' Each wrong try raises matigaisu, which the reward checks read. handankai
                    ' stays 0, so the same question can be retried.
                    matigaisu = matigaisu + 1
                    Label11.Text = Str(matigaisu)
                End If
                TextBox1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens a new question: counts it, chooses a problem type, fills the operand, expression and
    ''' answer fields for that type, then shows the expression and resets the prompts.
    ''' </summary>
    Sub question()
        ' Opening judging here means the next seitouhandan call scores against the answer fields
        ' set below.
        handankai = 0
        mondaisu = mondaisu + 1
        Label7.Text = Str(mondaisu)
        Label4.Text = ""   ' 前回の答えを消す
        Randomize()        ' 乱数を初期化する
        ' If both boxes are cleared, CheckBox1 is rechecked so that a problem set is always in
        ' use.
        If CheckBox1.Checked = False And CheckBox2.Checked = False Then
            CheckBox1.CheckState = CheckState.Checked
        End If
        ' Rnd()*6 rounds to 0..6 and Rnd()*7+7 to 7..14. When both boxes are checked, the last
        ' assignment wins with 0..14. The end values of each range come up about half as often as
        ' the others, because they get only half a rounding interval.
        If CheckBox1.Checked = True Then
            syurui = Rnd() * 6
        End If
        If CheckBox2.Checked = True Then
            syurui = Rnd() * 7 + 7
        End If
        If CheckBox1.Checked = True And CheckBox2.Checked = True Then
            syurui = Rnd() * 14
        End If

        Select Case syurui
            Case 0       ' 1 問題の難しさ　ラベルの色を変える？
                ' たし算 1 マイナス マイナス　マイナス
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                seitou = ataia + ataib
                ' Positive operands show as "(+n)", negatives as "(-n)" and zero bare, so signs
                ' never run into the operator. LTrim strips the space Str puts before non-negative
                ' numbers. For example, 3 and -4 give "(+3)+(-4)" with answer "-1".
                Select Case ataia
                    Case Is > 0
                        sa = "(+" + LTrim(Str(ataia)) + ")"
                    Case 0
                        sa = "0"
                    Case Else
                        sa = "(" + LTrim(Str(ataia)) + ")"
                End Select

                Select Case ataib
                    Case Is > 0
                        sb = "(+" + LTrim(Str(ataib)) + ")"
                    Case 0
                        sb = "0"
                    Case Else
                        sb = "(" + LTrim(Str(ataib)) + ")"
                End Select
                sc = sa + "+" + sb
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If
            Case 1　　 '' 1 問題の難しさ　ラベルの色を変える？
                ' 引き算 1マイナス マイナス マイナス
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                ' Example: -2 and -5 give "(-2)-(-5)" with answer 3, accepted as "3" or "+3".
                seitou = ataia - ataib
                Select Case ataia
                    Case Is > 0
                        sa = "(+" + LTrim(Str(ataia)) + ")"
                    Case 0
                        sa = "0"
                    Case Else
                        sa = "(" + LTrim(Str(ataia)) + ")"
                End Select

                Select Case ataib
                    Case Is > 0
                        sb = "(+" + LTrim(Str(ataib)) + ")"
                    Case 0
                        sb = "0"
                    Case Else
                        sb = "(" + LTrim(Str(ataib)) + ")"
                End Select
                sc = sa + "-" + sb
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 2          ''　3 問題の難しさ　ラベルの色を変える？①①
                ' たし算 2
                ataia = Rnd() * 40 - 20
                ataib = Rnd() * 40 - 20
                seitou = ataia + ataib
                ' This set shows the first operand bare and lets the second carry its own sign,
                ' adding "+" when it is 0 or positive. For example, -15 and 7 give "-15+7", and
                ' -15 and -7 give "-15-7".
                sa = LTrim(Str(ataia))
                sb = LTrim(Str(ataib))
                If ataib >= 0 Then
                    sb = "+" + sb
                End If
                sc = sa + sb
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 3         ''　1 問題の難しさ　ラベルの色を変える？
                ' かけ算 1　マイナスのための×
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                seitou = ataia * ataib
                Select Case ataia
                    Case Is > 0
                        sa = "(+" + LTrim(Str(ataia)) + ")"
                    Case 0
                        sa = "0"
                    Case Else
                        sa = "(" + LTrim(Str(ataia)) + ")"
                End Select

                Select Case ataib
                    Case Is > 0
                        sb = "(+" + LTrim(Str(ataib)) + ")"
                    Case 0
                        sb = "0"
                    Case Else
                        sb = "(" + LTrim(Str(ataib)) + ")"
                End Select
                sc = sa + "×" + sb
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 4   ''5 問題の難しさ　ラベルの色を変える？
                ' わり算 1　マイナスのための×
                ataia = Rnd() * 20 - 10
                ' A zero divisor is replaced by 2, so no question divides by zero; as a result, 2
                ' comes up as the divisor more often than other values.
                If ataia = 0 Then         ' 0が一本の割合を下げる
                    ataia = 2
                End If
                ' The quotient is drawn first and multiplied back, so the dividend is an exact
                ' multiple and the answer is an integer. For example, divisor -3 with quotient 4
                ' gives "(-12)÷(-3)" with answer 4.
                seitou = Rnd() * 20 - 10
                ataib = seitou * ataia
                Select Case ataia
                    Case Is > 0
                        sa = "(+" + LTrim(Str(ataia)) + ")"
                    Case 0
                        sa = "0"
                    Case Else
                        sa = "(" + LTrim(Str(ataia)) + ")"
                End Select
                Select Case ataib
                    Case Is > 0
                        sb = "(+" + LTrim(Str(ataib)) + ")"
                    Case 0
                        sb = "0"
                    Case Else
                        sb = "(" + LTrim(Str(ataib)) + ")"
                End Select
                sc = sb + "÷" + sa
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 5
                ' 平方②マイナス 2
                ataia = Rnd() * 20 - 10
                seitou = ataia * ataia
                ' A negative base is wrapped in parentheses so the square covers the sign: -3
                ' shows "(-3)²" with answer 9, while 3 shows "3²".
                Select Case ataia
                    Case Is > 0
                        sa = LTrim(Str(ataia)) + "²"
                    Case 0
                        sa = "0²"
                    Case Else
                        sa = "(" + LTrim(Str(ataia)) + ")²"
                End Select
                sc = sa
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 6
                ' 立方⑥　マイナス
                ataia = Rnd() * 20 - 10
                ' Example: -2 shows "(-2)³" with answer -8, which is accepted only as "-8".
                seitou = ataia * ataia * ataia
                Select Case ataia
                    Case Is > 0
                        sa = LTrim(Str(ataia)) + "³"
                    Case 0
                        sa = "0³"
                    Case Else
                        sa = "(" + LTrim(Str(ataia)) + ")³"
                End Select
                sc = sa
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If
            Case 7   ' 1 問題の難しさ　ラベルの色を変える？
                'たしかけ算 ① マイナスのための　+
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                ataiaa = Rnd() * 20 - 10
                ' The displayed "a+b×c" relies on multiplication binding first, matching this
                ' formula. For example, 2, -3 and -4 show "2-3×(-4)" with answer 14.
                seitou = ataia + ataib * ataiaa
                sa = LTrim(Str(ataia))
                sb = LTrim(Str(ataib))
                If ataib >= 0 Then
                    sb = "+" + sb
                End If
                Select Case ataiaa
                    Case Is > 0
                        saa = LTrim(Str(ataiaa))
                    Case 0
                        saa = "0"
                    Case Else
                        saa = "(" + LTrim(Str(ataiaa)) + ")"
                End Select
                sc = sa + sb + "×" + saa
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 8   ' 1 問題の難しさ　ラベルの色を変える？
                ' たしわり算
                ataia = Rnd() * 20 - 10
                ataiaa = Rnd() * 20 - 10
                If ataiaa = 0 Then  ' 0が一本の割合を下げる
                    ataiaa = 2
                End If
                ataibb = Rnd() * 20 - 10
                ' The dividend is built as a multiple of the nonzero divisor, so the floating
                ' division ataib / ataiaa is exact before the sum is stored as an Integer. For
                ' example, 5, divisor -2 and quotient 3 give "5-6÷(-2)" with answer 8.
                ataib = ataiaa * ataibb
                seitou = ataia + ataib / ataiaa
                sa = LTrim(Str(ataia))
                sb = LTrim(Str(ataib))
                If ataib >= 0 Then
                    sb = "+" + sb
                End If
                Select Case ataiaa
                    Case Is > 0
                        saa = LTrim(Str(ataiaa))
                    Case 0
                        saa = "0"
                    Case Else
                        saa = "(" + LTrim(Str(ataiaa)) + ")"
                End Select
                sc = sa + sb + "÷" + saa
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 9 ' 1 問題の難しさ　ラベルの色を変える？
                ' たしかけ算②
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                ataiaa = Rnd() * 20 - 10
                ataibb = Rnd() * 20 - 10
                ' The first factor is shown bare, so a negative one reads as a leading minus,
                ' while the others get parentheses. For example, 2, -3, 4 and 5 give "2×(-3)+4×5"
                ' with answer 14.
                seitou = ataia * ataib + ataiaa * ataibb
                sa = LTrim(Str(ataia))
                Select Case ataib
                    Case Is > 0
                        sb = LTrim(Str(ataib))
                    Case 0
                        sb = "0"
                    Case Else
                        sb = "(" + LTrim(Str(ataib)) + ")"
                End Select
                Select Case ataiaa
                    Case Is > 0
                        saa = LTrim(Str(ataiaa))
                    Case 0
                        saa = "0"
                    Case Else
                        saa = "(" + LTrim(Str(ataiaa)) + ")"
                End Select
                Select Case ataibb
                    Case Is > 0
                        sbb = LTrim(Str(ataibb))
                    Case 0
                        sbb = "0"
                    Case Else
                        sbb = "(" + LTrim(Str(ataibb)) + ")"
                End Select
                sc = sa + "×" + sb + "+" + saa + "×" + sbb
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 10  ' 1 問題の難しさ　ラベルの色を変える？
                'たしかけ算③
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                ataiaa = Rnd() * 20 - 10
                ataibb = Rnd() * 20 - 10
                ' The layout matches the previous case, with subtraction between the products. For
                ' example, 3, 2, -1 and 4 give "3×2-(-1)×4" with answer 10.
                seitou = ataia * ataib - ataiaa * ataibb
                sa = LTrim(Str(ataia))
                Select Case ataib
                    Case Is > 0
                        sb = LTrim(Str(ataib))
                    Case 0
                        sb = "0"
                    Case Else
                        sb = "(" + LTrim(Str(ataib)) + ")"
                End Select
                Select Case ataiaa
                    Case Is > 0
                        saa = LTrim(Str(ataiaa))
                    Case 0
                        saa = "0"
                    Case Else
                        saa = "(" + LTrim(Str(ataiaa)) + ")"
                End Select
                Select Case ataibb
                    Case Is > 0
                        sbb = LTrim(Str(ataibb))
                    Case 0
                        sbb = "0"
                    Case Else
                        sbb = "(" + LTrim(Str(ataibb)) + ")"
                End Select
                sc = sa + "×" + sb + "-" + saa + "×" + sbb
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 11  ' 1 問題の難しさ　ラベルの色を変える？
                ' たし・2乗かけなし ⑩
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                ataiaa = Rnd() * 20 - 10
                ' The square applies only to ataiaa, which is shown in parentheses when negative.
                ' For example, 1, -2 and -3 give "1+(-2)×(-3)²" with answer -17.
                seitou = ataia + ataib * ataiaa * ataiaa
                sa = LTrim(Str(ataia))
                Select Case ataib
                    Case Is > 0
                        sb = LTrim(Str(ataib))
                    Case 0
                        sb = "0"
                    Case Else
                        sb = "(" + LTrim(Str(ataib)) + ")"
                End Select
                Select Case ataiaa
                    Case Is > 0
                        saa = LTrim(Str(ataiaa))
                    Case 0
                        saa = "0"
                    Case Else
                        saa = "(" + LTrim(Str(ataiaa)) + ")"
                End Select

                sc = sa + "+" + sb + "×" + saa + "²"
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 12　  ' 1 問題の難しさ　ラベルの色を変える？
                ' (たし)×2乗
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                ataiaa = Rnd() * 20 - 10
                ' Example: 4, 3 and -2 give "4-3×(-2)²" with answer -8.
                seitou = ataia - ataib * ataiaa * ataiaa
                sa = LTrim(Str(ataia))
                Select Case ataib
                    Case Is > 0
                        sb = LTrim(Str(ataib))
                    Case 0
                        sb = "0"
                    Case Else
                        sb = "(" + LTrim(Str(ataib)) + ")"
                End Select
                Select Case ataiaa
                    Case Is > 0
                        saa = LTrim(Str(ataiaa))
                    Case 0
                        saa = "0"
                    Case Else
                        saa = "(" + LTrim(Str(ataiaa)) + ")"
                End Select
                sc = sa + "-" + sb + "×" + saa + "²"
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            Case 13  '1か２ 問題の難しさ　ラベルの色を変える？
                ' かけ算＋かけ算（かっこたし）　マイナスマイナス　⑭
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                ataiaa = Rnd() * 20 - 10
                sa = LTrim(Str(ataia))
                sb = LTrim(Str(ataib))
                saa = LTrim(Str(ataiaa))
                seitou = ataia * (ataib + ataiaa)
                ' A negative ataiaa supplies its own minus sign; the branch below inserts "+"
                ' otherwise. For example, 2, 4 and -7 give "2×(4-7)" with answer -6.
                sc = sa + "×(" + sb + saa + ")"
                If ataiaa >= 0 Then
                    sc = sa + "×(" + sb + "+" + saa + ")"
                End If
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

            ' This branch takes syurui 14, which can be drawn whether CheckBox2 is checked alone
            ' or with CheckBox1.
            Case Else    ''　9 問題の難しさ　ラベルの色を変える
                ' わり算＋わり算（かっこたし）マイナスマイナス
                ataia = Rnd() * 20 - 10
                ataib = Rnd() * 20 - 10
                ' Shifting ataib by 2 keeps the divisor nonzero; it can push ataib up to 12.
                If ataia + ataib = 0 Then  ' 0で割らないようにする
                    ataib = ataib + 2
                End If
                seitou = Rnd() * 20 - 10
                ' The dividend is again built from the answer. For example, 3 and -5 with answer 6
                ' give "-12÷(3-5)".
                ataiaa = seitou * (ataia + ataib)
                sa = LTrim(Str(ataiaa))
                sb = LTrim(Str(ataia))
                saa = LTrim(Str(ataib))
                sc = sa + "÷(" + sb + saa + ")"
                If ataib >= 0 Then
                    sc = sa + "÷(" + sb + "+" + saa + ")"
                End If
                scmoji = LTrim(Str(seitou))
                scmoji2 = scmoji
                If seitou > 0 Then
                    scmoji2 = "+" + scmoji
                End If

        End Select
        ' The expression is shown and the input cleared only after all answer fields are set, so
        ' the empty, focused text box always belongs to the question on display.
        Label2.Text = sc
        TextBox1.Clear()
        TextBox1.Focus()
        Label4.Text = ""
        Label5.ForeColor = Color.DarkGreen
        Label5.Text = "答えを入力し解答をクリックして下さい"
        Label12.ForeColor = Color.DarkGreen
        Label12.Text = "  もしくは「Alt」＋「k」キーを押して下さい"
    End Sub
End Class
