''' <summary>
''' Runs a drill that turns percent and 割 phrasings into decimal expressions in x. question builds a
''' random prompt and its exact expected answer string, and seitouhandan compares the typed text
''' with that string and updates the counts shown on the form. The handankai flag links the two, so
''' an answer is judged only after a question has been posed and only until it is answered
''' correctly. The question, correct and wrong counts last for the life of the form. The thresholds
''' that open other forms are read from Form43's text boxes on each answer.
''' </summary>
Public Class Form59
    Dim ataia As Single
    Dim ataib As Single
    Dim ataiaa As Single
    Dim ataibb As Integer
    Dim ataiaf As Integer
    Dim ataibf As Integer
    Dim syurui As Integer
    Dim sa As String
    Dim sb As String
    Dim saa As String
    Dim sbb As String
    Dim sc As String
    Dim scmoji As String
    Dim kotae As String
    Dim seitou As Integer
    Dim seitoua As Integer
    Dim seitoub As Integer
    Dim mondaisu As Integer
    Dim marusu As Integer
    Dim matigaisu As Integer
    Dim handankai As Integer
    Dim marusuti1 As Integer
    Dim marusuti2 As Integer
    Dim marusuti3 As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        question()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        seitouhandan()
    End Sub


    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown

        If e.KeyCode = Keys.Enter Then
            seitouhandan()
        End If
    End Sub


    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        Randomize()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Label4.Text = ""
        Label2.Text = ""
        Label5.ForeColor = System.Drawing.Color.DarkGreen
        Label5.Text = "問題をクリックして下さい"
        mondaisu = 0
        marusu = 0
        matigaisu = 0
        handankai = 1 '問題を出すまでは判定しない
        Label7.Text = ""
        Label9.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        ' Writes the default thresholds of 20, 30 and 40 into Form43. seitouhandan rereads those
        ' boxes on every answer, so later edits there take effect on the next answer.
        Form43.TextBox1.Text = "20"
        Form43.TextBox2.Text = "30"
        Form43.TextBox3.Text = "40"
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)
    End Sub


    Sub seitouhandan()
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)
        kotae = TextBox1.Text
        ' Any answer of 11 or more characters is rejected before the pending check, so it counts
        ' neither as right nor wrong and leaves handankai unchanged.
        If Len(kotae) >= 11 Then
            Label5.ForeColor = System.Drawing.Color.Red
            Label5.Text = "しっかり考えて入力しなさい！"
            Label12.Text = ""
            MessageBox.Show("遊んではだめです。しっかりやりなさい！")
            Beep()

        ElseIf handankai = 0 Then
            ' The match is exact string equality with scmoji, so when "0.7x" is expected, inputs
            ' such as "0.70x", "0.7X" or ones with added spaces count as wrong.
            If kotae = scmoji Then
                Label4.ForeColor = Drawing.Color.Fuchsia
                Label4.Text = "正解"
                Label5.ForeColor = System.Drawing.Color.DarkGreen
                Label5.Text = "問題をクリックして下さい"
                Label12.ForeColor = System.Drawing.Color.DarkGreen
                Label12.Text = "　もしくは「Alt」＋「m」キーを押して下さい"
                marusu = marusu + 1
                Label9.Text = Str(marusu)
                ' Setting handankai back to 1 stops a repeated Enter from scoring the same
                ' question twice.
                handankai = 1
                Button1.Focus()

                ' mondaisu = marusu holds only while every question asked so far was answered
                ' correctly. Pressing Button1 while a question is pending raises mondaisu without
                ' marusu and rules these forms out. The second check allows up to two wrong tries;
                ' the other two allow none.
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
                ' An empty box on a pending question is neither scored nor cleared, so only
                ' non-empty wrong answers add to matigaisu.
                If TextBox1.Text <> "" Then
                    Label4.ForeColor = Drawing.Color.Red
                    Label4.Text = "間違い"
                    Label5.ForeColor = System.Drawing.Color.Red
                    Label5.Text = "答えを入れ直して下さい"
                    Label12.Text = ""
                    TextBox1.Clear()
                    TextBox1.Focus()
                    matigaisu = matigaisu + 1
                    Label11.Text = Str(matigaisu)

                    ' Because this is an equality test, Form101 opens only on the sixth wrong
                    ' answer and not on later ones.
                    If matigaisu = 6 Then
                        Form101.Show()
                        Form101.Focus()
                        Form101.TopMost = True
                    End If

                End If
                TextBox1.Focus()
            End If
        End If
    End Sub

    Sub question()
        ' A new question is marked pending and counted even if the previous one was never
        ' answered.
        handankai = 0
        mondaisu = mondaisu + 1
        Label7.Text = Str(mondaisu)
        Label4.Text = ""
        Randomize()
        ' Assigning to Integer rounds to nearest, so syurui is 0 to 6, with 0 and 6 half as likely
        ' as 1 to 5; 6 falls to Case Else.
        syurui = Rnd() * 6
        Select Case syurui

            Case 0
                ' Rnd is in [0,1), so the rounded result runs from 50 to 90 percent.
                ataibb = Rnd() * 40 + 50
                ataia = ataibb / 100
                ' Str prints a positive Single with a leading space and no leading zero, so 70
                ' gives 0.7 and then " .7". LTrim and the "0" prefix turn that into the expected
                ' answer "0.7x".
                scmoji = "0" + LTrim(Str(ataia)) + "x"
                sc = "xの" + LTrim(Str(ataibb)) + "％は，いくらか答えなさい。" + _
                      "ただし，小数を使いなさい。"

            Case 1
                ' Gives 1 to 9 percent, so 5 gives "0.05x".
                ataibb = Rnd() * 8 + 1
                ataia = ataibb / 100
                scmoji = "0" + LTrim(Str(ataia)) + "x"
                sc = "xの" + LTrim(Str(ataibb)) + "％は，いくらか答えなさい。" + _
                      "ただし，小数を使いなさい。"
            Case 2
                ataibb = Rnd() * 8 + 1
                ' Gives multiples of ten from 10 to 90 percent.
                ataibb = ataibb * 10
                ataia = ataibb / 100
                scmoji = "0" + LTrim(Str(ataia)) + "x"
                sc = "xの" + LTrim(Str(ataibb)) + "％は，いくらか答えなさい。" + _
                      "ただし，小数を使いなさい。"
            Case 3
                ataibf = Rnd() * 8 + 1
                ataibb = ataibf * 10
                ataia = ataibb / 100
                scmoji = "0" + LTrim(Str(ataia)) + "x"
                ' The prompt shows ataibf in 割 while the answer is built from ataibb, so 3割 gives
                ' 30 and then "0.3x".
                sc = "xの" + LTrim(Str(ataibf)) + "割の値は，いくらか答えなさい。" + _
                      "ただし，小数を使いなさい。"
            Case 4
                ataibf = Rnd() * 8 + 1
                ' A discount of ataibf 割 leaves (10 − ataibf) tenths, so 3割引き gives 70 and then
                ' "0.7x".
                ataibb = (10 - ataibf) * 10
                ataia = ataibb / 100
                scmoji = "0" + LTrim(Str(ataia)) + "x"
                sc = "xの" + LTrim(Str(ataibf)) + "割引きの値は，いくらか答えなさい。" + _
                      "ただし，小数を使いなさい。"
            Case 5
                ataibb = Rnd() * 40 + 2
                ' The decrease runs from 2 to 42 percent, so 20 gives 0.8 and then "0.8x".
                ataia = (100 - ataibb) / 100
                scmoji = "0" + LTrim(Str(ataia)) + "x"
                sc = "xの" + LTrim(Str(ataibb)) + _
                     "％減少した値とは，どう表すか答えなさい。" + _
                     "ただし，小数を使いなさい。"

            Case Else
                ataibb = Rnd() * 40 + 2
                ataia = (100 + ataibb) / 100
                ' No "0" prefix is added here because the multiplier is 1.02 to 1.42 and Str
                ' already prints its integer digit, so 20 gives "1.2x".
                scmoji = LTrim(Str(ataia)) + "x"
                sc = "xの" + LTrim(Str(ataibb)) + _
                     "％増加した値とは，どう表すか答えなさい。" + _
                     "ただし，小数を使いなさい。"
        End Select

        Label2.Text = sc
        TextBox1.Clear()
        TextBox1.Focus()
        Label4.Text = ""
        ' The status labels switch to answer prompts, and Label4 is cleared so the last verdict
        ' does not linger.
        Label5.ForeColor = System.Drawing.Color.DarkGreen
        Label5.Text = "答えを入力し解答をクリックして下さい"
        Label12.ForeColor = System.Drawing.Color.DarkGreen
        Label12.Text = "  もしくは「Alt」＋「k」キーを押して下さい"
    End Sub
End Class
