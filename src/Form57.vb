''' <summary>
''' Generates substitution exercises (evaluate ax+b or ax²+b at one x, or ax²+by² at given x and y),
''' shows them in Label2, and judges typed answers by exact string match. question() builds the
''' problem text sc and the answer string scmoji, then sets handankai to 0. seitouhandan(), reached
''' from Button2 or Enter in TextBox1, judges only while handankai is 0 and sets it back to 1 on a
''' correct answer, so each question can be scored correct once. The question, correct and wrong
''' counters persist for the form's lifetime and decide when Form32, Form31, Form30 or Form100 is
''' shown.
''' </summary>
Public Class Form57
    Dim ooki As Integer 'ーパターン A:1, A+B: 2, B: 3 
    Dim ataia As Integer '式のax+bのaの値,　ターゲット値
    Dim ataib As Integer '式のax+bのbの値,　ターゲット値
    Dim ataiaa As Integer '式のax+bのaの値,　ターゲット値
    Dim ataibb As Integer '式のax+bのbの値,　ターゲット値
    Dim ataiaf As Integer '式のax+bのaの分子の値,　ターゲット値
    Dim ataibf As Integer '式のax+bのbの分子の値,　ターゲット値
    Dim sa As String '問題式の項ans
    Dim sb As String '問題式の項ans
    Dim saa As String '問題式の項ans
    Dim sbb As String '問題式の項ans
    Dim sc As String '問題式,　規定値を代入後
    Dim scmoji As String '正解の文字列
    Dim kotae As String '解答入力した文字列
    Dim seitou As Integer '正答のはず
    Dim mondaisu As Integer '問題数
    Dim marusu As Integer '正答数
    Dim matigaisu As Integer '誤答数
    ''' <summary>
    ''' 0 means a question is waiting for an answer; 1 means there is no question yet or the current
    ''' one is already solved, and answers are then ignored.
    ''' </summary>
    Dim handankai As Integer '判定済みかどうか
    ''' <summary>
    ''' Correct-answer counts that trigger the reward forms; copied from Form43's text boxes, which
    ''' the constructor fills with 30, 40 and 50.
    ''' </summary>
    Dim marusuti1 As Integer
    Dim marusuti2 As Integer
    Dim marusuti3 As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '問題のクリック
        Call question()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '解答のクリック
        Call seitouhandan()
    End Sub

    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Randomize() '乱数系列の初期化
        Label4.Text = "" '解答横の表示なし
        Label2.Text = "" '問題の表示欄
        Label5.ForeColor = Color.DarkGreen '説明ラベル
        Label5.Text = "問題をクリックして下さい" '説明ラベルの初期化
        mondaisu = 0
        marusu = 0
        matigaisu = 0
        handankai = 1 '問題を出すまでは判定しない
        Label7.Text = "" '問題数 
        Label9.Text = "" '正答数
        Label11.Text = "" '誤答数
        Label12.Text = "" '解答情報
        CheckBox1.CheckState = CheckState.Checked '初期状態にチェック
        Form43.TextBox1.Text = "30"
        Form43.TextBox2.Text = "40"
        Form43.TextBox3.Text = "50"
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        'Enterキーを押したときは解答チェック
        If (e.KeyCode = Keys.Enter) Then
            '解答のチェック
            Call seitouhandan()
        End If
    End Sub
    Public Sub seitouhandan()
        ' The thresholds are read again on every judgement, so edits made in Form43 apply from the
        ' next answer on.
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)
        kotae = TextBox1.Text
        '解答文字列の長さを求める
        If Len(kotae) >= 11 Then
            Label5.ForeColor = Color.Red
            Label5.Text = "しっかり考えて入力しなさい！"
            Label12.Text = ""
            MessageBox.Show("遊んではだめです。しっかりやりなさい！")
            '大きいBeepを出す
            Beep()
            Exit Sub
        End If

        If handankai = 0 Then
            '正しいかどうか判定する
            If kotae = scmoji Then
                'OKです
                Label4.ForeColor = Color.Fuchsia
                Label4.Text = "正解"
                Label5.ForeColor = Color.DarkGreen
                Label5.Text = "問題をクリックして下さい"
                Label12.ForeColor = Color.DarkGreen
                Label12.Text = "　もしくは「Alt」＋「m」キーを押して下さい"
                marusu += 1
                Label9.Text = Str(marusu)
                handankai = 1
                Button1.Focus()
                ' mondaisu = marusu holds only if every question asked so far was eventually
                ' answered correctly; clicking for a new question without solving the current one
                ' breaks the equality for good.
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
                '間違ったときは答えを消去する
                If TextBox1.Text <> "" Then
                    Label4.ForeColor = Color.Red
                    Label4.Text = "間違い"
                    Label5.ForeColor = Color.Red
                    Label5.Text = "答えを入れ直して下さい"
                    Label12.Text = ""
                    TextBox1.Clear()
                    TextBox1.Focus()
                    matigaisu += 1
                    Label11.Text = Str(matigaisu)
                    ' Form100 is shown only at exactly 6 mistakes, not again at 7 or more.
                    If matigaisu = 6 Then
                        Form100.Show()
                        Form100.Focus()
                        Form100.TopMost = True
                    End If
                End If
                TextBox1.Focus()
            End If
        End If
    End Sub
    Sub question()
        handankai = 0
        ' Counted on every click, even if the previous question was never answered, which affects
        ' the mondaisu = marusu tests in seitouhandan.
        mondaisu += 1
        Label7.Text = Str(mondaisu)
        Label4.Text = "" '解答表示の消去
        Randomize()

        '問題書き始め
        If CheckBox1.Checked = False And CheckBox2.Checked = False Then
            CheckBox1.CheckState = CheckState.Checked
        End If
        If CheckBox1.Checked = True Then
            ooki = 1
        End If
        If CheckBox2.Checked = True Then
            ooki = 3
        End If
        If CheckBox1.Checked = True And CheckBox2.Checked = True Then
            ooki = 2
        End If

        '係数は選ばない
        Select Case ooki
            Case 1
                ' Rnd is in [0,1) and the Integer assignment rounds, so the result is -10..10. Zero
                ' is replaced by 2 so the x term always appears.
                ataia = Rnd() * 20 - 10 'ターゲット値
                If ataia = 0 Then
                    ataia = 2
                End If
                ataib = Rnd() * 20 - 10 'ターゲット値
                ataiaa = Rnd() * 20 - 10 'ターゲット値
                ' Example: ataia=-1, ataib=4, ataiaa=-3 gives sa "-x-3", ataibb = -4-3 = -7 and
                ' scmoji "-7".
                ataibb = ataia * ataib + ataiaa
                Select Case ataia
                    Case Is > 1
                        sa = LTrim(Str(ataia)) + "x"
                    Case 1
                        sa = "x"
                    Case 0
                        sa = ""
                    Case -1
                        sa = "-x"
                    Case Is < -1
                        sa = (LTrim(Str(ataia))) + "x"
                End Select
                ' Str puts a leading space on non-negative numbers, which LTrim removes. A
                ' negative number keeps its minus sign, so only positive constants need an added
                ' "+".
                Select Case ataiaa
                    Case Is > 0
                        sa = sa + "+" + LTrim(Str(ataiaa))
                    Case 0
                        sa = sa
                    Case Is < 0
                        sa = sa + LTrim(Str(ataiaa))
                End Select
                sc = "x＝" + LTrim(Str(ataib)) + "のとき，" + sa + " の式の値を求めなさい。"
                scmoji = LTrim(Str(ataibb))
            Case 2
                ' The coefficient range is narrowed to -5..5, since with x² the answer grows
                ' quickly.
                ataia = Rnd() * 10 - 5 'ターゲット値
                If ataia = 0 Then
                    ataia = 2
                End If
                ataib = Rnd() * 20 - 10 'ターゲット値
                ataiaa = Rnd() * 20 - 10 'ターゲット値
                ' Example: ataia=3, ataib=-2, ataiaa=4 gives 3*(-2)*(-2)+4 = 16, shown as
                ' "x＝-2のとき，3x²+4 の式の値を求めなさい。".
                ataibb = ataia * ataib * ataib + ataiaa
                Select Case ataia
                    Case Is > 1
                        sa = LTrim(Str(ataia)) + "x²"
                    Case 1
                        sa = "x²"
                    Case 0
                        sa = ""
                    Case -1
                        sa = "-x²"
                    Case Is < -1
                        sa = (LTrim(Str(ataia))) + "x²"
                End Select
                Select Case ataiaa
                    Case Is > 0
                        sa = sa + "+" + LTrim(Str(ataiaa))
                    Case 0
                        sa = sa
                    Case Is < 0
                        sa = sa + LTrim(Str(ataiaa))
                End Select
                sc = "x＝" + LTrim(Str(ataib)) + "のとき，" + sa + " の式の値を求めなさい。"
                scmoji = LTrim(Str(ataibb))
            Case 3
                ataia = Rnd() * 10 - 5 'ターゲット値
                If ataia = 0 Then
                    ataia = 2
                End If
                ataib = Rnd() * 10 - 5 'ターゲット値
                If ataib = 0 Then
                    ataib = 2
                End If
                ' Here ataiaa holds x and ataibb holds y, each in -7..7. The answer goes to seitou
                ' instead.
                ataibb = Rnd() * 14 - 7 'ターゲット値
                ataiaa = Rnd() * 14 - 7 'ターゲット値
                ' Example: ataia=2, ataib=-3, x=1, y=2 gives 2*1 + (-3)*4 = -10, with sa
                ' "2x²-3y²".
                seitou = ataia * ataiaa * ataiaa + ataib * ataibb * ataibb
                Select Case ataia
                    Case Is > 1
                        sa = LTrim(Str(ataia)) + "x²"
                    Case 1
                        sa = "x²"
                    Case 0
                        sa = ""
                    Case -1
                        sa = "-x²"
                    Case Is < -1
                        sa = (LTrim(Str(ataia))) + "x²"
                End Select
                ' The zero branch cannot occur, because ataib was forced to be nonzero above.
                ' Positive coefficients get an explicit "+" since the y² term always follows an x²
                ' term.
                Select Case ataib
                    Case Is > 1
                        sa = sa + "+" + LTrim(Str(ataib)) + "y²"
                    Case 1
                        sa = sa + "+y²"
                    Case 0
                        sa = sa + ""
                    Case -1
                        sa = sa + "-y²"
                    Case Is < -1
                        sa = sa + (LTrim(Str(ataib))) + "y²"
                End Select
                sc = "x＝" + LTrim(Str(ataiaa)) + ",y=" + LTrim(Str(ataibb)) + "のとき，" + sa + " の式の値を求めなさい。"
                scmoji = LTrim(Str(seitou))
        End Select
        Label2.Text = sc
        '問題書き終わり
        '問題を解く前の初期状態
        TextBox1.Clear() '答えの消去
        ' Focus moves to the answer box, so the answer can be typed and submitted with Enter
        ' straight away.
        TextBox1.Focus()
        Label4.Text = "" '解答表示の消去
        Label5.ForeColor = Color.DarkGreen
        Label5.Text = "答えを入力し解答をクリックして下さい"
        Label12.ForeColor = Color.DarkGreen
        Label12.Text = "  もしくは「Alt」＋「k」キーを押して下さい"
        '問題を解く前の初期状態
    End Sub
End Class
