' Runs a two-kind quiz in a bordered form: Questions holds right-or-wrong and two-choice question
' objects, read in order by a 1-based counter. Load sets one progress step per question and calls
' GetNextQuestion, which fills and raises the matching panel, grows the bar, re-opens the answer
' gate and plays a background sound. Answer labels carry their own correctness in Tag, and
' SetCounterForTrueAndFalse redraws the right and wrong tallies as three digit images each. After
' the last question Show_Results turns TrueCounter into a percentage shown with digit images, a
' face, up to five stars and an Arabic summary sentence.
Partial Public Class QuestionForm
    Inherits System.Windows.Forms.Form

#Region "write this code your self"
    Friend Questions As New Collection
    Private SoundFile As New SoundFiles
    ''' <summary>
    ''' Turns and flips the border and corner images once InitializeComponent has loaded them, so
    ''' the same artwork faces the right way on each side; RotateFlip changes the image object
    ''' itself, so running these lines again would turn the images further.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Border_T_Panel.BackgroundImage.RotateFlip(Drawing.RotateFlipType.Rotate180FlipX)
        Border_L_Panel.BackgroundImage.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
        Border_R_Panel.BackgroundImage.RotateFlip(Drawing.RotateFlipType.Rotate90FlipX)
        Corner_TL_PictureBox.Image.RotateFlip(Drawing.RotateFlipType.Rotate180FlipX)
        Corner_TR_PictureBox.Image.RotateFlip(Drawing.RotateFlipType.Rotate180FlipNone)
        Corner_DR_PictureBox.Image.RotateFlip(Drawing.RotateFlipType.RotateNoneFlipX)
    End Sub
#End Region
#Region "Global Cod"

    Private Sub QuestionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One step of bar width per question, e.g. a 300-pixel container and 12 questions give 25;
        ' the bar starts at 0 and GetNextQuestion adds a step before each question, so the last
        ' one fills it. Width is an Integer, so each addition is rounded, e.g. 7 questions add
        ' 42.857 rounded to 43 each time.
        ProgressBarWidth = ProgressConPanel.Width / Questions.Count
        ProgressBarPanel.Width = 0
        TotalQ_Label.Text = Questions.Count
        ' Seeds the Visual Basic random generator before the first question is built.
        Randomize()
        GetNextQuestion()
    End Sub

    Private Sub QuestionForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closes the SoundFiles player and stops any My.Computer.Audio playback so no sound
        ' outlives the form.
        SoundFile.SoundPlayer.close()
        My.Computer.Audio.Stop()
    End Sub
#End Region
#Region "Global Variable"
    Private TrueCounter As Int32 = 0
    Private FalseCounter As Int32 = 0
    ''' <summary>
    ''' Answer gate: True means a click may still answer the current question.
    ''' </summary>
    Private EventsIsNotLucked As Boolean = True
    Private EnterColor As Color = Color.White
    Private LeaveColor As Color = Color.FromArgb(232, 238, 247)
    'Right Question Color in Progres bar
    Private RightColor As Color = Color.FromArgb(198, 231, 175)
    'wrong Question Color in Progres bar
    Private wrongColor As Color = Color.FromArgb(255, 128, 128)
    'It is that variable that saves the width of a question in the question bar...
    Private ProgressBarWidth As Single = 0
#End Region
#Region "Global Question Sub"
    Private GCounter As Int32 = 0, Last As Integer = 0
    Public Sub GetNextQuestion()
        ' Counter is 1-based to match Collection indexing: it is raised before the lookup, so
        ' Questions(1) comes first, and once it reaches Count the quiz ends instead; the reset to
        ' 0 lets a later call start over.
        If Counter >= Questions.Count Then
            Counter = 0
            ProgInfoPanel.Visible = False
            Show_Results()
            Exit Sub
        End If
        Counter += 1
        Dim _Question As Object = Questions(Counter)
        ' An item of any other type matches neither branch; the counter and bar still advance
        ' while the previous panel stays in front.
        If TypeOf _Question Is SingelRightOrwrongQuestion Then
            MackRightOrwrongQuestion(_Question)
        ElseIf TypeOf _Question Is SingelMulti_Choice_Question Then
            MackMulti_Choice_Question(_Question)
        End If
        CurrentQ_Label.Text = Counter
        ProgressBarPanel.Width = ProgressBarPanel.Width + ProgressBarWidth
        ' Lets the new panel, label and bar repaint before the background sound starts.
        My.Application.DoEvents()
        ' Set back to True for every new question only now, so a click made during the last pick's
        ' sounds, let through by DoEvents above, does not answer this one.
        EventsIsNotLucked = True
        SoundFile.PlayRanBackSound()
    End Sub
    Private Sub MackRightOrwrongQuestion(ByVal _Question As SingelRightOrwrongQuestion)
        RightOrwrong_Question_Label.Text = _Question.Question.Trim
        'in right or wrong question type I use the Tag property in the labels
        Right_Anser_Label.Tag = _Question.Is_This_Question_Correct
        Wrong_Anser_Label.Tag = Not _Question.Is_This_Question_Correct
        ' Resets both answer buttons to the enter colour so no highlight carries over from the
        ' previous question.
        ChangeButtobColor(ButtonColor.EnterColor, Right_Anser_PictureBox_L, Right_Anser_S_Back_Panel, Right_Anser_PictureBox_R)
        ChangeButtobColor(ButtonColor.EnterColor, Wrong_Anser_PictureBox_L, Wrong_Anser_S_Back_Panel, Wrong_Anser_PictureBox_R)
        RightOrwrong_Panel.BringToFront()
    End Sub
    Private Sub MackMulti_Choice_Question(ByVal _Question As SingelMulti_Choice_Question)
        Multi_Choice_Question_Label.Text = _Question.Question.Trim
        ChangeButtobColor(ButtonColor.EnterColor, First_choice_PictureBox_L, First_choice_S_Back_Panel, First_choice_PictureBox_R)
        ChangeButtobColor(ButtonColor.EnterColor, Second_choice_PictureBox_L, Second_choice_S_Back_Panel, Second_choice_PictureBox_R)
        'GetRandomNumber (1=The first) And (2=The Second)
        If GetRandomNumber() = 1 Then
            ' Tag True marks whichever label holds Right_Answer, whichever slot the random draw
            ' put it in.
            First_choice_Label.Text = _Question.Right_Answer
            First_choice_Label.Tag = True
            Second_choice_Label.Text = _Question.Wrong_Answer
            Second_choice_Label.Tag = False
        Else
            First_choice_Label.Text = _Question.Wrong_Answer
            First_choice_Label.Tag = False
            Second_choice_Label.Text = _Question.Right_Answer
            Second_choice_Label.Tag = True
        End If
        Multi_Choice_Panel.BringToFront()
    End Sub
    Private Sub Show_Results()
        My.Application.DoEvents()
        ' The / gives a Double that is rounded into Int32, e.g. 7 right of 12 is 58.33, stored as
        ' 58: a smile, blue digits, the win sound and one star, since 58 is under 60.
        Dim _Per As Int32 = (TrueCounter * 100) / Questions.Count
        If _Per >= 50 Then
            Smile_PictureBox.Image = My.Resources.Smile
            SetPercentageNumber(_Per, "B")
            SoundFile.Play(SoundFile.EndWin, True, 100)
        Else
            Smile_PictureBox.Image = My.Resources.Sad
            SetPercentageNumber(_Per, "R")
            SoundFile.Play(SoundFile.EndLose, True, 100)
        End If
        ' Stars light at 50, 60, 70, 80 and 90 percent, so 100 lights all five and anything under
        ' 50 none.
        If _Per >= 50 Then
            Star1_PictureBox.Image = My.Resources.Star
        Else
            Star1_PictureBox.Image = My.Resources.Star_Gray
        End If
        If _Per >= 60 Then
            Star2_PictureBox.Image = My.Resources.Star
        Else
            Star2_PictureBox.Image = My.Resources.Star_Gray
        End If
        If _Per >= 70 Then
            Star3_PictureBox.Image = My.Resources.Star
        Else
            Star3_PictureBox.Image = My.Resources.Star_Gray
        End If
        If _Per >= 80 Then
            Star4_PictureBox.Image = My.Resources.Star
        Else
            Star4_PictureBox.Image = My.Resources.Star_Gray
        End If
        If _Per >= 90 Then
            Star5_PictureBox.Image = My.Resources.Star
        Else
            Star5_PictureBox.Image = My.Resources.Star_Gray
        End If
        ' GQCT supplies each count together with the noun form that number needs.
        resultNote_Label.Text = "قمت بالإجابة على " & GQCT(TrueCounter) & "من أصل" & GQCT(Questions.Count)
        Results_Info_Panel.BringToFront()
    End Sub
    ''' <summary>
    ''' Special words for 1 and 2, one plural form for 3 to 10 and another above 10, each padded
    ''' with spaces for joining; 0 or a negative count matches no case and returns an empty string.
    ''' </summary>
    Private Function GQCT(ByVal Count As Int32) As String
        Dim _Str As String = ""
        Select Case Count
            Case Is = 1
                _Str = " سؤال واحد "
            Case Is = 2
                _Str = " سؤالين "
            Case 3 To 10
                _Str = " " & Count & " أسئلة "
            Case Is > 10
                _Str = " " & Count & " سؤال "
        End Select
        Return _Str
    End Function
    ''' <summary>
    ''' Numbers is a String, so the Int32 percentage arrives as its decimal text and each character,
    ''' after the colour letter, names a digit resource. Digits fill from the left: 58 sets Figure1
    ''' and Figure2, and since Numbers(2) throws, Figure3 is cleared; 100 fills all three.
    ''' </summary>
    Private Sub SetPercentageNumber(ByVal Numbers As String, ByVal Color As String)
        If Color = "B" Then
            Percentage_PictureBox.Image = My.Resources.BPercent
        Else
            Percentage_PictureBox.Image = My.Resources.RPercent
        End If
        Try
            Figure1_PictureBox.Image = My.Resources.ResourceManager.GetObject(Color & Numbers(0))
        Catch ex As Exception
            Figure1_PictureBox.Image = Nothing
        End Try
        Try
            Figure2_PictureBox.Image = My.Resources.ResourceManager.GetObject(Color & Numbers(1))
        Catch ex As Exception
            Figure2_PictureBox.Image = Nothing
        End Try
        Try
            Figure3_PictureBox.Image = My.Resources.ResourceManager.GetObject(Color & Numbers(2))
        Catch ex As Exception
            Figure3_PictureBox.Image = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Redraws one tally from the counter's current value; it does not change TrueCounter or
    ''' FalseCounter itself.
    ''' </summary>
    Private Sub SetCounterForTrueAndFalse(ByVal AnserIsTrue As Boolean)
        If AnserIsTrue = True Then
            Dim Numbers As String = "000"
            ' Pads the count to three characters, e.g. 7 becomes "007" and 42 "042"; a count of
            ' four or more digits matches no case and shows as 000.
            Select Case TrueCounter.ToString.Length
                Case Is = 1
                    Numbers = "00" & TrueCounter.ToString
                Case Is = 2
                    Numbers = "0" & TrueCounter.ToString
                Case Is = 3
                    Numbers = TrueCounter.ToString
            End Select
            Try
                ' TruePictureBox1 takes the hundreds digit; the B0 fallback runs only when a
                ' lookup throws.
                TruePictureBox1.Image = My.Resources.ResourceManager.GetObject("B" & Numbers(0))
            Catch ex As Exception
                TruePictureBox1.Image = My.Resources.B0
            End Try
            Try
                TruePictureBox2.Image = My.Resources.ResourceManager.GetObject("B" & Numbers(1))
            Catch ex As Exception
                TruePictureBox2.Image = My.Resources.B0
            End Try
            Try
                TruePictureBox3.Image = My.Resources.ResourceManager.GetObject("B" & Numbers(2))
            Catch ex As Exception
                TruePictureBox3.Image = My.Resources.B0
            End Try
        Else
            Dim Numbers As String = "000"
            Select Case FalseCounter.ToString.Length
                Case Is = 1
                    Numbers = "00" & FalseCounter.ToString
                Case Is = 2
                    Numbers = "0" & FalseCounter.ToString
                Case Is = 3
                    Numbers = FalseCounter.ToString
            End Select
            Try
                ' The wrong tally is laid out the other way round: FalsePictureBox3 takes the
                ' hundreds digit and FalsePictureBox1 the units.
                FalsePictureBox3.Image = My.Resources.ResourceManager.GetObject("R" & Numbers(0))
            Catch ex As Exception
                FalsePictureBox3.Image = My.Resources.R0
            End Try
            Try
                FalsePictureBox2.Image = My.Resources.ResourceManager.GetObject("R" & Numbers(1))
            Catch ex As Exception
                FalsePictureBox2.Image = My.Resources.R0
            End Try
            Try
                FalsePictureBox1.Image = My.Resources.ResourceManager.GetObject("R" & Numbers(2))
            Catch ex As Exception
                FalsePictureBox1.Image = My.Resources.R0
            End Try
        End If
    End Sub
#End Region

End Class
