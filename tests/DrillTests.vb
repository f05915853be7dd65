''' <summary>
''' Drives each drill window through Ui: Run builds a fresh menu, a menu button opens the drill, and
''' Opened finds it by type name. Answers are typed and graded with Answer, and results are read
''' back as trimmed label text. Expected answers always come from the drill's own private fields by
''' reflection (scmoji, scmoji2, seitoua, seitoub, fugo), so each test works with whatever question
''' was drawn at random. AskUntil keeps posing questions with Button1 until a predicate fits, which
''' lets a test reach a rare question type or a chosen diagram.
''' </summary>
Public Class DrillTests

    ''' <summary>
    ''' One row per drill: the menu button, the drill form, and the box its answer goes into; Form44
    ''' takes its answer in TextBox3.
    ''' </summary>
    <Theory>
    <InlineData("Button48", "Form24", "TextBox1")>
    <InlineData("Button40", "Form28", "TextBox1")>
    <InlineData("Button82", "Form44", "TextBox3")>
    <InlineData("Button102", "Form54", "TextBox1")>
    <InlineData("Button104", "Form55", "TextBox1")>
    <InlineData("Button107", "Form56", "TextBox1")>
    <InlineData("Button108", "Form57", "TextBox1")>
    <InlineData("Button110", "Form58", "TextBox1")>
    <InlineData("Button112", "Form59", "TextBox1")>
    <InlineData("Button113", "Form60", "TextBox1")>
    Sub DrillGradesAnswersAndCounts(ByVal button As String, ByVal form As String, ByVal box As String)
        Run(Sub(menu)
                Press(menu, button)
                Dim drill = Opened(form)
                ' Grading before any question has been posed leaves both the verdict (Label4) and
                ' the correct count (Label9) blank.
                Answer(drill, box, "")
                Assert.Equal("", Shown(drill, "Label4"))
                Assert.Equal("", Shown(drill, "Label9"))
                Press(drill, "Button1")
                ' Posing a question sets the question count in Label7 to 1.
                Assert.Equal("1", Shown(drill, "Label7"))
                Answer(drill, box, "")
                ' A blank answer is not counted as a mistake: the mistake count in Label11 stays
                ' empty.
                Assert.Equal("", Shown(drill, "Label11"))
                Answer(drill, box, "×")
                ' Any wrong entry, here ×, shows 間違い and raises Label11 to 1.
                Assert.Equal("間違い", Shown(drill, "Label4"))
                Assert.Equal("1", Shown(drill, "Label11"))
                ' The drill's own answer field is accepted; Label9 counts it, while Label7 stays 1
                ' because answering poses no new question.
                Answer(drill, box, CStr(Field(drill, "scmoji")))
                Assert.Equal("正解", Shown(drill, "Label4"))
                Assert.Equal("1", Shown(drill, "Label9"))
                Assert.Equal("1", Shown(drill, "Label7"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Word drills hold their questions in the table d, rows 1 to qm with the prompt in column 1,
    ''' and qma is the 1-based row being asked.
    ''' </summary>
    <Theory>
    <InlineData("Button103", "Form54")>
    <InlineData("Button105", "Form55")>
    <InlineData("Button106", "Form56")>
    Sub WordDrillRemovesTheSolvedRow(ByVal button As String, ByVal form As String)
        Run(Sub(menu)
                Press(menu, button)
                Dim drill = Opened(form)
                Press(drill, "Button1")
                Dim table = DirectCast(Field(drill, "d"), String(,))
                Dim rows = CInt(Field(drill, "qm"))
                ' The prompts expected to remain are all rows in order with the asked one taken
                ' out; for example qm = 5 and qma = 2 leave rows 1, 3, 4 and 5.
                Dim prompts = Enumerable.Range(1, rows).Select(Function(i) table(i, 1)).ToList()
                prompts.RemoveAt(CInt(Field(drill, "qma")) - 1)
                Answer(drill, "TextBox1", CStr(Field(drill, "scmoji2")))
                Assert.Equal("正解", Shown(drill, "Label4"))
                ' After a correct answer the later rows move up one place, so the first qm - 1
                ' rows equal that list in the same order.
                Assert.Equal(prompts, Enumerable.Range(1, rows - 1).Select(Function(i) table(i, 1)))
                Press(drill, "Button1")
                ' Str puts a space before a positive number, so with 5 rows the label must read
                ' 問題数はあと 4.
                Assert.Equal("問題数はあと" & Str(rows - 1), Ctl(drill, "Label12").Text)
                ' The first question was answered through scmoji2; each of the remaining rows - 1
                ' questions is answered through scmoji and the next one is posed.
                For i = 2 To rows
                    Answer(drill, "TextBox1", CStr(Field(drill, "scmoji")))
                    Press(drill, "Button1")
                Next
                ' With every row used, a blank answer and one more Button1 must leave the correct
                ' count at qm; Trim drops the space Str adds.
                Answer(drill, "TextBox1", "")
                Press(drill, "Button1")
                Assert.Equal(Str(rows).Trim(), Shown(drill, "Label9"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Questions that were out of reach: Form56's c² row asks for half-width input, and Form59's
    ''' ％増加 case was never drawn.
    ''' </summary>
    <Theory>
    <InlineData("Button106", "Form56", "c²=", "a²+b²")>
    <InlineData("Button65", "Form59", "％増加", Nothing)>
    Sub RareQuestionIsPosedAndAccepted(ByVal button As String, ByVal form As String, ByVal prompt As String, ByVal typed As String)
        Run(Sub(menu)
                Press(menu, button)
                Dim drill = Opened(form)
                AskUntil(drill, Function() Ctl(drill, "Label2").Text.Contains(prompt))
                ' A Nothing in typed falls back to the drill's scmoji field; the Form56 row types
                ' its literal answer instead.
                Answer(drill, "TextBox1", If(typed, CStr(Field(drill, "scmoji"))))
                Assert.Equal("正解", Shown(drill, "Label4"))
            End Sub)
    End Sub

    <Fact>
    Sub Form44FractionAnswerNeedsTheSignButton()
        Run(Sub(menu)
                Press(menu, "Button83")
                Dim drill = Opened("Form44")
                DirectCast(Ctl(drill, "CheckBox3"), CheckBox).Checked = False
                DirectCast(Ctl(drill, "CheckBox4"), CheckBox).Checked = True
                ' Wait for a negative answer (fugo = -1) whose denominator seitoub is above 1, so
                ' the answer is a real signed fraction.
                AskUntil(drill, Function() CInt(Field(drill, "fugo")) = -1 AndAlso CInt(Field(drill, "seitoub")) > 1)
                Press(drill, "Button4")
                Dim numerator = Str(Field(drill, "seitoua")).Trim()
                Dim denominator = Str(Field(drill, "seitoub")).Trim()
                Ctl(drill, "TextBox1").Text = numerator
                Answer(drill, "TextBox2", denominator)
                ' Numerator and denominator alone, with no sign chosen, are graded wrong.
                Assert.Equal("間違い", Shown(drill, "Label4"))
                Press(drill, "Button3")
                ' Button3 sets the sign in Label18 to -, after which the same two numbers are
                ' graded correct.
                Assert.Equal("-", Shown(drill, "Label18"))
                Ctl(drill, "TextBox1").Text = numerator
                Answer(drill, "TextBox2", denominator)
                Assert.Equal("正解", Shown(drill, "Label4"))
            End Sub)
    End Sub

    <Fact>
    Sub Form24WarnsAtTheSixthMistakeAndTakesSuperscriptsFromItsButtons()
        ' Maps each superscript the drill may use to the button that enters it.
        Dim buttons As New Dictionary(Of Char, String) From {{"²"c, "Button3"}, {"³"c, "Button4"}, {"⁴"c, "Button5"}}
        Run(Sub(menu)
                Press(menu, "Button25")
                Dim drill = Opened("Form24")
                ' Keep asking until the expected answer holds at least one of ², ³ or ⁴.
                AskUntil(drill, Function() CStr(Field(drill, "scmoji")).Any(AddressOf buttons.ContainsKey))
                ' Five wrong answers in a row must not yet open the warning Form104; the sixth
                ' must.
                For i = 1 To 5
                    Answer(drill, "TextBox1", "x")
                Next
                Assert.Null(Opened("Form104"))
                Answer(drill, "TextBox1", "x")
                Assert.NotNull(Opened("Form104"))
                Dim box = Ctl(drill, "TextBox1")
                ' Rebuild the answer in TextBox1: superscripts through their buttons, every other
                ' character appended as typed.
                For Each c In CStr(Field(drill, "scmoji"))
                    If buttons.ContainsKey(c) Then Press(drill, buttons(c)) Else box.Text &= c
                Next
                ' Button2 is pressed directly, since Answer would overwrite the text just built.
                Press(drill, "Button2")
                Assert.Equal("正解", Shown(drill, "Label4"))
            End Sub)
    End Sub

    <Fact>
    Sub Form58MistakeOpensTheHintOfTheDiagramOnShow()
        ' Diagrams that have a hint window; Form117 serves two of them.
        Dim hints As New Dictionary(Of String, String) From {
            {"PictureBox3", "Form110"}, {"PictureBox6", "Form111"}, {"PictureBox7", "Form112"},
            {"PictureBox12", "Form113"}, {"PictureBox15", "Form114"}, {"PictureBox16", "Form115"},
            {"PictureBox19", "Form116"}, {"PictureBox21", "Form117"}, {"PictureBox22", "Form117"}}
        Run(Sub(menu)
                Press(menu, "Button111")
                Dim drill = Opened("Form58")
                ' Range(3, 20) yields PictureBox3 through PictureBox22.
                Dim diagrams = Enumerable.Range(3, 20).Select(Function(i) Ctl(drill, "PictureBox" & i))
                ' Every posed question must show exactly one diagram and a non-empty Label15;
                ' asking stops at a diagram that has a hint.
                AskUntil(drill, Function()
                                 Assert.Single(diagrams.Where(Function(p) p.Visible))
                                 Assert.NotEqual("", Ctl(drill, "Label15").Text)
                                 Return hints.Keys.Any(Function(p) Ctl(drill, p).Visible)
                             End Function)
                Answer(drill, "TextBox1", "x")
                Dim shown = hints.Keys.Single(Function(p) Ctl(drill, p).Visible)
                ' Distinct folds the two Form117 entries into one, so exactly the hint of the
                ' shown diagram, and no other hint, may be open.
                Assert.Equal({hints(shown)}, hints.Values.Distinct().Where(Function(h) Opened(h) IsNot Nothing))
            End Sub)
    End Sub

    ''' <summary>Presses 問題 until the drill poses a question that fits, for at most ten seconds.</summary>
    Private Sub AskUntil(ByVal drill As Form, ByVal fits As Func(Of Boolean))
        ' The deadline turns a question type that never comes up into a failing assertion instead
        ' of an endless loop; fits is checked once more after the loop.
        Dim limit = Now.AddSeconds(10)
        Do
            Press(drill, "Button1")
        Loop Until fits() OrElse Now > limit
        Assert.True(fits())
    End Sub
End Class
