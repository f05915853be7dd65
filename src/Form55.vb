''' <summary>
''' Runs a quiz that shows a random fill-in-the-blank definition from a built-in table and checks
''' the typed answer against that row's two accepted spellings. The constructor fills the table,
''' sets the three milestone counts on Form43 and leaves the form idle until the question button is
''' pressed. question picks a live row, stores its answers and opens the judging gate (handankai).
''' seitouhandan compares the input, removes a solved row so it cannot come back, and updates the
''' counters. When a correct answer brings the counts to an exact milestone, it shows Form32, Form31
''' or Form30.
''' </summary>
Public Class Form55

    ''' <summary>
    ''' Only rows 1 to 133 and columns 1 to 3 are filled: column 1 is the question text, column 2
    ''' the main answer, column 3 a second accepted form such as a kana reading or half-width
    ''' digits. Row 0, column 0 and rows 134 to 140 stay Nothing.
    ''' </summary>
    Dim d(140, 3) As String        '問題数：この場合，kokugo
    Dim sc As String
    Dim scmoji As String
    Dim scmoji2 As String
    Dim kotae As String
    Dim qm As Integer         'アーキプロブレムの行の数（上限）
    Dim qma As Integer        'アーキプロブレムの行から取り出した乱数
    ''' <summary>
    ''' Counts questions drawn, including one that is redrawn before it is answered, so skipping a
    ''' question stops every milestone from firing.
    ''' </summary>
    Dim mondaisu As Integer
    Dim marusu As Integer
    ''' <summary>
    ''' Wrong answers do not raise mondaisu, so mistakes alone never break the mondaisu = marusu
    ''' test used for milestones.
    ''' </summary>
    Dim matigaisu As Integer
    ''' <summary>
    ''' Set to 0 while a question is waiting for an answer and to 1 otherwise; seitouhandan judges
    ''' answers only while it is 0.
    ''' </summary>
    Dim handankai As Integer
    ''' <summary>
    ''' Milestone targets read from Form43's text boxes; each one is compared with marusu by exact
    ''' equality.
    ''' </summary>
    Dim marusuti1 As Integer
    Dim marusuti2 As Integer
    Dim marusuti3 As Integer


    ''' <summary>
    ''' Button1 draws the next question.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        question()
    End Sub

    ''' <summary>
    ''' Button2 submits the typed answer, the same as pressing Enter in TextBox1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        seitouhandan()
    End Sub

    Public Sub New()
        InitializeComponent()
        Randomize()             'いろいろの所で，乱数が使われるのでその前の準備

        ' Clears the result and question labels and zeroes every counter, so a new instance starts
        ' with no score and with judging turned off.
        Label4.Text = ""
        Label2.Text = ""
        Label5.ForeColor = Color.DarkGreen
        Label5.Text = "問題をクリックして下さい" : mondaisu = 0
        marusu = 0 : matigaisu = 0
        handankai = 1 '問題を出すまでは判定しない
        Label7.Text = "" : Label9.Text = "" : Label11.Text = ""

        ' Writes the default milestone values into the default instance of Form43, overwriting
        ' whatever it held, each time this form is constructed.
        Form43.TextBox1.Text = ("100")
        Form43.TextBox2.Text = ("110")
        Form43.TextBox3.Text = ("130")

        ' Val reads the leading number in the text; text with no number gives 0.
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)


        ' Each row gives the question and then the two accepted answers; at least one reading is
        ' needed because the input must match exactly.
        d(1, 1) = "＋６℃や－５℃の＋と－を(　　　)という。"
        d(1, 2) = "符号"
        d(1, 3) = "ふごう"
        d(2, 1) = "０より大きい数を(　　　)という。"
        d(2, 2) = "正の数"
        d(2, 3) = "せいのすう"
        d(3, 1) = "０より小さい数を(　　　)という。"
        d(3, 2) = "負の数"
        d(3, 3) = "ふのすう"
        d(4, 1) = "正の整数のことを(　　　)という。"
        d(4, 2) = "自然数"
        d(4, 3) = "しぜんすう"
        d(5, 1) = "数で＋や－の符号を付けない数は(　　　)である。"
        d(5, 2) = "０"
        ' Here the second form is a half-width digit, so typing either the full-width or the
        ' half-width zero counts as correct.
        d(5, 3) = "0"
        d(6, 1) = "数直線上で数0に対応している点Ｏを(　　　)という。"
        d(6, 2) = "原点"
        d(6, 3) = "げんてん"
        d(7, 1) = "数直線上で右の方向を(　　　　)という。"
        d(7, 2) = "正の方向"
        d(7, 3) = "せいのほうこう"
        d(8, 1) = "数直線上で左の方向を(　　　　)という。"
        d(8, 2) = "負の方向"
        d(8, 3) = "ふのほうこう"
        d(9, 1) = "数の大小関係を表す記号＜，＞を(　　　　)という。"
        d(9, 2) = "不等号"
        d(9, 3) = "ふとうごう"
        d(10, 1) = "５＞－１の＞を(　　　　)と読む"
        d(10, 2) = "大なり"
        d(10, 3) = "だいなり"
        d(11, 1) = "－２＜０の＜を(　　　　)と読む"
        d(11, 2) = "小なり"
        d(11, 3) = "しょうなり"
        d(12, 1) = "－３＜４は，－３は４より(　　　　)という意味である。"
        d(12, 2) = "小さい"
        d(12, 3) = "ちいさい"
        d(13, 1) = "－２＞－５は，－２は－５より(　　　　)という意味である。"
        d(13, 2) = "大きい"
        d(13, 3) = "おおきい"
        d(14, 1) = "数直線上で，ある数の表す点の原点からの距離を(　　　　)という。"
        d(14, 2) = "絶対値"
        d(14, 3) = "ぜったいち"
        d(15, 1) = "数から符号を取り除いたものを(　　　　)と考えることができる。"
        d(15, 2) = "絶対値"
        d(15, 3) = "ぜったいち"
        d(16, 1) = "絶対値が一つしかない数は(　　)である。"
        d(16, 2) = "０"
        d(16, 3) = "0"
        d(17, 1) = "(　　)の数は，その絶対値が大きいほど大きい。"
        d(17, 2) = "正"
        d(17, 3) = "せい"
        d(18, 1) = "負の数は，その(　　　　)が大きいほど小さい。"
        d(18, 2) = "絶対値"
        d(18, 3) = "ぜったいち"
        d(19, 1) = "たし算のことを(　　　)といい，その結果が和である。"
        d(19, 2) = "加法"
        d(19, 3) = "かほう"
        d(20, 1) = "同符号の２数の加法は，共通の符号をで，２数の絶対値の(　　　)である。"
        d(20, 2) = "和"
        d(20, 3) = "わ"
        d(21, 1) = "異符号の２数の加法は，(　　　　)の大きい方の符号をつけ，(　　　　)の大きい方から小さい方をひいた差である。"
        d(21, 2) = "絶対値"
        d(21, 3) = "ぜったいち"
        d(22, 1) = "a+b=b+aを加法の(　　　)法則という。"
        d(22, 2) = "交換"
        d(22, 3) = "こうかん"
        d(23, 1) = "(a+b)+c=a+(b+c)を加法の(　　　)法則という"
        d(23, 2) = "結合"
        d(23, 3) = "けつごう"
        d(24, 1) = "ひき算のことを(　　　)といい，その結果を差という。"
        d(24, 2) = "減法"
        d(24, 3) = "げんぽう"
        d(25, 1) = "減法は，ひく数の符号を変えて，(　　　)に直してから計算する。"
        d(25, 2) = "加法"
        d(25, 3) = "かほう"
        d(26, 1) = "式を加法だけの式に直したとき，それぞれの数を(　　　)という。"
        d(26, 2) = "項"
        d(26, 3) = "こう"
        d(27, 1) = "(＋９)＋(－３)＋(＋２)で＋９や＋２は(　　　　)である。"
        d(27, 2) = "正の項"
        d(27, 3) = "せいのこう"
        d(28, 1) = "(＋５)＋(－６)＋(＋１)＋(－７)で－６や－７は(　　　　)である。"
        d(28, 2) = "負の項"
        d(28, 3) = "ふのこう"
        d(29, 1) = "かけ算のことを(　　　)といい，その結果が積である。"
        d(29, 2) = "乗法"
        d(29, 3) = "じょうほう"
        d(30, 1) = "a×b=b×aは乗法の(　　　)法則という。"
        d(30, 2) = "交換"
        d(30, 3) = "こうかん"
        d(31, 1) = "(a×b)×c＝a×(b×c)は乗法の(　　　)法則という。"
        d(31, 2) = "結合"
        d(31, 3) = "けつごう"
        d(32, 1) = "積の符号は，負の数が(　　　)個のとき，正の符号になる。"
        d(32, 2) = "偶数"
        d(32, 3) = "ぐうすう"
        d(33, 1) = "積の符号は，負の数が(　　　)個のとき，負の符号になる。"
        d(33, 2) = "奇数"
        d(33, 3) = "きすう"
        d(34, 1) = "５×５は５²と表し，５の(　　　)と読む。（自乗ともいう。）"
        d(34, 2) = "２乗"
        d(34, 3) = "2乗"
        d(35, 1) = "５³の３はかけ合わせた個数を意味し累乗の(　　　)という。"
        d(35, 2) = "指数"
        d(35, 3) = "しすう"
        d(36, 1) = "同じ数をいくつかかけ合わせたものを。その数の(　　　)という。"
        d(36, 2) = "累乗"
        d(36, 3) = "るいじょう"
        d(37, 1) = "わり算のことを(　　　)といい，その結果を商という。"
        d(37, 2) = "除法"
        d(37, 3) = "じょほう"
        d(38, 1) = "２数の積が＋１になるとき，一方の数を他方の数の(　　　)という。"
        d(38, 2) = "逆数"
        d(38, 3) = "ぎゃくすう"
        d(39, 1) = "ある数の(　　　)は，その数の分数の分子と分母を入れ替えた数である。"
        d(39, 2) = "逆数"
        d(39, 3) = "ぎゃくすう"
        d(40, 1) = "逆数がない数は(　　　)である。"
        d(40, 2) = "０"
        d(40, 3) = "0"
        d(41, 1) = "加法，減法，乗法，除法をまとめて(　　　)という。"
        d(41, 2) = "四則"
        d(41, 3) = "しそく"
        d(42, 1) = "いくつかの「もの」からなる「集まり」を(　　　)という。たとえば，自然数全体の集まりを自然数の(　　　)という。"
        d(42, 2) = "集合"
        d(42, 3) = "しゅうごう"
        d(43, 1) = "式の表し方で，3×xは(　　　)と表す。"
        d(43, 2) = "３ｘ"
        d(43, 3) = "3x"
        d(44, 1) = "商の表し方は，除法の記号÷は使わないで，(　　　　)の形で書く。"
        d(44, 2) = "分数"
        d(44, 3) = "ぶんすう"
        d(45, 1) = "式の中の文字を数字に置き換えることを，文字に数を(　　　)するという。"
        d(45, 2) = "代入"
        d(45, 3) = "だいにゅう"
        d(46, 1) = "代入して計算した結果を(　　　　)という。"
        d(46, 2) = "式の値"
        d(46, 3) = "しきのあたい"
        d(47, 1) = "5x-7の5xや-7を式5x-7の(　　)という。"
        d(47, 2) = "項"
        d(47, 3) = "こう"
        d(48, 1) = "文字を含む項の数の部分，たとえば，5xの5の部分を(　　　)という。"
        d(48, 2) = "係数"
        d(48, 3) = "けいすう"
        d(49, 1) = "等号＝を使って，２つの数量が等しい関係を表した式を(　　　)という。"
        d(49, 2) = "等式"
        d(49, 3) = "とうしき"
        d(50, 1) = "等式で左側の部分を(　　　)という。"
        d(50, 2) = "左辺"
        d(50, 3) = "さへん"
        d(51, 1) = "等式で右側の部分を(　　　)という。"
        d(51, 2) = "右辺"
        d(51, 3) = "うへん"
        d(52, 1) = "等式で左辺と右辺を合わせて(　　　)という。"
        d(52, 2) = "両辺"
        d(52, 3) = "りょうへん"
        d(53, 1) = "不等号＞，＜，≧，≦を使って，数量の大小関係を表した式を(　　　　　)という。"
        d(53, 2) = "不等式"
        d(53, 3) = "ふとうしき"
        d(54, 1) = "x≧10は，xの値が10(　　　)を表している。"
        d(54, 2) = "以上"
        d(54, 3) = "いじょう"
        d(55, 1) = "x≦8は，xの値が8(　　　)を表している。"
        d(55, 2) = "以下"
        d(55, 3) = "いか"
        d(56, 1) = "まだわかっていない数を表す文字をふくむ等式を(　　　　　)という。"
        d(56, 2) = "方程式"
        d(56, 3) = "ほうていしき"
        d(57, 1) = "方程式を成り立たせる文字の値を，その方程式の(　　　)という。"
        d(57, 2) = "解"
        d(57, 3) = "かい"
        d(58, 1) = "方程式の解を求めることを(　　　)という。"
        d(58, 2) = "解く"
        d(58, 3) = "とく"
        d(59, 1) = "等式の一方にある項を，その符号を変えて他方の辺に移すことを(　　　)という。"
        d(59, 2) = "移項"
        d(59, 3) = "いこう"
        d(60, 1) = "１次式＝0の形に変形できる方程式を(　　　　　)という。"
        d(60, 2) = "１次方程式"
        d(60, 3) = "1次方程式"
        d(61, 1) = "a：bでaをbでわったときの商a/bを(　　　　)という。a/bはbが分母，aが分子"
        d(61, 2) = "比の値"
        d(61, 3) = "ひのあたい"
        d(62, 1) = "a：b＝c：dのように２つの比が等しいことを表す式を(　　　　)という。"
        d(62, 2) = "比例式"
        d(62, 3) = "ひれいしき"
        d(63, 1) = "a：b＝c：dならば，(　　　　)である。"
        d(63, 2) = "ａｄ＝ｂｃ"
        d(63, 3) = "ad=bc"
        d(64, 1) = "いろいろな値をとる文字のことを(　　　)という。"
        d(64, 2) = "変数"
        d(64, 3) = "へんすう"
        d(65, 1) = "２つの変数x,yがあって，xの値が決まるとそれに対応するyの値が１つ決まるときyはxの(　　　)であるという。"
        d(65, 2) = "関数"
        d(65, 3) = "かんすう"
        d(66, 1) = "変数のとりうる値の範囲を(　　　)という。"
        d(66, 2) = "変域"
        d(66, 3) = "へんいき"
        d(67, 1) = "y=2xの2のように変化しない決まった数を(　　　)という。"
        d(67, 2) = "定数"
        d(67, 3) = "ていすう"
        d(68, 1) = "yがxの関数でy=axという式で表せるとき，yはxに(　　　)するという。"
        d(68, 2) = "比例"
        d(68, 3) = "ひれい"
        d(69, 1) = "y=axでaのことを(　　　　　)という。"
        d(69, 2) = "比例定数"
        d(69, 3) = "ひれいていすう"
        d(70, 1) = "(２，３)の座標で，x座標は(　　)である。"
        d(70, 2) = "２"
        d(70, 3) = "2"
        d(71, 1) = "(４，６)の座標で，y座標は(　　)である。"
        d(71, 2) = "６"
        d(71, 3) = "6"
        d(72, 1) = "yはxの関数で，y＝a/x(aが分子，xが分母)で表されるとき，yはxに(　　　　)するという。"
        d(72, 2) = "反比例"
        d(72, 3) = "はんぴれい"
        d(73, 1) = "y＝a/x(aが分子，xが分母)のaを(　　　　)という。"
        d(73, 2) = "比例定数"
        d(73, 3) = "ひれいていすう"
        d(74, 1) = "関数y＝a/x(aが分子，xが分母)のグラフは，なめらかな曲線になるが，これを(　　　　)という。"
        d(74, 2) = "双曲線"
        d(74, 3) = "そうきょくせん"
        d(75, 1) = "２点A,Bを通る直線を(　　　)ABという。"
        d(75, 2) = "直線"
        d(75, 3) = "ちょくせん"
        d(76, 1) = "直線の一部で，２点A,Bを両端とするものを(　　　)ABという。"
        d(76, 2) = "線分"
        d(76, 3) = "せんぶん"
        d(77, 1) = "２点A,Bを結ぶ線分の長さを，２点A,B間の(　　　)という。"
        d(77, 2) = "距離"
        d(77, 3) = "きょり"
        d(78, 1) = "２直線ABとCDが交わらないとき。直線ABとCDは(　　　)であるといい，AB//CDと表す。"
        d(78, 2) = "平行"
        d(78, 3) = "へいこう"
        d(79, 1) = "２直線ABとCDが90°で交わっているとき。直線ABとCDは(　　　)であるといい，AB⊥CDと表す"
        d(79, 2) = "垂直"
        d(79, 3) = "すいちょく"
        d(80, 1) = "AB⊥CDのとき，直線ABは直線CDの(　　　)，直線CDは直線ABの(　　　)という。"
        d(80, 2) = "垂線"
        d(80, 3) = "すいせん"
        d(81, 1) = "円周の一部を(　　　)という。"
        d(81, 2) = "弧"
        d(81, 3) = "こ"
        d(82, 1) = "円周上の２点を結ぶ線分を(　　　)という。"
        d(82, 2) = "弦"
        d(82, 3) = "げん"
        d(83, 1) = "おうぎ形の中心と円周上の２点でできる角を(　　　　)という。"
        d(83, 2) = "中心角"
        d(83, 3) = "ちゅうしんかく"
        d(84, 1) = "線分の真ん中の点を(　　　)という。"
        d(84, 2) = "中点"
        d(84, 3) = "ちゅうてん"
        d(85, 1) = "２点から等距離にある点を作図するには(　　　　　　)を作図する。"
        d(85, 2) = "垂直二等分線"
        d(85, 3) = "すいちょくにとうぶんせん"
        d(86, 1) = "２直線から等距離にある点を作図するには(　　　　　　　)を作図する。"
        d(86, 2) = "角の二等分線"
        d(86, 3) = "かくのにとうぶんせん"
        d(87, 1) = "点から直線に,最も短い線分をひくときは，(　　　　)を作図する。"
        d(87, 2) = "垂線"
        d(87, 3) = "すいせん"
        d(88, 1) = "形や大きさを変えないで，図形を他の位置に移すことを(　　　)という。"
        d(88, 2) = "移動"
        d(88, 3) = "いどう"
        d(89, 1) = "図形を一定の方向に，一定距離だけずらす移動を(　　　)移動という。"
        d(89, 2) = "平行"
        d(89, 3) = "へいこう"
        d(90, 1) = "図形を，１つの点を中心として，決まった角度だけ回転させる移動を(　　　)移動という。"
        d(90, 2) = "回転"
        d(90, 3) = "かいてん"
        d(91, 1) = "図形を，１つの直線を折り目として折り返す移動を，(　　　)移動という。"
        d(91, 2) = "対称"
        d(91, 3) = "たいしょう"
        d(92, 1) = "おうぎ形のこの長さは(　　　　)に比例する。"
        d(92, 2) = "中心角"
        d(92, 3) = "ちゅうしんかく"
        d(93, 1) = "おうぎ形の面積は(　　　　)に比例する。"
        d(93, 2) = "中心角"
        d(93, 3) = "ちゅうしんかく"
        d(94, 1) = "正方形を垂直上方に動かしてできる立体は(　　　　　)である。"
        d(94, 2) = "正四角柱"
        d(94, 3) = "せいしかくちゅう"
        d(95, 1) = "円を垂直上方に動かしてできる立体は(　　　　　)である。"
        d(95, 2) = "円柱"
        d(95, 3) = "えんちゅう"
        d(96, 1) = "底面が正三角形で側面がすべて合同な二等辺三角形でできている立体は(　　　　　)である。"
        d(96, 2) = "正三角錐"
        d(96, 3) = "せいさんかくすい"
        d(97, 1) = "展開するとおうぎ形と円になる立体は(　　　　)である。"
        d(97, 2) = "円錐"
        d(97, 3) = "えんすい"
        d(98, 1) = "立体や平面上にない図形を(　　　　　)という。"
        d(98, 2) = "空間図形"
        d(98, 3) = "くうかんずけい"
        d(99, 1) = "限りなく広がっている平らな面を(　　　　)という。"
        d(99, 2) = "平面"
        d(99, 3) = "へいめん"
        d(100, 1) = "空間で，平行でなく，交わらない２直線の位置関係を(　　　　　　　)という。"
        d(100, 2) = "ねじれの位置"
        d(100, 3) = "ねじれのいち"
        d(101, 1) = "直線mと平面Pが平行なとき，m(　)Ｐと表す。"
        d(101, 2) = "//"
        d(101, 3) = "／／"
        d(102, 1) = "平面ＱとＰが垂直のとき，Ｑ(　)Ｐと表す。（垂直を変換すると出てきます）"
        d(102, 2) = "⊥"
        d(102, 3) = "⊥"
        d(103, 1) = "立体で底にある面を(　　　)という。"
        d(103, 2) = "底面"
        d(103, 3) = "ていめん"
        d(104, 1) = "立体でまわりの面を(　　　)という。"
        d(104, 2) = "側面"
        d(104, 3) = "そくめん"
        d(105, 1) = "平面図形をある直線のまわりに１回転させてできる立体を(　　　　　)という。"
        d(105, 2) = "回転体"
        d(105, 3) = "かいてんたい"
        d(106, 1) = "回転体で側面を作り出す線分を(　　　)という。"
        d(106, 2) = "母線"
        d(106, 3) = "ぼせん"
        d(107, 1) = "回転体で回転の中心となった直線を(　　　　　　)という。"
        d(107, 2) = "回転の軸"
        d(107, 3) = "かいてんのじく"
        d(108, 1) = "立体を正面からみた図を(　　　　　)という。"
        d(108, 2) = "立面図"
        d(108, 3) = "りつめんず"
        d(109, 1) = "立体を真上からみた図を(　　　　　)という。"
        d(109, 2) = "平面図"
        d(109, 3) = "へいめんず"
        d(110, 1) = "立面図と平面図を合わせて(　　　　　)という。"
        d(110, 2) = "投影図"
        d(110, 3) = "とうえいず"
        d(111, 1) = "立体で１つの底面の面積を(　　　　　)という。"
        d(111, 2) = "底面積"
        d(111, 3) = "ていめんせき"
        d(112, 1) = "立体で側面の面積の合計を(　　　　　)という。"
        d(112, 2) = "側面積"
        d(112, 3) = "そくめんせき"
        d(113, 1) = "立体で表面全体の面積を(　　　　　)という。"
        d(113, 2) = "表面積"
        d(113, 3) = "ひょうめんせき"
        d(114, 1) = "角錐の体積は，角柱の体積の(　　)分の１である。"
        d(114, 2) = "３"
        d(114, 3) = "3"
        d(115, 1) = "円錐の体積は，円柱の体積の(　　)分の１である。"
        d(115, 2) = "３"
        d(115, 3) = "3"
        d(116, 1) = "度数分布表で２m以上3m未満のように区切りのことを(　　　)という。"
        d(116, 2) = "階級"
        d(116, 3) = "かいきゅう"
        d(117, 1) = "階級でその幅を(　　　　　)という。"
        d(117, 2) = "階級の幅"
        d(117, 3) = "かいきゅうのはば"
        d(118, 1) = "それぞれの階級に入る人数や個数を(　　　)という。"
        d(118, 2) = "度数"
        d(118, 3) = "どすう"
        d(119, 1) = "階級ごとの度数を表した表を(　　　　　　)という。"
        d(119, 2) = "度数分布表"
        d(119, 3) = "どすうぶんぷひょう"
        d(120, 1) = "度数分布をもとに作成された柱状グラフを(　　　　　　　)という。"
        d(120, 2) = "ヒストグラム"
        d(120, 3) = "ヒストグラム"
        d(121, 1) = "ヒストグラムは度数を長方形で表しているが，折れ線で表すと(　　　　　　　　)という。"
        d(121, 2) = "度数分布多角形"
        d(121, 3) = "どすうぶんぷたかくけい"
        d(122, 1) = "その階級の度数を度数の合計でわった値を(　　　　　)という。"
        d(122, 2) = "相対度数"
        d(122, 3) = "そうたいどすう"
        d(123, 1) = "資料の特徴を，１つの数値で代表する数値を(　　　　　)という。"
        d(123, 2) = "代表値"
        d(123, 3) = "だいひょうち"
        d(124, 1) = "階級の中央の値を(　　　　)という。"
        d(124, 2) = "階級値"
        d(124, 3) = "かいきゅうち"
        d(125, 1) = "資料を小さい方から順に並べたとき，中央にある値を(　　　　　)という。"
        d(125, 2) = "中央値"
        d(125, 3) = "メジアン"
        d(126, 1) = "資料の中で最も多く出てくる値を(　　　　)という。"
        d(126, 2) = "最頻値"
        d(126, 3) = "モード"
        d(127, 1) = "散らばりの程度を表す値として(最大の値)－(最小の値)で求められる値を(　　　　)という。"
        d(127, 2) = "範囲"
        d(127, 3) = "はんい"
        d(128, 1) = "真の値に近い値のことを(　　　　)という。"
        d(128, 2) = "近似値"
        d(128, 3) = "きんじち"
        d(129, 1) = "近似値から真の値を引いた差を(　　　　)という。"
        d(129, 2) = "誤差"
        d(129, 3) = "ごさ"
        d(130, 1) = "信頼できる数字を(　　　　　　)という。"
        d(130, 2) = "有効数字"
        d(130, 3) = "ゆうこうすうじ"
        ' Blank rows above qm act as padding: the row shift in seitouhandan copies row qm+1
        ' downward, so row 131 must exist and stay blank.
        d(131, 1) = ""
        d(131, 2) = ""
        d(131, 3) = ""
        d(132, 1) = ""
        d(132, 2) = ""
        d(132, 3) = ""
        d(133, 1) = ""
        d(133, 2) = ""
        d(133, 3) = ""


        ' Must equal the number of the last filled row. A larger value would let question draw
        ' blank rows, and milestone 3 (130) assumes every row can be solved.
        qm = 130  'アーキプロブレムの行の数（上限）


    End Sub

    ''' <summary>
    ''' Enter in the answer box submits without a click. Other keys pass through unchanged.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            seitouhandan()
        End If
    End Sub

    ''' <summary>
    ''' The milestone counts are read again on every call, so edits made in Form43's text boxes take
    ''' effect on the next answer.
    ''' </summary>
    Sub seitouhandan() '正答判断
        marusuti1 = Val(Form43.TextBox1.Text)
        marusuti2 = Val(Form43.TextBox2.Text)
        marusuti3 = Val(Form43.TextBox3.Text)

        Dim i As Integer
        ' The answer is compared as typed, with no trimming or width conversion, so a trailing
        ' space makes it wrong.
        kotae = TextBox1.Text

        ' This length test runs before the handankai check, so a long input triggers the warning
        ' even when no question is showing, and it is never counted as a mistake.
        If Len(kotae) >= 22 Then    'はや指でランダムにキーを押し正答してしまう場合があるのはそれを防ぐため
            Label5.ForeColor = Color.Red
            Label5.Text = "しっかり考えて入力しなさい！"
            MessageBox.Show("遊んではだめです。しっかりやりなさい！")
            Beep()
        Else

            ' With handankai at 1 (before the first question, or after a correct answer) any
            ' submission is ignored, which stops one question from being scored twice.
            If handankai = 0 Then
                ' Either of the row's two stored forms is accepted. A blank row has empty answers,
                ' so an empty input would match if a blank row were ever drawn.
                If kotae = scmoji Or kotae = scmoji2 Then
                    Label4.ForeColor = Color.Fuchsia : Label4.Text = "正解"
                    Label5.ForeColor = Color.DarkGreen : Label5.Text = "問題をクリックして下さい"
                    ' Removes the solved row by moving every later row up one. Example: with qma=5
                    ' and qm=130, rows 6 to 131 move to 5 to 130, and row 130 gets blank row 131's
                    ' empty strings. Lowering qm below then hides that last row from question.
                    For i = qma To qm
                        d(i, 1) = d(i + 1, 1)   'キー入力した時，もっとも強い信頼を得ているという考えにもとづいて
                        d(i, 2) = d(i + 1, 2)   '行をつめている
                        d(i, 3) = d(i + 1, 3)
                    Next
                    ' Resetting handankai to 1 locks judging until question draws a new row.
                    qm = qm - 1 : marusu = marusu + 1 : Label9.Text = Str(marusu) : handankai = 1
                    ' Moving focus to the question button lets Enter or Space on that button draw
                    ' the next question straight away.
                    Button1.Focus()
                    ' Fires only at the exact moment marusu reaches the first target with no
                    ' skipped questions and no mistakes. Example: 100 correct in 100 draws with
                    ' matigaisu 0 shows Form32.
                    If marusu = marusuti1 And mondaisu = marusu And matigaisu = 0 Then 'すっきり間違いなし
                        Form32.Show() : Form32.Focus()
                    End If
                    ' The second milestone allows up to two wrong answers, since those raise
                    ' matigaisu but not mondaisu.
                    If marusu = marusuti2 And mondaisu = marusu And matigaisu <= 2 Then
                        Form31.Show() : Form31.Focus()
                    End If
                    ' With the default target of 130 this needs every row in the table solved
                    ' without a single mistake or skip.
                    If marusu = marusuti3 And mondaisu = marusu And matigaisu = 0 Then
                        Form30.Show() : Form30.Focus()
                    End If
                Else
                    ' An empty submission is not counted as a mistake and shows no message; only
                    ' focus returns to the box.
                    If TextBox1.Text <> "" Then
                        Label4.ForeColor = Color.Red : Label4.Text = "間違い"
                        Label5.ForeColor = Color.Red : Label5.Text = "答えを入れ直して下さい"
                        ' Clearing the box makes the learner retype the whole answer; the same
                        ' question stays live because handankai is still 0.
                        TextBox1.Clear() : TextBox1.Focus() : matigaisu = matigaisu + 1 : Label11.Text = Str(matigaisu)
                    End If
                    TextBox1.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws one question from rows 1 to qm, the rows not yet solved, and arms seitouhandan to
    ''' judge it.
    ''' </summary>
    Sub question()
        ' With every row solved there is nothing left to draw, and handankai stays 1.
        If qm < 1 Then Exit Sub
        ' Calling this again while a question is still open simply replaces it; the earlier row
        ' stays in the pool.
        handankai = 0
        ' Counted before any answer, so a redraw raises mondaisu without raising marusu.
        mondaisu = mondaisu + 1
        Label7.Text = Str(mondaisu)
        Label4.Text = ""
        ' Reseeding from the system timer on each draw matches the setup in the constructor.
        Randomize()             'いろいろの所で，乱数が使われるのでその前の準備

        ' Rnd is in [0,1), so with qm=130 the sum runs from 1 up to just under 130, and the
        ' Integer assignment rounds it to 1..130, the live rows. Rows 1 and qm get about half the
        ' chance of the others, because only half a step rounds to them. Example: Rnd=0.5 gives
        ' 65.5, which rounds to the even 66. With qm=1 the result is always 1.
        qma = Rnd() * (qm - 1) + 1
        ' qma is kept in a field because seitouhandan needs it later to know which row to remove.
        Label2.Text = d(qma, 1)

        ' Both accepted answers are stored now, so later changes to the table cannot change what
        ' this question accepts.
        scmoji = d(qma, 2) : scmoji2 = d(qma, 3)

        ' Shows qm, the rows still unsolved, which includes the one just drawn.
        Label12.Text = ("問題数はあと") + Str(qm)

        ' Clears the previous input so an old answer cannot be submitted against the new question.
        TextBox1.Clear()
        TextBox1.Focus()

        Label4.Text = ""
        ' Clears any earlier correct/wrong result and prompts for an answer to the new question.
        Label5.ForeColor = Color.DarkGreen : Label5.Text = "答えを入力し解答をクリックして下さい"
    End Sub

End Class
