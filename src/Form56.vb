''' <summary>
''' Runs a fill-in-the-blank drill over 61 stored prompts, each with two accepted answers, and
''' retires a prompt once it is answered correctly. Clicking Button1 calls question, which draws a
''' random remaining row into Label2 and copies its answers into scmoji and scmoji2. Button2, or
''' Enter in TextBox1, calls seitouhandan, which judges TextBox1 against those copies. handankai is
''' the gate the two share: question sets it to 0 to open judging, and a correct answer sets it back
''' to 1 so the same prompt cannot be scored twice. Counts of prompts shown, correct answers and
''' wrong answers feed three threshold checks, which read their limits from Form43's text boxes and
''' may show Form32, Form31 or Form30.
''' </summary>
Public Class Form56
    ''' <summary>
    ''' Question table: column 1 holds the prompt, and columns 2 and 3 hold two accepted spellings
    ''' of its answer. Row 0 and column 0 are not used. Rows 1 to qm are the live ones, and the
    ''' shift in seitouhandan keeps them packed with no gaps.
    ''' </summary>
    Dim d(120, 3) As String
    Dim sc, scmoji, scmoji2, kotae As String
    ''' <summary>
    ''' qm is the number of live rows and starts at 61; qma is the row drawn by question, which
    ''' seitouhandan removes on a correct answer.
    ''' </summary>
    Dim qm, qma As Integer
    ''' <summary>
    ''' mondaisu counts prompts drawn, marusu counts correct answers and matigaisu counts wrong
    ''' non-empty answers. handankai is 0 while a drawn prompt awaits a correct answer and 1
    ''' otherwise.
    ''' </summary>
    Dim mondaisu, marusu, matigaisu, handankai As Integer
    ''' <summary>
    ''' Limits for the three award checks, reloaded from Form43's text boxes on every judgement.
    ''' </summary>
    Dim marusuti1, marusuti2, marusuti3 As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        question()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        seitouhandan()
    End Sub

    ''' <summary>
    ''' Clears the labels, zeroes the counters, seeds the random generator, writes default
    ''' thresholds into Form43 and loads the table. qm must equal the number of filled rows. To add
    ''' a prompt, fill the next row and raise qm, keeping qm below 120 because removal reads row
    ''' qm+1.
    ''' </summary>
    Sub New()
        
        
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
        ' These writes replace whatever Form43's boxes held at this point. Val reads only the
        ' leading number, so text such as "abc" gives 0. A threshold of 0 can never match, because
        ' marusu is at least 1 when the checks run.
        Form43.TextBox1.Text = "50"
        Form43.TextBox2.Text = "55"
        Form43.TextBox3.Text = "61"
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)


        ' Column 3 is either the same answer in full-width characters or the factors in reverse
        ' order. Matching is exact, so any other spelling, spacing or mix of widths is marked
        ' wrong.
        d(1, 1) = "単項式や多項式の積の形で表された式を，かっこをはずして１つの多項式にすることを(　　　)するという。"
        d(1, 2) = "展開"
        d(1, 3) = "てんかい"
        d(2, 1) = "展開の公式　(x+a)(x+b)=(　　　　　　　　)である。半角で入力すること"
        d(2, 2) = "x²+(a+b)x+ab"
        d(2, 3) = "ｘ²＋（ａ＋ｂ）ｘ＋ａｂ"
        d(3, 1) = "展開の公式　(x+a)²=(　　　　　　　　)である。半角で入力すること"
        d(3, 2) = "x²+2ax+a²"
        d(3, 3) = "ｘ²＋２ａｘ＋ａ²"
        d(4, 1) = "展開の公式　(x-a)²=(　　　　　　　　)である。半角で入力すること"
        d(4, 2) = "x²-2ax+a²"
        d(4, 3) = "ｘ²－２ａｘ＋ａ²"
        d(5, 1) = "展開の公式　(x-a)(x+a)=(　　　　　　　　)である。半角で入力すること"
        d(5, 2) = "x²-a²"
        d(5, 3) = "ｘ²－ａ²"
        d(6, 1) = "１つの式がいくつかの積の形に表せるとき，かけ合わされたおのおのの式を，もとの式の(　　　)という。"
        d(6, 2) = "因数"
        d(6, 3) = "いんすう"
        d(7, 1) = "多項式を因数の積の形にすることを(　　　　　)するという。"
        d(7, 2) = "因数分解"
        d(7, 3) = "いんすうぶんかい"
        d(8, 1) = "因数分解の公式　x²+2ax+a²＝(　　　　　　　)である。半角で入力すること"
        d(8, 2) = "(x+a)²"
        d(8, 3) = "（ｘ＋ａ）²"
        d(9, 1) = "因数分解の公式　x²+(a+b)x+ab＝(　　　　　　　)である。半角で入力すること"
        d(9, 2) = "(x+a)(x+b)"
        ' Here column 3 accepts the factors in the other order instead of a full-width form.
        d(9, 3) = "(x+b)(x+a)"
        d(10, 1) = "因数分解の公式　x²-2ax+a²＝(　　　　　　　)である。半角で入力すること"
        d(10, 2) = "(x-a)²"
        d(10, 3) = "（ｘ－ａ）²"
        d(11, 1) = "因数分解の公式　x²-a²＝(　　　　　　　)である。半角で入力すること"
        d(11, 2) = "(x+a)(x-a)"
        d(11, 3) = "(x-a)(x+a)"
        d(12, 1) = "１とその数自身の積以外に２つの自然数の積の形に表せない自然数を(　　　)という。"
        d(12, 2) = "素数"
        d(12, 3) = "そすう"
        d(13, 1) = "自然数nをいくつかの自然数の積の形で表すとき，かけ合わされたおのおのの数をnの(　　　)という。"
        d(13, 2) = "因数"
        d(13, 3) = "いんすう"
        d(14, 1) = "因数が素数であるとき，その因数を(　　　　)という。"
        d(14, 2) = "素因数"
        d(14, 3) = "そいんすう"
        d(15, 1) = "自然数nを素因数だけの積の形で表すことを，nを(　　　　　　　)するという。"
        d(15, 2) = "素因数分解"
        d(15, 3) = "そいんすうぶんかい"
        d(16, 1) = "２乗するとaになる数を，aの(　　　　　)という。"
        d(16, 2) = "平方根"
        d(16, 3) = "へいほうこん"
        d(17, 1) = "(　　　　)の平方根はない。"
        d(17, 2) = "負の数"
        d(17, 3) = "ふのすう"
        d(18, 1) = "0の平方根は(　　　)である。"
        d(18, 2) = "0"
        d(18, 3) = "０"
        d(19, 1) = "正の数の平方根は，正の数と負の数があり，その(　　　　)は等しい。"
        d(19, 2) = "絶対値"
        d(19, 3) = "ぜったいち"
        d(20, 1) = "√を(　　　)といい，ルートと読む"
        d(20, 2) = "根号"
        d(20, 3) = "こんごう"
        d(21, 1) = "分数の形に表すことができない数を(　　　　)という。"
        d(21, 2) = "無理数"
        d(21, 3) = "むりすう"
        d(22, 1) = "分数の形に表すことができる数を(　　　　)という。"
        d(22, 2) = "有理数"
        d(22, 3) = "ゆうりすう"
        d(23, 1) = "分母に根号を含まない形にすることを(　　　　)するという。"
        d(23, 2) = "有理化"
        d(23, 3) = "ゆうりか"
        d(24, 1) = "式を整理して(２次式)＝0の形になる方程式を(　　　　　　)という。"
        d(24, 2) = "２次方程式"
        d(24, 3) = "2次方程式"
        d(25, 1) = "２次方程式を成り立たせる文字の値を，その２次方程式の(　　　)という。"
        d(25, 2) = "解"
        d(25, 3) = "かい"
        d(26, 1) = "２次方程式の全ての解を求めることを(　　　)という。"
        d(26, 2) = "解く"
        d(26, 3) = "とく"
        d(27, 1) = "yはxの関数で，y=ax²という式で表せるとき，yはxの２乗に(　　　)するという。"
        d(27, 2) = "比例"
        d(27, 3) = "ひれい"
        d(28, 1) = "関数y=ax²のグラフは，(　　　　)といわれる曲線である。"
        d(28, 2) = "放物線"
        d(28, 3) = "ほうぶつせん"
        d(29, 1) = "関数y=ax²でxがmからnまで増加するとき，変化の割合は＝(　　　)である。"
        d(29, 2) = "a(m+n)"
        d(29, 3) = "ａ（ｍ＋ｎ）"
        d(30, 1) = "ある図形を拡大したり縮小したりしたときの図形があるとき，その図形ともとの図形は(　　　)であるという。"
        d(30, 2) = "相似"
        d(30, 3) = "そうじ"
        d(31, 1) = "相似の記号は(　　　)である。（変換をしていくと現れます）"
        d(31, 2) = "∽"
        d(31, 3) = "∽"
        d(32, 1) = "相似な位置にある場合，対応する点どうしを結ぶ直線は１点で交わる。この点を(　　　　　)という。"
        d(32, 2) = "相似の中心"
        d(32, 3) = "そうじのちゅうしん"
        d(33, 1) = "相似な図形では，対応する線分の長さの(　　　　)はすべて等しい。"
        d(33, 2) = "比"
        d(33, 3) = "ひ"
        d(34, 1) = "相似な図形では，対応する(　　　)の大きさはそれぞれ等しい。"
        d(34, 2) = "角"
        d(34, 3) = "かく"
        d(35, 1) = "相似な図形で，対応する線分の長さの比を(　　　　　)という。"
        d(35, 2) = "相似比"
        d(35, 3) = "そうじひ"
        d(36, 1) = "三角形の相似条件は，３組の(　　　　　)がすべて等しい。"
        d(36, 2) = "辺の比"
        d(36, 3) = "へんのひ"
        d(37, 1) = "三角形の相似条件は，２組の辺の比が等しく，(　　　　　)が等しい。"
        d(37, 2) = "その間の角"
        d(37, 3) = "そのあいだのかく"
        d(38, 1) = "三角形の相似条件は，２組の(　　　　　)がそれぞれ等しい。"
        d(38, 2) = "角"
        d(38, 3) = "かく"
        d(39, 1) = "△ABCの辺AB，AC上にそれぞれD，Eをとるとき，DE//BCならばAD:AB=AE:AC=(　　　　)が成り立つ。半角で"
        d(39, 2) = "DE:BC"
        d(39, 3) = "ＤＥ：ＢＣ"
        d(40, 1) = "△ABCの辺AB，AC上にそれぞれD，Eをとるとき，DE//BCならばAD:DB=(　　　　)が成り立つ。半角で"
        d(40, 2) = "AE:EC"
        d(40, 3) = "ＡＥ：ＥＣ"
        d(41, 1) = "△ABCの辺AB，AC上にそれぞれD，Eをとるとき，AD:AB=AE:ACならば(　　　　)が成り立つ。半角で"
        d(41, 2) = "DE//BC"
        d(41, 3) = "ＤＥ／／ＢＣ"
        d(42, 1) = "△ABCの辺AB，AC上にそれぞれD，Eをとるとき，AD:DB=AE:ECならば(　　　　)が成り立つ。半角で"
        d(42, 2) = "DE//BC"
        d(42, 3) = "ＤＥ／／ＢＣ"
        d(43, 1) = "△ABCの辺AB，AC上にそれぞれ中点D，Eをとるとき，(　　　　　)，2DE=BCが成り立つ。半角で"
        d(43, 2) = "DE//BC"
        d(43, 3) = "ＤＥ／／ＢＣ"
        d(44, 1) = "３つ以上の平行線に２直線が交わるとき，２直線は平行線によって等しい(　　)に分けられる。"
        d(44, 2) = "比"
        d(44, 3) = "ひ"
        d(45, 1) = "相似な平面図形において，相似比がm:nのとき，面積比は(　　　　)である。半角で"
        d(45, 2) = "m²:n²"
        d(45, 3) = "ｍ²：ｎ²"
        d(46, 1) = "相似な立体において，相似比がm:nのとき，体積比は(　　　　)である。半角で"
        d(46, 2) = "m³:n³"
        d(46, 3) = "ｍ³：ｎ³"
        d(47, 1) = "弧に対して円周上にできる角を(　　　　)という。"
        d(47, 2) = "円周角"
        d(47, 3) = "えんしゅうかく"
        d(48, 1) = "１つの弧に対する円周角の大きさは，(　　　　)の２分の１である。"
        d(48, 2) = "中心角"
        d(48, 3) = "ちゅうしんかく"
        d(49, 1) = "同じ弧に対する(　　　　)の大きさはすべて等しい。"
        d(49, 2) = "円周角"
        d(49, 3) = "えんしゅうかく"
        d(50, 1) = "半円の弧の対する円周角は(　　)°である。半角数字で入力"
        d(50, 2) = "90"
        d(50, 3) = "９０"
        d(51, 1) = "等しい弧に対する(　　　　)は等しい。"
        d(51, 2) = "円周角"
        d(51, 3) = "えんしゅうかく"
        d(52, 1) = "等しい円周角に対する(　　　)は等しい。"
        d(52, 2) = "弧"
        d(52, 3) = "こ"
        d(53, 1) = "２点P，Qが直線ABについて同じ側にあるとき，∠APB=∠AQBならば，４点A,B,P,Qは１つの(　　　　)にある。"
        d(53, 2) = "円周上"
        d(53, 3) = "えんしゅうじょう"
        d(54, 1) = "円外の１点からその円にひいた２つの(　　　　)はの長さは等しい。"
        d(54, 2) = "接線"
        d(54, 3) = "せっせん"
        d(55, 1) = "直角三角形で斜辺の長さをc，他の２辺をaとbとするとc²=(　　　　　)が成り立つ。半角で"
        d(55, 2) = "a²+b²"
        d(55, 3) = "b²+a²"
        d(56, 1) = "三平方の定理は(　　　　　　)の定理ともいう。"
        d(56, 2) = "ピタゴラス"
        d(56, 3) = "ピタゴラス"
        d(57, 1) = "三角形の三辺にa²＋b²=c²の関係があるとき，cを斜辺とする(　　　　　)になる。"
        d(57, 2) = "直角三角形"
        d(57, 3) = "ちょっかくさんかくけい"
        d(58, 1) = "ある集団の特徴を調べるとき，その集団すべてのものを調べる調査を(　　　　　)という。"
        d(58, 2) = "全数調査"
        d(58, 3) = "ぜんすうちょうさ"
        d(59, 1) = "ある集団の特徴を調べるとき，その集団一部を調べる全体を推測する調査を(　　　　　)という。"
        d(59, 2) = "標本調査"
        d(59, 3) = "ひょうほんちょうさ"
        d(60, 1) = "標本調査で，調査の対象となっている集団を(　　　　)という。"
        d(60, 2) = "母集団"
        d(60, 3) = "ぼしゅうだん"
        d(61, 1) = "標本調査で，調査するために取り出した集団の一部を(　　　　)という。"
        d(61, 2) = "標本"
        d(61, 3) = "ひょうほん"
        ' Removal copies row qm+1 into row qm. With qm starting at 61, row 62's blanks are what
        ' slides into the vacated last live slot.
        d(62, 1) = ""
        d(62, 2) = ""
        d(62, 3) = ""
        d(63, 1) = ""
        d(63, 2) = ""
        d(63, 3) = ""
        d(64, 1) = ""
        d(64, 2) = ""
        d(64, 3) = ""
        d(65, 1) = ""
        d(65, 2) = ""
        d(65, 3) = ""
        d(66, 1) = ""
        d(66, 2) = ""
        d(66, 3) = ""
        d(67, 1) = ""
        d(67, 2) = ""
        d(67, 3) = ""
        d(68, 1) = ""
        d(68, 2) = ""
        d(68, 3) = ""
        d(69, 1) = ""
        d(69, 2) = ""
        d(69, 3) = ""
        d(70, 1) = ""
        d(70, 2) = ""
        d(70, 3) = ""
        d(71, 1) = ""
        d(71, 2) = ""
        d(71, 3) = ""
        d(72, 1) = ""
        d(72, 2) = ""
        d(72, 3) = ""
        d(73, 1) = ""
        d(73, 2) = ""
        d(73, 3) = ""
        d(74, 1) = ""
        d(74, 2) = ""
        d(74, 3) = ""
        d(75, 1) = ""
        d(75, 2) = ""
        d(75, 3) = ""
        d(76, 1) = ""
        d(76, 2) = ""
        d(76, 3) = ""
        d(77, 1) = ""
        d(77, 2) = ""
        d(77, 3) = ""
        d(78, 1) = ""
        d(78, 2) = ""
        d(78, 3) = ""
        d(79, 1) = ""
        d(79, 2) = ""
        d(79, 3) = ""
        d(80, 1) = ""
        d(80, 2) = ""
        d(80, 3) = ""
        d(81, 1) = ""
        d(81, 2) = ""
        d(81, 3) = ""
        d(82, 1) = ""
        d(82, 2) = ""
        d(82, 3) = ""
        d(83, 1) = ""
        d(83, 2) = ""
        d(83, 3) = ""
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
        d(90, 1) = ""
        d(90, 2) = ""
        d(90, 3) = ""
        d(91, 1) = ""
        d(91, 2) = ""
        d(91, 3) = ""
        d(92, 1) = ""
        d(92, 2) = ""
        d(92, 3) = ""
        d(93, 1) = ""
        d(93, 2) = ""
        d(93, 3) = ""
        d(94, 1) = ""
        d(94, 2) = ""
        d(94, 3) = ""
        d(95, 1) = ""
        d(95, 2) = ""
        d(95, 3) = ""
        d(96, 1) = ""
        d(96, 2) = ""
        d(96, 3) = ""
        d(97, 1) = ""
        d(97, 2) = ""
        d(97, 3) = ""
        d(98, 1) = ""
        d(98, 2) = ""
        d(98, 3) = ""
        d(99, 1) = ""
        d(99, 2) = ""
        d(99, 3) = ""
        d(100, 1) = ""
        d(100, 2) = ""
        d(100, 3) = ""
        d(101, 1) = ""
        d(101, 2) = ""
        d(101, 3) = ""
        d(102, 1) = ""
        d(102, 2) = ""
        d(102, 3) = ""
        d(103, 1) = ""
        d(103, 2) = ""
        d(103, 3) = ""
        d(104, 1) = ""
        d(104, 2) = ""
        d(104, 3) = ""
        d(105, 1) = ""
        d(105, 2) = ""
        d(105, 3) = ""
        d(106, 1) = ""
        d(106, 2) = ""
        d(106, 3) = ""
        d(107, 1) = ""
        d(107, 2) = ""
        d(107, 3) = ""
        d(108, 1) = ""
        d(108, 2) = ""
        d(108, 3) = ""
        d(109, 1) = ""
        d(109, 2) = ""
        d(109, 3) = ""
        d(110, 1) = ""
        d(110, 2) = ""
        d(110, 3) = ""
        d(111, 1) = ""
        d(111, 2) = ""
        d(111, 3) = ""
        d(112, 1) = ""
        d(112, 2) = ""
        d(112, 3) = ""
        d(113, 1) = ""
        d(113, 2) = ""
        d(113, 3) = ""
        d(114, 1) = ""
        d(114, 2) = ""
        d(114, 3) = ""
        d(115, 1) = ""
        d(115, 2) = ""
        d(115, 3) = ""
        d(116, 1) = ""
        d(116, 2) = ""
        d(116, 3) = ""
        d(117, 1) = ""
        d(117, 2) = ""
        d(117, 3) = ""
        d(118, 1) = ""
        d(118, 2) = ""
        d(118, 3) = ""
        d(119, 1) = ""
        d(119, 2) = ""
        d(119, 3) = ""
        ' Must match the last filled row, since question draws only from rows 1 to qm.
        qm = 61
    End Sub
 
    
    ''' <summary>
    ''' Enter in the answer box judges the answer in the same way Button2 does.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then seitouhandan()
    End Sub

    ''' <summary>
    ''' Judges TextBox1 against the current prompt's answers. Input of 22 or more characters is
    ''' refused with a warning and changes no counter or state. Otherwise nothing happens unless
    ''' handankai is 0, so Enter before the first question or after a correct answer is ignored.
    ''' </summary>
    Sub seitouhandan()
        ' Rereading the thresholds here picks up any change made on Form43 since the last
        ' judgement.
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)
        kotae = TextBox1.Text
        ' Len counts characters. "x²+(a+b)x+ab" counts 12 and passes, while any 22-character entry
        ' is refused before judging and the box is left as typed.
        If Len(kotae) >= 22 Then
            Label5.ForeColor = Color.Red
            Label5.Text = "しっかり考えて入力しなさい！"
             Call MessageBox.Show("遊んではだめです。しっかりやりなさい！")
            Beep()

        Else

            If handankai = 0 Then
                ' Either stored spelling counts, compared by plain string equality against the
                ' copies taken when the prompt was drawn.
                If kotae = scmoji Or kotae = scmoji2 Then
                    Label4.ForeColor = Color.Fuchsia
                    Label4.Text = "正解"
                    Label5.ForeColor = Color.DarkGreen
                    Label5.Text = "問題をクリックして下さい"
                    Dim i As Integer
                    ' Deletes row qma by copying each following row one place up. For example,
                    ' with qm = 61 and qma = 3, rows 4 to 62 move into rows 3 to 61, so the old
                    ' row 3 is gone and row 61 becomes blank. When qma = qm, only the blank row
                    ' qm+1 is copied over it.
                    For i = qma To qm Step 1
                        d(i, 1) = d(i + 1, 1)
                        d(i, 2) = d(i + 1, 2)
                        d(i, 3) = d(i + 1, 3)
                    Next
                    ' Shrinks the live range so question never draws the now-blank last row.
                    qm = qm - 1
                    marusu = marusu + 1
                    Label9.Text = Str(marusu)
                    ' Closes judging until question runs again, so pressing Enter again cannot add
                    ' another correct answer.
                    handankai = 1
                    Button1.Focus()
                    ' mondaisu = marusu holds only while every drawn prompt was answered correctly
                    ' before the next draw. Drawing again while a prompt is unanswered leaves
                    ' mondaisu ahead permanently. With the defaults, this shows Form32 at 50
                    ' correct answers with no mistakes.
                    If marusu = marusuti1 And mondaisu = marusu And matigaisu = 0 Then Form32.Show() : Form32.Focus()
                    ' Same check at the second threshold (default 55), but it allows up to two
                    ' mistakes.
                    If marusu = marusuti2 And mondaisu = marusu And matigaisu <= 2 Then Form31.Show() : Form31.Focus()
                    ' The default of 61 equals the table size, so this fires only when every
                    ' prompt is cleared with no mistakes.
                    If marusu = marusuti3 And mondaisu = marusu And matigaisu = 0 Then Form30.Show() : Form30.Focus()
                Else
                    ' An empty box is neither marked wrong nor counted; focus simply returns to
                    ' it.
                    If TextBox1.Text <> "" Then
                        Label4.ForeColor = Color.Red
                        Label4.Text = "間違い"
                        Label5.ForeColor = Color.Red
                        Label5.Text = "答えを入れ直して下さい"
                        TextBox1.Clear()
                        TextBox1.Focus()
                        ' handankai stays 0 after a wrong answer, so the same prompt can be
                        ' retried, and each wrong try adds one.
                        matigaisu = matigaisu + 1
                        Label11.Text = Str(matigaisu)
                    End If
                    TextBox1.Focus()

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Draws a remaining prompt and opens judging for it. Each call that passes the guard adds one
    ''' to mondaisu, even if the previous prompt was never answered. The new draw replaces scmoji
    ''' and scmoji2, so the earlier prompt can no longer be scored.
    ''' </summary>
    Sub question()
        ' With every row solved there is nothing left to draw, and handankai stays 1.
        If qm < 1 Then Exit Sub
        handankai = 0
        mondaisu = mondaisu + 1
        Label7.Text = Str(mondaisu)
        Label4.Text = ""

        Randomize()
        ' Gives a row from 1 to qm. For qm = 61, Rnd()*60+1 lies in [1, 61), and the Integer
        ' assignment rounds that to 1..61. Rows 1 and 61 each get about half the chance of the
        ' others. This needs qm >= 1.
        qma = Rnd() * (qm - 1) + 1
        ' The answers are copied out here because a correct answer shifts the rows, after which
        ' row qma holds a different prompt.
        Label2.Text = d(qma, 1)
        scmoji = d(qma, 2)
        scmoji2 = d(qma, 3)
        ' qm has not yet been reduced, so the remaining count shown includes the prompt just
        ' displayed.
        Label12.Text = "問題数はあと" + Str(qm)
        TextBox1.Clear()
        TextBox1.Focus()
        Label4.Text = ""
        Label5.ForeColor = Color.DarkGreen
        Label5.Text = "答えを入力し解答をクリックして下さい"
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Answers such as "x²-a²" and "m³:n³" need superscript characters for the exact match.
        ' These buttons add them at the end of the box, not at the caret.
        TextBox1.AppendText("²")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1.AppendText("³")
    End Sub
End Class
