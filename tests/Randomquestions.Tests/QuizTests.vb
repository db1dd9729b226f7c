Imports Res = Random_questions.My.Resources.Resources

''' <summary>
''' Whole rounds are played through the quiz window by clicking answer labels, against a
''' four-question bank.
''' </summary>
Public Class QuizTests
    Inherits UiTest

    ''' <summary>
    ''' The right answer sits at index 1 and the wrong one at index 2; together with the two
    ''' statements this gives four questions.
    ''' </summary>
    Private Shared ReadOnly Choices As String()() = {
        New String() {"ما عاصمة مصر ؟", "القاهرة", "أسوان"},
        New String() {"كم عدد أيام الأسبوع ؟", "سبعة", "خمسة"}}
    Private Shared ReadOnly Statements As Object()() = {
        New Object() {"الشمس تشرق من الشرق", True},
        New Object() {"الحوت من الأسماك", False}}

    ''' <summary>
    ''' xUnit builds a new instance for each test, and the base constructor has already pointed
    ''' DataBaseFileName at Bank, so every test starts from this bank in its own folder.
    ''' </summary>
    Public Sub New()
        WriteBank(Bank, Choices, Statements)
    End Sub

    ''' <summary>Opens the quiz as the main window's first button does, plays it, then leaves it.</summary>
    Private Shared Sub Quiz(ByVal play As Action(Of QuestionForm))
        ' Only a window still open is closed, which lets the start call return; a play that
        ' already closed the quiz is left alone.
        Within(Of QuestionForm)(Sub(f)
                                    play(f)
                                    If f.Visible Then f.Close()
                                End Sub,
                                Sub() Call New Questions_Tester().StartQuestion())
    End Sub

    Private Shared Function InFront(ByVal panel As Control) As Boolean
        ' Child index 0 is the front of the z-order, which is the panel the player sees.
        Return panel.Parent.Controls.GetChildIndex(panel) = 0
    End Function

    Private Shared Function ShownQuestion(ByVal f As QuestionForm) As String
        Return If(InFront(f.RightOrwrong_Panel), f.RightOrwrong_Question_Label.Text, f.Multi_Choice_Question_Label.Text)
    End Function

    ''' <summary>The two answer labels of the question in front.</summary>
    Private Shared Function Answers(ByVal f As QuestionForm) As Label()
        If InFront(f.RightOrwrong_Panel) Then Return {f.Right_Anser_Label, f.Wrong_Anser_Label}
        ' This fails outright when neither question panel is in front, as after the results
        ' appear.
        Assert.True(InFront(f.Multi_Choice_Panel))
        Return {f.First_choice_Label, f.Second_choice_Label}
    End Function

    Private Shared Sub Pick(ByVal f As QuestionForm, ByVal right As Boolean)
        ' First throws when no label has the wanted Tag, which fails the test.
        Click(Answers(f).First(Function(l) CBool(l.Tag) = right))
    End Sub

    Private Shared Function Counters(ByVal f As QuestionForm) As Integer()
        Return {CInt(Field(f, "TrueCounter")), CInt(Field(f, "FalseCounter"))}
    End Function

    <Fact>
    Public Sub QuizShowsEveryQuestionOnceCountingCurrentOfTotal()
        Dim shown As New List(Of String)
        Quiz(Sub(f)
                 Dim width = 0
                 For i = 1 To 4
                     Assert.Equal(CStr(i), f.CurrentQ_Label.Text)
                     Assert.Equal("4", f.TotalQ_Label.Text)
                     ' The progress bar must grow strictly with each new question.
                     Assert.True(f.ProgressBarPanel.Width > width)
                     width = f.ProgressBarPanel.Width
                     shown.Add(ShownQuestion(f))
                     Pick(f, True)
                 Next
                 Assert.True(InFront(f.Results_Info_Panel))
             End Sub)
        Dim bank = Choices.Select(Function(q) q(0)).Concat(Statements.Select(Function(q) CStr(q(0))))
        ' Sorting both sides makes the check independent of shuffle order: equal sorted lists mean
        ' each bank question was shown exactly once.
        Assert.Equal(bank.OrderBy(Function(q) q), shown.OrderBy(Function(q) q))
    End Sub

    <Fact>
    Public Sub RightAndWrongPicksOnBothKindsCountAndMoveOn()
        Quiz(Sub(f)
                 Dim seen As New List(Of String)
                 For i = 1 To 4
                     Dim kind = If(InFront(f.RightOrwrong_Panel), "tf", "mc")
                     If kind = "mc" Then
                         ' The right answer stands on the label that the pick counts as right.
                         Dim q = Choices.First(Function(c) c(0) = f.Multi_Choice_Question_Label.Text)
                         ' The label tagged right must carry the bank's index-1 answer, wherever
                         ' the form placed it.
                         Assert.Equal(q(1), Answers(f).First(Function(l) CBool(l.Tag)).Text)
                         Assert.Equal(q(2), Answers(f).First(Function(l) Not CBool(l.Tag)).Text)
                     End If
                     ' The first question of each kind is answered right and the second wrong, so
                     ' two of each kind ends at two right and two wrong.
                     Dim right = Not seen.Contains(kind)
                     seen.Add(kind)
                     Dim before = Counters(f)
                     Pick(f, right)
                     Assert.Equal(If(right, {before(0) + 1, before(1)}, {before(0), before(1) + 1}), Counters(f))
                     ' TruePictureBox3 and FalsePictureBox1 hold the units digits, which suffice
                     ' because no counter passes 2.
                     Assert.True(Digit(f.TruePictureBox3, "B" & Counters(f)(0)) AndAlso Digit(f.FalsePictureBox1, "R" & Counters(f)(1)))
                     ' After the fourth pick the position stays at 4.
                     Assert.Equal(If(i < 4, CStr(i + 1), CStr(4)), f.CurrentQ_Label.Text)
                 Next
                 Assert.Equal({2, 2}, Counters(f))
                 Assert.True(InFront(f.Results_Info_Panel))
             End Sub)
    End Sub

    <Fact>
    Public Sub AClickWhileAPickIsHandledAnswersNothing()
        Quiz(Sub(f)
                 ' The second click of a double-click comes in while the pick lets the screen repaint.
                 f.BeginInvoke(New Action(Sub() Pick(f, True)))
                 Pick(f, True)
                 Assert.Equal({1, 0}, Counters(f))
                 Assert.Equal("2", f.CurrentQ_Label.Text)
                 ' A click made during the sounds waits in the queue until the next question is up.
                 Dim queued = False
                 ' The flag limits this to one queued click, made when the position label first
                 ' changes during this pick.
                 AddHandler f.CurrentQ_Label.TextChanged, Sub()
                                                              If queued Then Return
                                                              queued = True
                                                              f.BeginInvoke(New Action(Sub() Pick(f, True)))
                                                          End Sub
                 Pick(f, True)
                 ' The queued click has not answered the third question by the time this pick
                 ' returns.
                 Assert.Equal({2, 0}, Counters(f))
                 Assert.Equal("3", f.CurrentQ_Label.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ASecondStartOnTheSameTesterShowsTheBankOnce()
        Dim tester As New Questions_Tester
        For round = 1 To 2
            Within(Of QuestionForm)(Sub(f)
                                        ' Four questions both times means a second StartQuestion
                                        ' on the same tester does not load the bank twice.
                                        Assert.Equal(4, f.Questions.Count)
                                        f.Close()
                                    End Sub, AddressOf tester.StartQuestion)
        Next
    End Sub

    <Fact>
    Public Sub ResultShowsTheSentenceTheFaceAndTheStars()
        Quiz(Sub(f)
                 For i = 1 To 4
                     ' The first pick is wrong and the other three are right.
                     Pick(f, i > 1)
                 Next
                 ' 3 of 4 is 75 per cent: a smile and three gold stars of five.
                 Assert.Equal("قمت بالإجابة على  3 أسئلة من أصل 4 أسئلة ", f.resultNote_Label.Text)
                 Assert.True(SameImage(f.Smile_PictureBox.Image, Res.Smile))
                 Dim stars = {f.Star1_PictureBox, f.Star2_PictureBox, f.Star3_PictureBox, f.Star4_PictureBox, f.Star5_PictureBox}
                 Assert.Equal({True, True, True, False, False}, stars.Select(Function(s) SameImage(s.Image, Res.Star)))
                 Assert.True(stars.Skip(3).All(Function(s) SameImage(s.Image, Res.Star_Gray)))
                 ' 75 per cent passes, so the digits 7 and 5 show in blue.
                 Assert.True(Digit(f.Figure1_PictureBox, "B7") AndAlso Digit(f.Figure2_PictureBox, "B5"))
             End Sub)
    End Sub

    <Fact>
    Public Sub RestartStartsTheRoundAgainWithZeroedCountersAndTheWholeBank()
        Quiz(Sub(f)
                 For i = 1 To 4
                     ' Questions 1 and 3 are answered wrong and 2 and 4 right, so the restart has
                     ' nonzero counters to clear.
                     Pick(f, i Mod 2 = 0)
                 Next
                 f.Button1.PerformClick()
                 Assert.Equal({0, 0}, Counters(f))
                 Assert.True(Digit(f.TruePictureBox3, "B0") AndAlso Digit(f.FalsePictureBox1, "R0"))
                 Assert.True(f.ProgInfoPanel.Visible)
                 Assert.Equal("1", f.CurrentQ_Label.Text)
                 Assert.Equal(4, f.Questions.Count)
                 Dim shown As New HashSet(Of String)
                 For i = 1 To 4
                     shown.Add(ShownQuestion(f))
                     Pick(f, True)
                 Next
                 ' Four different texts mean no question repeated in the new round.
                 Assert.Equal(4, shown.Count)
                 Assert.Equal({4, 0}, Counters(f))
             End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheQuizOnYesAndNotOnNo()
        ' The form is kept outside the body so that its visibility can be checked after Within
        ' returns.
        Dim quiz As QuestionForm = Nothing
        Within(Of QuestionForm)(Sub(f)
                                    quiz = f
                                    ' Each AnswerBox waits for the next message box: No must leave
                                    ' the quiz open, and Yes must close it.
                                    AnswerBox(DialogResult.No)
                                    Click(f.Exit_Button_Panle)
                                    Assert.True(f.Visible)
                                    AnswerBox(DialogResult.Yes)
                                    Click(f.Exit_Button_Panle)
                                End Sub,
                                Sub() Call New Questions_Tester().StartQuestion())
        Assert.False(quiz.Visible)
        Assert.Equal({"هل تريد الخروج فعلاً ؟؟", "هل تريد الخروج فعلاً ؟؟"}, Boxes)
    End Sub

    <Fact>
    Public Sub EachQuestionPlaysTheNextShuffledTrackAndTheEndPlaysItsTune()
        Dim log = Path.Combine(Folder, "mci.log")
        ' The log gathers each MCI command string the quiz sends, in this test's folder. Finally
        ' clears the variable so other tests write no log.
        Environment.SetEnvironmentVariable("WINMM_STANDIN_LOG", log)
        Dim tracks As New List(Of String)
        Try
            Quiz(Sub(f)
                     Dim sound = Field(f, "SoundFile")
                     For Each track As String In Field(sound, "Rnd_BackSound")
                         tracks.Add(track)
                     Next
                     For i = 1 To 4
                         Pick(f, True)
                     Next
                     ' A round all wrong ends on the other tune.
                     f.Button1.PerformClick()
                     For i = 1 To 4
                         Pick(f, False)
                     Next
                 End Sub)
        Finally
            Environment.SetEnvironmentVariable("WINMM_STANDIN_LOG", Nothing)
        End Try
        Assert.Equal(6, tracks.Distinct().Count())
        Dim lines = File.ReadAllLines(log)
        ' Each open line quotes its file, so the piece after the first quote mark is the path.
        Dim opened = lines.Where(Function(l) l.StartsWith("open ")).Select(Function(l) l.Split(""""c)(1)).ToList()
        Assert.Equal(tracks.Take(4), opened.Take(4))
        ' Four right picks end on the win tune, and the all-wrong round ends on the lose tune.
        Assert.EndsWith("EndWin.mid", opened(4))
        Assert.EndsWith("EndLose.mid", opened.Last())
        ' Ten opens means four tracks and one closing tune for each of the two rounds.
        Assert.Equal(10, opened.Count)
        ' Each track plays on repeat at volume 70, and a pick turns it down to 20.
        Dim first = Array.FindIndex(lines, Function(l) l.StartsWith("open "))
        ' These offsets are counted from the first open line.
        Assert.Matches("^play \S+ repeat$", lines(first + 3))
        Assert.Matches("^setaudio \S+ volume to 700$", lines(first + 4))
        Assert.Matches("^setaudio \S+ volume to 200$", lines(first + 5))
    End Sub

    <Fact>
    Public Sub NoBankFileOrAnEmptyBankIsRefusedWithAMessage()
        Dim opened = False
        ' Any quiz window that appears sets the flag, and neither start below may open one.
        WhenShown(Of QuestionForm)(Sub(f)
                                       opened = True
                                       f.Close()
                                   End Sub)
        File.Delete(Bank)
        AnswerBox(DialogResult.OK)
        Call New Questions_Tester().StartQuestion()
        WriteBank(Bank, {}, {})
        AnswerBox(DialogResult.OK)
        Call New Questions_Tester().StartQuestion()
        ' DoEvents lets a pending timer tick, so a window that opened late would still be noticed.
        Application.DoEvents()
        Assert.False(opened)
        Assert.StartsWith("ملف قاعدة البيانات غير موجود !!", Boxes(0))
        Assert.Equal("قاعدة البيانات خالية من الأسئلة ,, لا يمكنك المتابعة ..", Boxes(1))
    End Sub
End Class
