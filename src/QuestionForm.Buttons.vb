' Drives the quiz form's four answer buttons and its exit and restart controls. Each button is
' drawn from a left PictureBox, a middle panel background and a right PictureBox, and
' ChangeButtobColor swaps all three together: yellow on hover, blue on leave, and green or red
' after a click. A click scores the pick from its label's Tag and raises TrueCounter or
' FalseCounter. It then plays two sounds that block until done, and calls GetNextQuestion. The
' shared EventsIsNotLucked flag gates all of this: a click sets it False, and while it is False
' hover and further clicks do nothing.
Option Explicit On
Imports System.Data.SqlClient
Imports System.IO
Partial Public Class QuestionForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks which image set ChangeButtobColor applies; the numbers only tell the cases apart.
    ''' </summary>
    Private Enum ButtonColor
        Blue = 1
        Green = 2
        Red = 3
        Yellow = 4
        ' A new question starts with the blue pieces that the designer gives each button.
        EnterColor = Blue
    End Enum


    ''' <summary>
    ''' Scores a pick of the first choice. The text label, letter label and both end pictures share
    ''' this handler, so a click anywhere on the button is handled once.
    ''' </summary>
    Private Sub First_choice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles First_choice_Label.Click, First_choice_CharLabel.Click, First_choice_PictureBox_R.Click, First_choice_PictureBox_L.Click
        ' A click that comes while a pick is still being handled (the second click of a double-click,
        ' or one during the sounds) answers nothing.
        If Me.EventsIsNotLucked = False Then Exit Sub
        ' The SoundFile player is set to volume 20 before the feedback sounds, and this handler
        ' does not raise it again.
        Me.SoundFile.SoundPlayer.volume = 20
        ' This happens before DoEvents, so a MouseLeave during the sounds cannot repaint the result
        ' blue.
        Me.EventsIsNotLucked = False


        ' A Tag equal to True counts as a right pick. Any other Tag, including one left as
        ' Nothing, takes the wrong branch.
        If First_choice_Label.Tag = True Then
            Me.TrueCounter = Me.TrueCounter + 1
            Me.SetCounterForTrueAndFalse(True)

            ' All three pieces turn green together, so the whole button shows the result.
            ChangeButtobColor(ButtonColor.Green, Me.First_choice_PictureBox_L, Me.First_choice_S_Back_Panel, Me.First_choice_PictureBox_R)

            ' The result color is painted here, before the blocking Audio.Play calls hold the UI
            ' thread; without this, the green or red would not appear until after the sounds.
            My.Application.DoEvents()

            ' WaitToComplete makes the applause start only after this sound ends.
            My.Computer.Audio.Play(My.Resources.Resources.Right_Anser, AudioPlayMode.WaitToComplete)

            My.Computer.Audio.Play(My.Resources.Resources.Applause, AudioPlayMode.WaitToComplete)

            ' The next question is loaded only after both sounds finish, so the result color stays
            ' on screen for their whole length.
            GetNextQuestion()
        Else
            ' A wrong pick follows the same order as a right one: count, show red, paint, play two
            ' sounds, then advance.
            Me.FalseCounter = Me.FalseCounter + 1
            Me.SetCounterForTrueAndFalse(False)
            ChangeButtobColor(ButtonColor.Red, Me.First_choice_PictureBox_L, Me.First_choice_S_Back_Panel, Me.First_choice_PictureBox_R)

            My.Application.DoEvents()
            My.Computer.Audio.Play(My.Resources.Resources.Wrong_Anser, AudioPlayMode.WaitToComplete)

            My.Computer.Audio.Play(My.Resources.Resources.Aah, AudioPlayMode.WaitToComplete)

            GetNextQuestion()
        End If
    End Sub

    ''' <summary>
    ''' Hover turns this button yellow only while picks are open, so a green or red result is not
    ''' overwritten.
    ''' </summary>
    Private Sub First_choice_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles First_choice_Label.MouseEnter, First_choice_CharLabel.MouseEnter, First_choice_PictureBox_R.MouseEnter, First_choice_PictureBox_L.MouseEnter
        If Me.EventsIsNotLucked = True Then
            ChangeButtobColor(ButtonColor.Yellow, Me.First_choice_PictureBox_L, Me.First_choice_S_Back_Panel, Me.First_choice_PictureBox_R)
        End If
    End Sub

    ''' <summary>
    ''' Leaving restores blue only while picks are open, for the same reason as the hover.
    ''' </summary>
    Private Sub First_choice_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles First_choice_Label.MouseLeave, First_choice_CharLabel.MouseLeave, First_choice_PictureBox_R.MouseLeave, First_choice_PictureBox_L.MouseLeave
        If Me.EventsIsNotLucked = True Then
            ChangeButtobColor(ButtonColor.Blue, Me.First_choice_PictureBox_L, Me.First_choice_S_Back_Panel, Me.First_choice_PictureBox_R)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the first choice, on the second choice's pieces and Tag.
    ''' </summary>
    Private Sub Second_choice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Second_choice_Label.Click, Second_choice_CharLabel.Click, Second_choice_PictureBox_R.Click, Second_choice_PictureBox_L.Click
        If Me.EventsIsNotLucked = False Then Exit Sub
        Me.SoundFile.SoundPlayer.volume = 20
        Me.EventsIsNotLucked = False


        If Second_choice_Label.Tag = True Then
            Me.TrueCounter = Me.TrueCounter + 1
            Me.SetCounterForTrueAndFalse(True)
            ChangeButtobColor(ButtonColor.Green, Me.Second_choice_PictureBox_L, Me.Second_choice_S_Back_Panel, Me.Second_choice_PictureBox_R)

            My.Application.DoEvents()
            My.Computer.Audio.Play(My.Resources.Resources.Right_Anser, AudioPlayMode.WaitToComplete)

            My.Computer.Audio.Play(My.Resources.Resources.Applause, AudioPlayMode.WaitToComplete)

            GetNextQuestion()

        Else

            Me.FalseCounter = Me.FalseCounter + 1
            Me.SetCounterForTrueAndFalse(False)

            ChangeButtobColor(ButtonColor.Red, Me.Second_choice_PictureBox_L, Me.Second_choice_S_Back_Panel, Me.Second_choice_PictureBox_R)
            My.Application.DoEvents()
            My.Computer.Audio.Play(My.Resources.Resources.Wrong_Anser, AudioPlayMode.WaitToComplete)

            My.Computer.Audio.Play(My.Resources.Resources.Aah, AudioPlayMode.WaitToComplete)

            GetNextQuestion()

        End If

    End Sub

    ''' <summary>
    ''' Gives the second choice the same hover gate as the first.
    ''' </summary>
    Private Sub Second_choice_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Second_choice_Label.MouseEnter, Second_choice_CharLabel.MouseEnter, Second_choice_PictureBox_R.MouseEnter, Second_choice_PictureBox_L.MouseEnter
        If Me.EventsIsNotLucked = True Then
            ChangeButtobColor(ButtonColor.Yellow, Me.Second_choice_PictureBox_L, Me.Second_choice_S_Back_Panel, Me.Second_choice_PictureBox_R)
        End If
    End Sub

    Private Sub Second_choice_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Second_choice_Label.MouseLeave, Second_choice_CharLabel.MouseLeave, Second_choice_PictureBox_R.MouseLeave, Second_choice_PictureBox_L.MouseLeave
        If Me.EventsIsNotLucked = True Then
            ChangeButtobColor(ButtonColor.Blue, Me.Second_choice_PictureBox_L, Me.Second_choice_S_Back_Panel, Me.Second_choice_PictureBox_R)
        End If
    End Sub

    ''' <summary>
    ''' Handles the third button. It has no letter label, so only its text label and two end
    ''' pictures feed this handler. The score, color, sound and advance order match the other
    ''' buttons.
    ''' </summary>
    Private Sub Right_Anser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Right_Anser_Label.Click, Right_Anser_PictureBox_R.Click, Right_Anser_PictureBox_L.Click
        If Me.EventsIsNotLucked = False Then Exit Sub
        Me.SoundFile.SoundPlayer.volume = 20
        Me.EventsIsNotLucked = False

        If Right_Anser_Label.Tag = True Then

            Me.TrueCounter = Me.TrueCounter + 1
            Me.SetCounterForTrueAndFalse(True)

            ChangeButtobColor(ButtonColor.Green, Me.Right_Anser_PictureBox_L, Me.Right_Anser_S_Back_Panel, Me.Right_Anser_PictureBox_R)
            My.Application.DoEvents()

            My.Computer.Audio.Play(My.Resources.Resources.Right_Anser, AudioPlayMode.WaitToComplete)

            My.Computer.Audio.Play(My.Resources.Resources.Applause, AudioPlayMode.WaitToComplete)

            GetNextQuestion()
        Else
            Me.FalseCounter = Me.FalseCounter + 1
            Me.SetCounterForTrueAndFalse(False)

            ChangeButtobColor(ButtonColor.Red, Me.Right_Anser_PictureBox_L, Me.Right_Anser_S_Back_Panel, Me.Right_Anser_PictureBox_R)
            My.Application.DoEvents()
            My.Computer.Audio.Play(My.Resources.Resources.Wrong_Anser, AudioPlayMode.WaitToComplete)

            My.Computer.Audio.Play(My.Resources.Resources.Aah, AudioPlayMode.WaitToComplete)

            GetNextQuestion()

        End If
    End Sub

    ''' <summary>
    ''' Gives the third button the same hover gate as the others.
    ''' </summary>
    Private Sub Right_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Right_Anser_Label.MouseEnter, Right_Anser_PictureBox_R.MouseEnter, Right_Anser_PictureBox_L.MouseEnter
        If Me.EventsIsNotLucked = True Then
            ChangeButtobColor(ButtonColor.Yellow, Me.Right_Anser_PictureBox_L, Me.Right_Anser_S_Back_Panel, Me.Right_Anser_PictureBox_R)
        End If
    End Sub

    Private Sub Right_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Right_Anser_Label.MouseLeave, Right_Anser_PictureBox_R.MouseLeave, Right_Anser_PictureBox_L.MouseLeave
        If Me.EventsIsNotLucked = True Then
            ChangeButtobColor(ButtonColor.Blue, Me.Right_Anser_PictureBox_L, Me.Right_Anser_S_Back_Panel, Me.Right_Anser_PictureBox_R)
        End If
    End Sub

    ''' <summary>
    ''' Handles the fourth button, which is scored by its own Tag exactly like the rest, so a Tag of
    ''' True here counts as a right pick whatever the button's name.
    ''' </summary>
    Private Sub wrong_Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Wrong_Anser_Label.Click, Wrong_Anser_PictureBox_R.Click, Wrong_Anser_PictureBox_L.Click
        If Me.EventsIsNotLucked = False Then Exit Sub
        Me.SoundFile.SoundPlayer.volume = 20
        Me.EventsIsNotLucked = False

        If Wrong_Anser_Label.Tag = True Then
            Me.TrueCounter = Me.TrueCounter + 1
            Me.SetCounterForTrueAndFalse(True)
            ChangeButtobColor(ButtonColor.Green, Me.Wrong_Anser_PictureBox_L, Me.Wrong_Anser_S_Back_Panel, Me.Wrong_Anser_PictureBox_R)

            My.Application.DoEvents()

            My.Computer.Audio.Play(My.Resources.Resources.Right_Anser, AudioPlayMode.WaitToComplete)

            My.Computer.Audio.Play(My.Resources.Resources.Applause, AudioPlayMode.WaitToComplete)

            GetNextQuestion()
        Else
            Me.FalseCounter = Me.FalseCounter + 1
            Me.SetCounterForTrueAndFalse(False)

            ChangeButtobColor(ButtonColor.Red, Me.Wrong_Anser_PictureBox_L, Me.Wrong_Anser_S_Back_Panel, Me.Wrong_Anser_PictureBox_R)
            My.Application.DoEvents()

            My.Computer.Audio.Play(My.Resources.Resources.Wrong_Anser, AudioPlayMode.WaitToComplete)

            My.Computer.Audio.Play(My.Resources.Resources.Aah, AudioPlayMode.WaitToComplete)

            GetNextQuestion()

        End If
    End Sub

    ''' <summary>
    ''' Gives the fourth button the same hover gate as the others.
    ''' </summary>
    Private Sub wrong_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Wrong_Anser_Label.MouseEnter, Wrong_Anser_PictureBox_R.MouseEnter, Wrong_Anser_PictureBox_L.MouseEnter
        If Me.EventsIsNotLucked = True Then
            ChangeButtobColor(ButtonColor.Yellow, Me.Wrong_Anser_PictureBox_L, Me.Wrong_Anser_S_Back_Panel, Me.Wrong_Anser_PictureBox_R)
        End If
    End Sub

    Private Sub wrong_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Wrong_Anser_Label.MouseLeave, Wrong_Anser_PictureBox_R.MouseLeave, Wrong_Anser_PictureBox_L.MouseLeave
        If Me.EventsIsNotLucked = True Then
            ChangeButtobColor(ButtonColor.Blue, Me.Wrong_Anser_PictureBox_L, Me.Wrong_Anser_S_Back_Panel, Me.Wrong_Anser_PictureBox_R)
        End If
    End Sub


    ''' <summary>
    ''' Swaps the image set of one three-piece button: the left end, the middle background and the
    ''' right end. A ButtonColor outside the four cases matches nothing and leaves the button
    ''' unchanged; EnterColor equals Blue, so it takes the blue case.
    ''' </summary>
    Private Sub ChangeButtobColor(ByVal color As ButtonColor, ByRef Lc As Windows.Forms.PictureBox, ByRef Sc As Windows.Forms.Control, ByRef Rc As Windows.Forms.PictureBox)
        Select Case color
            Case ButtonColor.Blue
                Lc.Image = My.Resources.Buttons.L_Blue
                Rc.Image = My.Resources.Buttons.R_Blue
                Sc.BackgroundImage = My.Resources.Buttons.S_Blue
            Case ButtonColor.Green
                Lc.Image = My.Resources.Buttons.L_Green
                Rc.Image = My.Resources.Buttons.R_Green
                Sc.BackgroundImage = My.Resources.Buttons.S_Green
            Case ButtonColor.Red
                Lc.Image = My.Resources.Buttons.L_Red
                Rc.Image = My.Resources.Buttons.R_Red
                Sc.BackgroundImage = My.Resources.Buttons.S_Red
            Case ButtonColor.Yellow
                Lc.Image = My.Resources.Buttons.L_Yellow
                Rc.Image = My.Resources.Buttons.R_Yellow
                Sc.BackgroundImage = My.Resources.Buttons.S_Yellow
        End Select
    End Sub


    ''' <summary>
    ''' Returns 0 or 1 and uses the fields GCounter and Last to stop either value coming up more
    ''' than twice in a row once a change has reset GCounter. Example: the last value is 0 and
    ''' GCounter is 0. The next call raises GCounter to 1, and a 0 is accepted as a repeat. The call
    ''' after that raises GCounter to 2, so a 0 is rejected and the loop draws again until a 1
    ''' appears, which resets GCounter to 0.
    ''' </summary>
    Private Function GetRandomNumber() As Integer
        Dim Loop_Cartoll As Boolean = False
        Dim Rndm As Integer
        While Loop_Cartoll = False

            GCounter = GCounter + 1
            ' Rnd returns a value from 0 up to but not including 1, so twice it truncates to 0 or
            ' 1.
            Rndm = Int((2 * Rnd()))
            If Last <> Rndm Then
                GCounter = 0
                Last = Rndm
                Loop_Cartoll = True
            ElseIf GCounter <= 1 Then
                Last = Rndm
                Loop_Cartoll = True
            End If
        End While
        Return Rndm
    End Function

    ''' <summary>
    ''' Closes the form only when the confirmation box answers Yes.
    ''' </summary>
    Private Sub Exit_Button_Panle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Exit_Button_Panle.Click
        If Msgx("هل تريد الخروج فعلاً ؟؟", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub


    Private Sub Exit_Button_Panle_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Exit_Button_Panle.MouseEnter
        ' The exit button turns red on hover and back to blue on leave.
        Me.Exit_Button_Panle.BackgroundImage = My.Resources.Resources.Exit_Button_Red
    End Sub

    Private Sub Exit_Button_Panle_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Exit_Button_Panle.MouseLeave
        Me.Exit_Button_Panle.BackgroundImage = My.Resources.Resources.Exit_Button_Blue
    End Sub

    ''' <summary>
    ''' Restarts the quiz from a clean score. Both counters are zeroed before their displays are
    ''' refreshed, so each display reads 0.
    ''' </summary>
    Private Sub Btn_Retry_PictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.TrueCounter = 0
            Me.FalseCounter = 0
            Me.SetCounterForTrueAndFalse(True)
            Me.SetCounterForTrueAndFalse(False)

            ' StartQuestion sets ParentClass to the Questions_Tester, and its Questions function
            ' shuffles anew on every call, so a restart gets a fresh order.
            Me.Questions = ParentClass.Questions
            Me.SoundFile.RndBackMusic()

            ' A width of 0 empties the progress bar for the new run.
            Me.ProgressBarPanel.Width = 0
            Me.ProgInfoPanel.Visible = True

            GetNextQuestion()
        Catch ex As Exception
            ' Any failure is shown as its message text; steps already done before the failure stay
            ' applied.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub ProgressBarPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ProgressBarPanel.Paint

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Performs the same restart steps as Btn_Retry_PictureBox_Click, through Button1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.TrueCounter = 0
            Me.FalseCounter = 0
            Me.SetCounterForTrueAndFalse(True)
            Me.SetCounterForTrueAndFalse(False)

            Me.Questions = ParentClass.Questions
            Me.SoundFile.RndBackMusic()

            Me.ProgressBarPanel.Width = 0
            Me.ProgInfoPanel.Visible = True

            GetNextQuestion()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
