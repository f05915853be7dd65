''' <summary>
''' Drills signed integer multiplication and division: question() builds a random expression of the
''' form a ÷ c × b and stores its expected answer, and seitouhandan() checks the typed text against
''' that answer. seitouhandan() runs from Button2 or from Enter in TextBox1. The two methods share
''' state through fields: handankai decides whether an answer is graded, and the question, correct
''' and wrong counters drive both the labels and the checks that can show Form32, Form31 or Form30.
''' The thresholds for those checks come from text boxes on Form43, which the constructor fills with
''' 30, 40 and 50.
''' </summary>
Public Class Form28


    ''' <summary>
    ''' Index for each random choice: assigning Rnd() * 9 to an Integer rounds to the nearest whole
    ''' number, so it spans 0 to 9, with 0 and 9 each about half as likely as the values between.
    ''' </summary>
    Private baai As Integer

    Dim keisu1 As Integer
    Dim keisu2 As Integer
    Dim keisu3 As Integer


    ''' <summary>
    ''' Each of ataia, ataib and ataic is the product of its two factor fields; the factors are kept
    ''' so the formatting can tell when a product is a square.
    ''' </summary>
    Dim ataia As Integer
    Dim ataia1 As Integer
    Dim ataia2 As Integer

    Dim ataib As Integer
    Dim ataib1 As Integer
    Dim ataib2 As Integer

    Dim ataic As Integer
    Dim ataic1 As Integer
    Dim ataic2 As Integer

    Dim sa As String
    Dim sb As String
    Dim saa As String
    Dim sbb As String
    Dim sc As String
    ''' <summary>
    ''' The text form of seitou, which a typed answer must match exactly.
    ''' </summary>
    Dim scmoji As String
    Dim kotae As String
    Dim seitou As Integer
    Dim seitoua As Integer
    Dim seitoub As Integer

    ''' <summary>
    ''' mondaisu counts every question shown, including ones replaced before being solved; marusu
    ''' counts correct answers; matigaisu counts wrong non-empty submissions.
    ''' </summary>
    Dim mondaisu As Integer
    Dim marusu As Integer
    Dim matigaisu As Integer
    ''' <summary>
    ''' 0 means a question is waiting to be graded; 1 means nothing is pending, so submitting an
    ''' answer then changes nothing.
    ''' </summary>
    Dim handankai As Integer
    ''' <summary>
    ''' Thresholds for the checks after a correct answer, read again from Form43 before each grading
    ''' so edits there take effect on the next answer.
    ''' </summary>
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
        ' Overwrites whatever Form43's boxes held with the defaults, then reads them back into the
        ' threshold fields.
        Form43.TextBox1.Text = "30"
        Form43.TextBox2.Text = "40"
        Form43.TextBox3.Text = "50"

        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)

    End Sub

    ''' <summary>
    ''' The length check comes first, so an entry of 11 or more characters is rejected even when no
    ''' question is pending and never counts as a mistake.
    ''' </summary>
    Public Sub seitouhandan()

        ' Val gives 0 for non-numeric text; since marusu is at least 1 after a correct answer, a
        ' threshold of 0 is never met.
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)

        kotae = TextBox1.Text

        If Len(kotae) >= 11 Then

            Label5.ForeColor = Color.Red
            Label5.Text = "しっかり考えて入力しなさい！"

            Label12.Text = ""
            MessageBox.Show("遊んではだめです。しっかりやりなさい！")
            Beep()



        ElseIf handankai = 0 Then
            ' Plain string comparison: for an answer of -15 only "-15" passes, while " -15", "+15"
            ' or "-15.0" count as wrong.
            If kotae = scmoji Then

                Label4.ForeColor = Color.Fuchsia
                Label4.Text = "正解"
                Label5.ForeColor = Color.DarkGreen
                Label5.Text = "問題をクリックして下さい"
                Label12.ForeColor = Color.DarkGreen
                Label12.Text = "　もしくは「Alt」＋「m」キーを押して下さい"

                marusu = marusu + 1
                Label9.Text = Str(marusu)

                ' Returning to 1 stops a repeated Enter from counting the same correct answer
                ' twice.
                handankai = 1
                Button1.Focus()

                ' mondaisu = marusu holds only if every question shown was eventually solved,
                ' because asking for a new question without solving the current one raises
                ' mondaisu alone; wrong tries are limited separately. With the default 30, solving
                ' 30 of 30 questions with no wrong tries shows Form32.
                If marusu = marusuti1 And mondaisu = marusu And matigaisu = 0 Then
                    Form32.Show()
                    Form32.Focus()

                End If


                ' The three checks are independent, so thresholds that coincide can open more than
                ' one form for the same answer.
                If marusu = marusuti2 And mondaisu = marusu And matigaisu <= 2 Then
                    Form31.Show()
                    Form31.Focus()

                End If

                If marusu = marusuti3 And mondaisu = marusu And matigaisu = 0 Then
                    Form30.Show()
                    Form30.Focus()

                End If


            ElseIf TextBox1.Text <> "" Then
                Label4.ForeColor = Color.Red
                Label4.Text = "間違い"
                Label5.ForeColor = Color.Red
                Label5.Text = "答えを入れ直して下さい"
                Label12.Text = ""
                TextBox1.Clear()
                TextBox1.Focus()

                ' Every wrong submission counts, so several retries on one question add several
                ' mistakes; handankai stays 0 so the user may try again.
                matigaisu = matigaisu + 1
                Label11.Text = Str(matigaisu)
                TextBox1.Focus()


            Else
                ' Empty input while a question is pending is neither right nor wrong.
                TextBox1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Calling this while a question is still pending replaces that question and still raises
    ''' mondaisu.
    ''' </summary>
    Public Sub question()
        handankai = 0

        mondaisu = mondaisu + 1
        Label7.Text = Str(mondaisu)

        Label4.Text = ""

        Randomize()
        ' Each Select maps the index to one of ten factors, ±1, ±2, ±3, ±5 or ±7; none is zero, so
        ' every product and the divisor ataic are nonzero.
        baai = Rnd() * 9
        Select Case baai
            Case 0
                ataia1 = 1
            Case 1
                ataia1 = 2
            Case 2
                ataia1 = 3
            Case 3
                ataia1 = 5
            Case 4
                ataia1 = 7
            Case 5
                ataia1 = -1
            Case 6
                ataia1 = -2
            Case 7
                ataia1 = -3
            Case 8
                ataia1 = -5
            Case 9
                ataia1 = -7

        End Select
        baai = Rnd() * 9
        Select Case baai
            Case 0
                ataia2 = 1
            Case 1
                ataia2 = 2
            Case 2
                ataia2 = 3
            Case 3
                ataia2 = 5
            Case 4
                ataia2 = 7
            Case 5
                ataia2 = -1
            Case 6
                ataia2 = -2
            Case 7
                ataia2 = -3
            Case 8
                ataia2 = -5
            Case 9
                ataia2 = -7

        End Select
        ataia = ataia1 * ataia2

        baai = Rnd() * 9
        Select Case baai
            Case 0
                ataib1 = 1
            Case 1
                ataib1 = 2
            Case 2
                ataib1 = 3
            Case 3
                ataib1 = 5
            Case 4
                ataib1 = 7
            Case 5
                ataib1 = -1
            Case 6
                ataib1 = -2
            Case 7
                ataib1 = -3
            Case 8
                ataib1 = -5
            Case 9
                ataib1 = -7

        End Select
        baai = Rnd() * 9
        Select Case baai
            Case 0
                ataib2 = 1
            Case 1
                ataib2 = 2
            Case 2
                ataib2 = 3
            Case 3
                ataib2 = 5
            Case 4
                ataib2 = 7
            Case 5
                ataib2 = -1
            Case 6
                ataib2 = -2
            Case 7
                ataib2 = -3
            Case 8
                ataib2 = -5
            Case 9
                ataib2 = -7

        End Select
        ataib = ataib1 * ataib2

        ' Rounds to 0 to 3, ends about half as likely. Each case builds the divisor from factors
        ' of ataia * ataib, so the quotient is whole: a1*b1, a*b1, a*b (answer 1) or b*a1.
        baai = Rnd() * 3


        Select Case baai
            Case 0
                ataic1 = ataia1
                ataic2 = ataib1

            Case 1
                ataic1 = ataia
                ataic2 = ataib1

            Case 2
                ataic1 = ataia
                ataic2 = ataib

            Case 3
                ataic1 = ataib
                ataic2 = ataia1

        End Select
        ataic = ataic1 * ataic2

        ' Positive products show as digits or, when both factors have the same size, as "3²" or
        ' "(-3)²"; negatives show in parentheses such as "(-6)", and 3 × -3 in either order gives
        ' "(-3²)".
        Select Case ataia
            Case Is > 0
                sa = Trim(Str(ataia))
                If Math.Abs(ataia1) = Math.Abs(ataia2) And ataia1 > 0 Then
                    sa = LTrim(Str(ataia1)) & "²"
                End If
                If Math.Abs(ataia1) = Math.Abs(ataia2) And ataia1 < 0 Then
                    sa = "(" & LTrim(Str(ataia1)) & ")²"
                End If

            Case Is < 0
                sa = "(" & Str(ataia) & ")"
                If Math.Abs(ataia1) = Math.Abs(ataia2) And ataia1 > 0 Then
                    sa = "(-" & LTrim(Str(ataia1)) & "²)"
                End If
                If Math.Abs(ataia1) = Math.Abs(ataia2) And ataia1 < 0 Then
                    sa = "(" & LTrim(Str(ataia1)) & "²)"
                End If

        End Select
        ' Same formatting rules, applied to ataib for the right-hand operand.
        Select Case ataib
            Case Is > 0
                sb = Trim(Str(ataib))
                If Math.Abs(ataib1) = Math.Abs(ataib2) And ataib1 > 0 Then
                    sb = LTrim(Str(ataib1)) & "²"
                End If
                If Math.Abs(ataib1) = Math.Abs(ataib2) And ataib1 < 0 Then
                    sb = "(" & LTrim(Str(ataib1)) & ")²"
                End If
            Case Is < 0
                sb = "(" & Str(ataib) & ")"
                If Math.Abs(ataib1) = Math.Abs(ataib2) And ataib1 > 0 Then
                    sb = "(-" & LTrim(Str(ataib1)) & "²)"
                End If
                If Math.Abs(ataib1) = Math.Abs(ataib2) And ataib1 < 0 Then
                    sb = "(" & LTrim(Str(ataib1)) & "²)"
                End If
        End Select
        ' Same formatting rules again, applied to the divisor ataic.
        Select Case ataic
            Case Is > 0
                saa = Trim(Str(ataic))
                If Math.Abs(ataic1) = Math.Abs(ataic2) And ataic1 > 0 Then
                    saa = LTrim(Str(ataic1)) & "²"
                End If
                If Math.Abs(ataic1) = Math.Abs(ataic2) And ataic1 < 0 Then
                    saa = "(" & LTrim(Str(ataic1)) & ")²"
                End If

            Case Is < 0
                saa = "(" & Str(ataic) & ")"
                If Math.Abs(ataic1) = Math.Abs(ataic2) And ataic1 > 0 Then
                    saa = "(-" & LTrim(Str(ataic1)) & "²)"
                End If
                If Math.Abs(ataic1) = Math.Abs(ataic2) And ataic1 < 0 Then
                    saa = "(" & LTrim(Str(ataic1)) & "²)"
                End If


        End Select


        ' Example: ataia1 = 2, ataia2 = -3, ataib1 = ataib2 = 5 and case 0 give "(-6)÷10×5²", and
        ' seitou = (-6 × 25) / 10 = -15.
        sc = sa & "÷" & saa & "×" & sb
        ' Read left to right, a ÷ c × b equals a × b ÷ c; the / yields a Double, but it is exact
        ' because ataic divides the product.
        seitou = (ataia * ataib) / ataic
        ' Str puts a leading space before non-negative numbers, which LTrim removes so the
        ' expected text matches what a user types.
        scmoji = LTrim(Str(seitou))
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
