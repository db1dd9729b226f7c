Imports Res = Random_questions.My.Resources.Resources

Public Class QuizRuleTests
    Inherits UiTest

    <Fact>
    Public Sub ShuffleReturnsEveryQuestionOnceAndLeavesTheLoadedListsAsTheyWere()
        ' Five multiple-choice rows and four true/false rows, so every full shuffle must return
        ' nine questions.
        WriteBank(Bank, Enumerable.Range(1, 5).Select(Function(i) New String() {"س" & i, "ص", "خ"}).ToArray(),
                  Enumerable.Range(1, 4).Select(Function(i) New Object() {"ع" & i, i Mod 2 = 0}).ToArray())
        Dim tester As New Questions_Tester
        Assert.True(CallPrivate(tester, "Questions_Created_Successfully"))
        ' This is a lambda rather than a value, so each call reads both fields again and the last
        ' check sees the collections as they stand after twenty shuffles.
        Dim current = Function() CType(Field(tester, "Multi_Choice_Question_Collection"), Collection).Cast(Of Object)().
            Concat(CType(Field(tester, "RightOrwrongQuestions_Collection"), Collection).Cast(Of Object)()).ToList()
        Dim loaded = current()
        Dim orders As New HashSet(Of String)
        For round = 1 To 20
            Dim shuffled = tester.Questions().Cast(Of Object)().ToList()
            Assert.Equal(9, shuffled.Count)
            ' The check uses identity, not equality: each loaded object must appear exactly once,
            ' so no question is dropped, doubled or replaced by another object.
            Assert.True(loaded.All(Function(q) shuffled.Where(Function(s) s Is q).Count() = 1))
            orders.Add(String.Join("|", shuffled.Select(Function(q) q.Question)))
        Next
        ' Twenty rounds of nine items giving one identical order every time would be very
        ' unlikely, so more than one distinct key shows the order really varies.
        Assert.True(orders.Count > 1)
        ' The lists are compared element by element in their loaded order, so shuffling must leave
        ' both collections unreordered.
        Assert.Equal(loaded, current())
    End Sub

    <Fact>
    Public Sub TheRightAnswersPlaceNeverComesOutThreeTimesRunning()
        Dim f As New QuestionForm
        Dim draws = Enumerable.Range(1, 300).Select(Function(i) CInt(CallPrivate(f, "GetRandomNumber"))).ToList()
        ' Only 0 and 1 are drawn, and both of them occur.
        Assert.Equal({0, 1}, draws.Distinct().OrderBy(Function(d) d))
        For i = 2 To draws.Count - 1
            ' A value may repeat the one before it once but not twice: 0,0,1 passes while 1,1,1
            ' fails.
            Assert.False(draws(i) = draws(i - 1) AndAlso draws(i) = draws(i - 2), "three in a row at " & i)
        Next
        f.Dispose()
    End Sub

    ''' <summary>
    ''' k right of n: the percentage rounds half to even, 50 passes, and stars come at
    ''' 50, 60, 70, 80 and 90; the figures show the percentage in blue or red.
    ''' </summary>
    <Theory>
    <InlineData(8, 1, 12, 0)>
    <InlineData(200, 99, 50, 1)>
    <InlineData(200, 119, 60, 2)>
    <InlineData(3, 2, 67, 2)>
    <InlineData(10, 7, 70, 3)>
    <InlineData(10, 8, 80, 4)>
    <InlineData(10, 9, 90, 5)>
    <InlineData(10, 10, 100, 5)>
    Public Sub ThePercentageRoundsAndSetsThePassMarkAndTheStars(ByVal n As Integer, ByVal k As Integer, ByVal percent As Integer, ByVal stars As Integer)
        ' For 1 of 8 the result is 12.5, which rounds to even as 12: a fail with no stars. For 99
        ' of 200 it is 49.5, which rounds to the even 50 and passes with one star. For 119 of 200
        ' it is 59.5, which becomes 60 for two stars.
        Dim f As New QuestionForm
        ' n bare objects give Questions a count of n, and their contents are never read.
        f.Questions = New Collection
        For i = 1 To n
            f.Questions.Add(New Object)
        Next
        SetField(f, "TrueCounter", k)
        CallPrivate(f, "Show_Results")
        Dim pass = percent >= 50
        Assert.True(SameImage(f.Smile_PictureBox.Image, If(pass, Res.Smile, Res.Sad)))
        Dim boxes = {f.Star1_PictureBox, f.Star2_PictureBox, f.Star3_PictureBox, f.Star4_PictureBox, f.Star5_PictureBox}
        Assert.Equal(stars, boxes.Count(Function(b) SameImage(b.Image, Res.Star)))
        Assert.Equal(5 - stars, boxes.Count(Function(b) SameImage(b.Image, Res.Star_Gray)))
        Dim figures = {f.Figure1_PictureBox, f.Figure2_PictureBox, f.Figure3_PictureBox}
        Dim colour = If(pass, "B", "R")
        For i = 0 To 2
            ' Figure i shows the i-th digit of the percentage from the left. 12 gives R1 and R2
            ' and leaves the third box empty, while 100 fills all three boxes as B1, B0 and B0.
            Dim expected = If(i < CStr(percent).Length, Res.ResourceManager.GetObject(colour & CStr(percent)(i)), Nothing)
            Assert.True(SameImage(figures(i).Image, expected), "figure " & (i + 1))
        Next
        Assert.True(SameImage(f.Percentage_PictureBox.Image, If(pass, Res.BPercent, Res.RPercent)))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TheSentenceNamesOneTwoAFewOrManyQuestions()
        Dim f As New QuestionForm
        ' GQCT turns a count into a phrase padded with spaces. 0 gives the empty string, 1 and 2
        ' each have their own form, 3 and 10 share one plural, and 11 takes another.
        Dim words = {0, 1, 2, 3, 10, 11}.Select(Function(c) CStr(CallPrivate(f, "GQCT", c)))
        Assert.Equal({"", " سؤال واحد ", " سؤالين ", " 3 أسئلة ", " 10 أسئلة ", " 11 سؤال "}, words)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TheCountersShowThreeDigitsRightInBlueWrongInRedMirrored()
        Dim f As New QuestionForm
        Dim shows = Function(boxes As PictureBox(), names As String()) Enumerable.Range(0, 3).All(Function(i) Digit(boxes(i), names(i)))
        Dim right = {f.TruePictureBox1, f.TruePictureBox2, f.TruePictureBox3}
        ' The wrong boxes are listed from 3 down to 1, so FalsePictureBox3 holds the hundreds and
        ' FalsePictureBox1 the units, mirroring the right row.
        Dim wrong = {f.FalsePictureBox3, f.FalsePictureBox2, f.FalsePictureBox1}
        ' 1000 shows as 000 because only its last three digits reach the boxes.
        For Each c In {New With {.Count = 7, .Digits = "007"}, New With {.Count = 42, .Digits = "042"}, New With {.Count = 123, .Digits = "123"}, New With {.Count = 1000, .Digits = "000"}}
            SetField(f, "TrueCounter", c.Count)
            SetField(f, "FalseCounter", c.Count)
            CallPrivate(f, "SetCounterForTrueAndFalse", True)
            CallPrivate(f, "SetCounterForTrueAndFalse", False)
            Assert.True(shows(right, c.Digits.Select(Function(d) "B" & d).ToArray()), "right " & c.Count)
            Assert.True(shows(wrong, c.Digits.Select(Function(d) "R" & d).ToArray()), "wrong " & c.Count)
        Next
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ANewQuestionStartsBlueAndHoverChangesNoColourAfterAPick()
        ' True/false questions only, so every question after the first reuses the buttons of a pick.
        WriteBank(Bank, {}, {New Object() {"أ", True}, New Object() {"ب", False}, New Object() {"ج", True}})
        Within(Of QuestionForm)(
            Sub(f)
                Dim picked As Label = Nothing
                For i = 1 To 3
                    ' Every question, including those that follow a green or red pick, must start
                    ' with both buttons blue.
                    Assert.True(Coloured(f, f.Right_Anser_Label, "Blue") AndAlso Coloured(f, f.Wrong_Anser_Label, "Blue"), "question " & i)
                    Raise(f.Right_Anser_Label, "OnMouseEnter")
                    Assert.True(Coloured(f, f.Right_Anser_Label, "Yellow"))
                    Raise(f.Right_Anser_Label, "OnMouseLeave")
                    Assert.True(Coloured(f, f.Right_Anser_Label, "Blue"))
                    ' The second pick is wrong, so the third question follows a red button.
                    picked = If(CBool(f.Right_Anser_Label.Tag) = (i <> 2), f.Right_Anser_Label, f.Wrong_Anser_Label)
                    Click(picked)
                Next
                Dim other = If(picked Is f.Right_Anser_Label, f.Wrong_Anser_Label, f.Right_Anser_Label)
                ' After the last, right pick, its button must stay green when the mouse leaves,
                ' and hovering the other button must leave it blue.
                Raise(picked, "OnMouseLeave")
                Raise(other, "OnMouseEnter")
                Assert.True(Coloured(f, picked, "Green") AndAlso Coloured(f, other, "Blue"))
                f.Close()
            End Sub,
            Sub() Call New Questions_Tester().StartQuestion())
    End Sub
End Class
