''' <summary>
''' Runs a randomized fill-in-the-blank drill over a bank of 83 math terms, each with a prompt and
''' two accepted answer spellings. question draws a random row from the unsolved pool and makes it
''' current. seitouhandan is reached from the answer button or from Enter in the text box. It checks
''' the typed text, removes a solved row by shifting the table up and updates the right and wrong
''' counters. handankai enforces the order: an answer is judged only after a draw, and only until it
''' is right. When the correct count reaches thresholds read from Form43, it opens one of three
''' reward forms.
''' </summary>
Public Class Form54
    ''' <summary>
    ''' Rows 1..qm hold the live question pool. Column 1 is the prompt with its blank, and columns 2
    ''' and 3 are two accepted spellings of the answer. Row 0 and column 0 are not used. Rows above
    ''' qm, including the blank rows 84–89, are what the shift after a correct answer pulls down.
    ''' </summary>
    Dim d(100, 3) As String  '''' 問題数

    Dim sc As String         ''''正答
    Dim scmoji As String
    Dim scmoji2 As String
    Dim kotae As String      ''''答え
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        question()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        seitouhandan()
    End Sub
    ''' <summary>
    ''' Count of rows still in the pool. It starts at 83 and drops by one per correct answer, so
    ''' d(1..qm) is always the unsolved set.
    ''' </summary>
    Dim qm As Integer '''問題数２年は８３問ある
    ''' <summary>
    ''' Row of the question currently shown; seitouhandan uses it to know which row to remove.
    ''' </summary>
    Dim qma As Integer ''' ランダムに指定された問題数
    ''' <summary>
    ''' Counts every draw, including questions left unanswered when Button1 is pressed again, so it
    ''' equals marusu only if each drawn question was eventually solved.
    ''' </summary>
    Dim mondaisu As Integer ''問題をいくつやったか
    Dim marusu As Integer '''出題されて正解の数
    Dim matigaisu As Integer '''出題されて間違えた数

    ''' <summary>
    ''' Starts at 1, so nothing is judged before the first question is drawn.
    ''' </summary>
    Dim handankai As Integer '' 0なら問題が発生し未答え 1なら答え済み

    ''' <summary>
    ''' Thresholds for the three reward forms, refreshed from Form43's text boxes on every
    ''' judgement.
    ''' </summary>
    Dim marusuti1 As Integer
    Dim marusuti2 As Integer

    Dim marusuti3 As Integer

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' Seeds Rnd from the system timer so each run draws in a different order.
        Call Randomize()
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
        ' Writes the default thresholds into Form43's boxes and reads them back as numbers; Val
        ' turns non-numeric text into 0.
        Form43.TextBox1.Text = "75"
        Form43.TextBox2.Text = "80"
        Form43.TextBox3.Text = "83"
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)
        ' Each row holds a prompt, the main answer, and an alternate form that is also accepted,
        ' usually the kana reading or a full-width or half-width variant.
        d(1, 1) = "直線が交わっているとき，向かい合っている２つの角を(　　　　)という。"
        d(1, 2) = "対頂角"
        d(1, 3) = "たいちょうかく"
        d(2, 1) = "２直線の１つの直線が交わっているとき，同じ位置にある角どうしを(　　　　)という。"
        d(2, 2) = "同位角"
        d(2, 3) = "どういかく"
        d(3, 1) = "２直線の１つの直線が交わっているとき，内側どうしの斜め向かいに位置する角を(　　　　)という。"
        d(3, 2) = "錯角"
        d(3, 3) = "さっかく"
        d(4, 1) = "２直線が平行ならば，錯角や(　　　　)は等しい。"
        d(4, 2) = "同位角"
        d(4, 3) = "どういかく"
        d(5, 1) = "２直線が平行ならば，同位角や(　　　　)は等しい。"
        d(5, 2) = "錯角"
        d(5, 3) = "さっかく"
        d(6, 1) = "同位角が等しければ，２直線は(　　　　)である。"
        d(6, 2) = "平行"
        d(6, 3) = "へいこう"
        d(7, 1) = "錯角が等しければ，２直線は(　　　　)である。"
        d(7, 2) = "平行"
        d(7, 3) = "へいこう"
        d(8, 1) = "三角形の(　　　)の和は180°である。"
        d(8, 2) = "内角"
        d(8, 3) = "ないかく"
        d(9, 1) = "三角形の(　　　)は，それと隣り合わない２つの内角の和に等しい。"
        d(9, 2) = "外角"
        d(9, 3) = "がいかく"
        d(10, 1) = "三角形の外角は，それと隣り合わない２つの(　　　　)に等しい。"
        d(10, 2) = "内角の和"
        d(10, 3) = "ないかくのわ"
        d(11, 1) = "n角形の内角の和は180°×(　　　)である。※半角で入力すること"
        d(11, 2) = "n-2"
        d(11, 3) = "ｎ－２"
        d(12, 1) = "多角形の外角の和は(　　　)°である。"
        d(12, 2) = "360"
        d(12, 3) = "３６０"
        d(13, 1) = "合同な図形では，対応する(　　　)の長さはそれぞれ等しい。"
        d(13, 2) = "線分"
        d(13, 3) = "せんぶん"
        d(14, 1) = "合同な図形では，対応する(　　　)の大きさはそれぞれ等しい。"
        d(14, 2) = "角"
        d(14, 3) = "かく"
        d(15, 1) = "三角形の合同条件は，３組の(　　　)がそれぞれ等しい。"
        d(15, 2) = "辺"
        d(15, 3) = "へん"
        d(16, 1) = "三角形の合同条件は，２組の辺と(　　　　　)がそれぞれ等しい。"
        d(16, 2) = "その間の角"
        d(16, 3) = "そのあいだのかく"
        d(17, 1) = "三角形の合同条件は，１組の辺と(　　　　　)がそれぞれ等しい。"
        d(17, 2) = "その両端の角"
        d(17, 3) = "そのりょうたんのかく"
        d(18, 1) = "あることがらが正しいことを，すでに正しいと認められたことがらを根拠に筋道を立てて説明することを(　　　　)という。"
        d(18, 2) = "証明"
        d(18, 3) = "しょうめい"
        d(19, 1) = "数学では，ＡならばＢの形で書かれたものが多いが，Ａの部分を(　　　)という。"
        d(19, 2) = "仮定"
        d(19, 3) = "かてい"
        d(20, 1) = "数学では，ＡならばＢの形で書かれたものが多いが，Ｂの部分を(　　　)という。"
        d(20, 2) = "結論"
        d(20, 3) = "けつろん"
        d(21, 1) = "用語の意味をはっきり述べたものを(　　　)という。"
        d(21, 2) = "定義"
        d(21, 3) = "ていぎ"
        d(22, 1) = "２つの辺の長さが等しい三角形を(　　　　　)という。"
        d(22, 2) = "二等辺三角形"
        d(22, 3) = "にとうへんさんかくけい"
        d(23, 1) = "二等辺三角形で等しい２辺の間の角を(　　　)という。"
        d(23, 2) = "頂角"
        d(23, 3) = "ちょうかく"
        d(24, 1) = "二等辺三角形で頂角に向かい合い辺を(　　　)という"
        d(24, 2) = "底辺"
        d(24, 3) = "ていへん"
        d(25, 1) = "証明で使われる根拠のうち，よく使われるものを(　　　)という。"
        d(25, 2) = "定理"
        d(25, 3) = "ていり"
        d(26, 1) = "二等辺三角形には，(　　　)が等しいという性質がある。"
        d(26, 2) = "底角"
        d(26, 3) = "ていかく"
        d(27, 1) = "二等辺三角形の頂角の二等分線は，底辺を(　　　)に２等分するという性質がある。"
        d(27, 2) = "垂直"
        d(27, 3) = "すいちょく"
        d(28, 1) = "２つの角が等しい三角形は，それらの角を底角とする(　　　　　　)である。"
        d(28, 2) = "二等辺三角形"
        d(28, 3) = "にとうへんさんかくけい"
        d(29, 1) = "仮定と結論が入れかわっている２つのことがらがあるとき，一方を他方の(　　　)という。"
        d(29, 2) = "逆"
        d(29, 3) = "ぎゃく"
        d(30, 1) = "ことがらが正しくないことを示す方法として，成り立たないことを示す例のことを(　　　)という。"
        d(30, 2) = "反例"
        d(30, 3) = "はんれい"
        d(31, 1) = "直角三角形で，直角に向かい合う辺を(　　　)という。"
        d(31, 2) = "斜辺"
        d(31, 3) = "しゃへん"
        d(32, 1) = "90°より小さい角を(　　　)という。"
        d(32, 2) = "鋭角"
        d(32, 3) = "えいかく"
        d(33, 1) = "90°より大きい角を(　　　)という。"
        d(33, 2) = "鈍角"
        d(33, 3) = "どんかく"
        d(34, 1) = "直角三角形の合同条件は，斜辺と１つの(　　　)がそれぞれ等しい。"
        d(34, 2) = "鋭角"
        d(34, 3) = "えいかく"
        d(35, 1) = "直角三角形の合同条件は，(　　　)と他の１辺がそれぞれ等しい。"
        d(35, 2) = "斜辺"
        d(35, 3) = "しゃへん"
        d(36, 1) = "四角形の向かい合う辺を(　　　)という。"
        d(36, 2) = "対辺"
        d(36, 3) = "たいへん"
        d(37, 1) = "四角形の向かい合う角を(　　　)という。"
        d(37, 2) = "対角"
        d(37, 3) = "たいかく"
        d(38, 1) = "２組の対辺がそれぞれ平行な四角形を(　　　　　　)という。"
        d(38, 2) = "平行四辺形"
        d(38, 3) = "へいこうしへんけい"
        d(39, 1) = "平行四辺形では，２組の対辺や２組の(　　　)がそれぞれ等しい。"
        d(39, 2) = "対角"
        d(39, 3) = "たいかく"
        d(40, 1) = "平行四辺形では，２組の(　　　)や２組の対角がそれぞれ等しい。"
        d(40, 2) = "対辺"
        d(40, 3) = "たいへん"
        d(41, 1) = "平行四辺形では，２つの対角線はそれぞれの(　　　)で交わる。"
        d(41, 2) = "中点"
        d(41, 3) = "ちゅうてん"
        d(42, 1) = "２組の対辺がそれぞれ等しい四角形は(　　　　　　)である。"
        d(42, 2) = "平行四辺形"
        d(42, 3) = "へいこうしへんけい"
        d(43, 1) = "２組の対角がそれぞれ等しい四角形は(　　　　　　)である。"
        d(43, 2) = "平行四辺形"
        d(43, 3) = "へいこうしへんけい"
        d(44, 1) = "２組の(　　　)がそれぞれ等しいか，または，２組の対角が等しい四角形は平行四辺形である。"
        d(44, 2) = "対辺"
        d(44, 3) = "たいへん"
        d(45, 1) = "２組の対辺がそれぞれ等しいか，または，２組の(　　　)が等しい四角形は平行四辺形である。"
        d(45, 2) = "対角"
        d(45, 3) = "たいかく"
        d(46, 1) = "２つの対角線がそれぞれの中点で交わる四角形は(　　　　　)である。"
        d(46, 2) = "平行四辺形"
        d(46, 3) = "へいこうしへんけい"
        d(47, 1) = "１組の(　　　)が平行で長さが等しい四角形は平行四辺形である。"
        d(47, 2) = "対辺"
        d(47, 3) = "たいへん"
        d(48, 1) = "１組の対辺が(　　　)で長さが等しい四角形は平行四辺形である。"
        d(48, 2) = "平行"
        d(48, 3) = "へいこう"
        d(49, 1) = "１組の対辺が平行で長さが等しい四角形は(　　　　　)である。"
        d(49, 2) = "平行四辺形"
        d(49, 3) = "へいこうしへんけい"
        d(50, 1) = "４つの辺が等しい四角形を(　　　　)という。"
        d(50, 2) = "ひし形"
        d(50, 3) = "ひしがた"
        d(51, 1) = "４つの角が等しい四角形を(　　　　)という。"
        d(51, 2) = "長方形"
        d(51, 3) = "ちょうほうけい"
        d(52, 1) = "４つの辺が等しく，４つの角が等しい四角形を(　　　　)という。"
        d(52, 2) = "正方形"
        d(52, 3) = "せいほうけい"
        d(53, 1) = "ひし形の対角線は(　　　)に交わる"
        d(53, 2) = "垂直"
        d(53, 3) = "すいちょく"
        d(54, 1) = "長方形の(　　　　)の長さは等しい。"
        d(54, 2) = "対角線"
        d(54, 3) = "たいかくせん"
        d(55, 1) = "正方形の(　　　　)は，垂直に交わり，長さが等しい。"
        d(55, 2) = "対角線"
        d(55, 3) = "たいかくせん"
        d(56, 1) = "１組の対辺が平行である四角形を(　　　)という。"
        d(56, 2) = "台形"
        d(56, 3) = "だいけい"
        d(57, 1) = "数や文字だけでつくられた式を(　　　　)という。"
        d(57, 2) = "単項式"
        d(57, 3) = "たんこうしき"
        d(58, 1) = "項が２つ以上ある式を(　　　　)という。"
        d(58, 2) = "多項式"
        d(58, 3) = "たこうしき"
        d(59, 1) = "多項式で数だけの項を(　　　　)という。"
        d(59, 2) = "定数項"
        d(59, 3) = "ていすうこう"
        d(60, 1) = "多項式で，次数の最も大きい項の次数を，その項の(　　　)という。"
        d(60, 2) = "次数"
        d(60, 3) = "じすう"
        d(61, 1) = "単項式や多項式で次数が１である式を(　　　)という。"
        d(61, 2) = "１次式"
        d(61, 3) = "1次式"
        d(62, 1) = "単項式や多項式で次数が２である式を(　　　)という。"
        d(62, 2) = "２次式"
        d(62, 3) = "2次式"
        d(63, 1) = "多項式で文字の部分が同じ項を(　　　　)という。"
        d(63, 2) = "同類項"
        d(63, 3) = "どうるいこう"
        d(64, 1) = "２つの文字を含む１次方程式を(　　　　　)という。"
        d(64, 2) = "２元１次方程式"
        d(64, 3) = "2元1次方程式"
        d(65, 1) = "方程式を成り立たせる値を(　　)という。"
        d(65, 2) = "解"
        d(65, 3) = "かい"
        d(66, 1) = "方程式を組にしたものを(　　　　　)という。"
        d(66, 2) = "連立方程式"
        d(66, 3) = "れんりつほうていしき"
        d(67, 1) = "方程式で解を求めることを(　　　　)という。"
        d(67, 2) = "解く"
        d(67, 3) = "とく"
        d(68, 1) = "連立方程式で，ある文字を含まない形の方程式をつくることを，その文字を(　　　)するという。"
        d(68, 2) = "消去"
        d(68, 3) = "しょうきょ"
        d(69, 1) = "連立方程式で，一方の文字を式を足したり引いたりして消去して解を解く方法を(　　　　)という。"
        d(69, 2) = "加減法"
        d(69, 3) = "かげんほう"
        d(70, 1) = "連立方程式で，一方の文字を式を代入して消去して解を解く方法を(　　　　)という。"
        d(70, 2) = "代入法"
        d(70, 3) = "だいにゅうほう"
        d(71, 1) = "yはxの関数でy=ax+bのように，yがxの１次式で表されるとき，yはxの(　　　　　)であるという。"
        d(71, 2) = "１次関数"
        d(71, 3) = "1次関数"
        d(72, 1) = "１次関数y=ax+bのグラフは(0,b)を通るが,bをこのグラフのy軸上の(　　　)という。"
        d(72, 2) = "切片"
        d(72, 3) = "せっぺん"
        d(73, 1) = "yの増加量をxの増加量で割ったものを(　　　　)という。"
        d(73, 2) = "変化の割合"
        d(73, 3) = "へんかのわりあい"
        d(74, 1) = "１次関数y=ax+bでは変化の割合は一定でxの(　　　　)aに等しい。"
        d(74, 2) = "係数"
        d(74, 3) = "けいすう"
        d(75, 1) = "１次関数y=ax+bのグラフでaを，このグラフの(　　　)という。"
        d(75, 2) = "傾き"
        d(75, 3) = "かたむき"
        d(76, 1) = "あることがらが起こった回数を全体の回数で割った値を(　　　　　)という。"
        d(76, 2) = "相対度数"
        d(76, 3) = "そうたいどすう"
        d(77, 1) = "あることがらが起こるであろうと予測できる割合を(　　　)という。"
        d(77, 2) = "確率"
        d(77, 3) = "かくりつ"
        d(78, 1) = "サイコロなどなげるときどの目も同じようにでると予想できるこのことを(　　　　　　　　)という。"
        d(78, 2) = "同様に確からしい"
        d(78, 3) = "どうようにたしからしい"
        d(79, 1) = "起こりうるすべて場合を木に似た線で表した図を(　　　　)という。"
        d(79, 2) = "樹形図"
        d(79, 3) = "じゅけいず"
        d(80, 1) = "Ａが起こらない確率＝１－(　　　　　)で求めることができる。"
        d(80, 2) = "Ａが起こる確率"
        d(80, 3) = "Aが起こる確率"
        d(81, 1) = "２桁の自然数はaとbを使うと，10の桁をaとすると(　　　)と表すことができる。"
        d(81, 2) = "10a+b"
        d(81, 3) = "１０ａ＋ｂ"
        d(82, 1) = "連続する整数は,nを整数とすると，次の整数は(　　　)と表すことができる。"
        d(82, 2) = "n+1"
        d(82, 3) = "ｎ＋１"
        d(83, 1) = "偶数を自然数nを使って2nと表すと次の偶数は(　　　)と表すことができる。"
        d(83, 2) = "2n+2"
        d(83, 3) = "２ｎ＋２"
        ' Blank rows past the last question. The shift loop reads row qm+1, which for the initial
        ' qm of 83 is row 84.
        d(84, 1) = ""
        d(84, 2) = ""
        d(84, 3) = ""
        d(85, 1) = ""
        d(85, 2) = ""
        d(85, 3) = ""
        d(86, 1) = ""
        d(86, 2) = ""
        d(86, 3) = ""
        d(87, 1) = ""
        d(87, 2) = ""
        d(87, 3) = ""
        d(88, 1) = ""
        d(88, 2) = ""
        d(88, 3) = ""
        d(89, 1) = ""
        d(89, 2) = ""
        d(89, 3) = ""

        ' Must match the last filled row, since the draw and the shift both treat rows 1..qm as
        ' the pool.
        qm = 83

    End Sub
    ''' <summary>
    ''' Enter in the answer box acts like the answer button.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            seitouhandan()

        End If


    End Sub
    ''' <summary>
    ''' Judges the typed answer against the current question. The checks run only while handankai is
    ''' 0, meaning a row has been drawn and not yet answered right.
    ''' </summary>
    Public Sub seitouhandan()
        ' Re-read on each call so values changed in Form43 take effect for the next milestone
        ' check.
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)
        kotae = TextBox1.Text
        ' Input of 22 characters or more is rejected with a warning before any judging and counts
        ' as neither right nor wrong. handankai is untouched, so the same question can still be
        ' answered.
        If Len(kotae) >= 22 Then
            Label5.ForeColor = Color.Red
            Label5.Text = "しっかり考えて入力しなさい！"
            MessageBox.Show("遊んではだめです。しっかりやりなさい！")
            Beep()
        Else
            If handankai = 0 Then
                ' Needs an exact string match with either accepted form. For row 11, both "n-2"
                ' and "ｎ－２" are right, but a mix of widths is not.
                If (kotae = scmoji) Or (kotae = scmoji2) Then
                    Label4.ForeColor = Color.Fuchsia
                    Label4.Text = "正解"
                    Label5.ForeColor = Color.DarkGreen
                    Label5.Text = "問題をクリックして下さい"
                    ' Removes the solved row by copying each later row up one place. With qm 83
                    ' and qma 10, rows 11..84 move to 10..83, so after the decrement the pool is
                    ' rows 1..82 and row 83 holds old row 84's blank. This must run before qm
                    ' drops, because the loop bound uses the old count.
                    For i = qma To qm
                        d(i, 1) = d(i + 1, 1)
                        d(i, 2) = d(i + 1, 2)
                        d(i, 3) = d(i + 1, 3)
                    Next
                    qm = qm - 1
                    marusu = marusu + 1

                    Label9.Text = Str(marusu)
                    ' Closes the question. Without this, pressing Enter again with the same text
                    ' would match scmoji again, shift out whichever row now sits at qma and count
                    ' another correct answer.
                    handankai = 1

                    Button1.Focus()
                    ' Form32 opens when the correct count reaches the first threshold (75 by
                    ' default) with every drawn question solved and no wrong attempts, e.g. 75
                    ' draws, 75 correct, 0 wrong. Each check uses equality, so it fires only on
                    ' the answer that hits the threshold exactly.
                    If marusu = marusuti1 And mondaisu = marusu And matigaisu = 0 Then
                        Form32.Show()
                        Form32.Focus()
                    End If

                    ' The second milestone tolerates up to two wrong attempts. A wrong try on a
                    ' question still counts, even if a later retry on that question is right.
                    If marusu = marusuti2 And mondaisu = marusu And (matigaisu <= 2) Then
                        Form31.Show()
                        Form31.Focus()
                    End If
                    ' The third threshold defaults to 83, the whole bank, so it needs a perfect
                    ' run through every question.
                    If marusu = marusuti3 And mondaisu = marusu And matigaisu = 0 Then
                        Form30.Show()
                        Form30.Focus()
                    End If

                Else
                    ' Empty input is ignored rather than counted as a mistake. A non-empty wrong
                    ' answer clears the box, adds one to matigaisu and leaves the same question
                    ' active for another try.
                    If TextBox1.Text <> "" Then
                        Label4.ForeColor = Color.Red
                        Label4.Text = "間違い"
                        Label5.ForeColor = Color.Red
                        Label5.Text = "答えを入れ直して下さい"
                        TextBox1.Clear()
                        TextBox1.Focus()
                        matigaisu = matigaisu + 1
                        Label11.Text = Str(matigaisu)


                    End If


                    TextBox1.Focus()



                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Draws a random row from the remaining pool and makes it current, resetting handankai to 0 so
    ''' seitouhandan will judge the next entry. Calling it again before answering replaces the
    ''' current question without removing it from the pool.
    ''' </summary>
    Public Sub question()
        ' With every row solved there is nothing left to draw, and handankai stays 1.
        If qm < 1 Then Exit Sub
        handankai = 0
        ' Counted at draw time, so skipping a question keeps mondaisu above marusu and blocks all
        ' three reward forms.
        mondaisu = mondaisu + 1
        Label7.Text = Str(mondaisu)
        Label4.Text = ""
        Call Randomize()
        ' Rnd returns a value in [0,1), and assigning it to an Integer rounds it, giving 1..qm.
        ' With qm 83, Rnd*82+1 lies in [1,83), and values above 82.5 round to 83; with qm 1 the
        ' result is always 1.
        qma = Rnd() * (qm - 1) + 1

        Label2.Text = d(qma, 1)
        ' seitouhandan compares against these copies, so they stay valid after the shift on a
        ' correct answer overwrites row qma.
        scmoji = d(qma, 2)
        scmoji2 = d(qma, 3)
        ' Shows qm before this question is solved, so the count includes the current one.
        Label12.Text = "問題数はあと" + Str(qm)
        TextBox1.Clear()
        TextBox1.Focus()

        Label4.Text = ""
        Label5.ForeColor = Color.DarkGreen
        Label5.Text = "答えを入力し解答をクリックして下さい"
    End Sub
 
 
End Class
