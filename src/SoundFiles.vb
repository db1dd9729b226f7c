' Unpacks the embedded MIDI tunes into the temp folder and plays them through one shared
' SoundPlayer. The constructor writes six question background tracks and records each written path
' in QuestionMusicBack. It writes the win and lose tunes separately, so they stay out of the
' shuffle. RndBackMusic builds a shuffled copy of the background paths, and PlayRanBackSound
' cycles through that copy. Play handles one-off sounds such as EndWin and EndLose.
Imports System
Imports Microsoft.Win32

Public Class SoundFiles
    Dim QuestionMusicBack As New Collection
    Dim SoundDir As String = My.Computer.FileSystem.SpecialDirectories.Temp
    Public SoundPlayer As SoundPlayer
    Public EndWin As String
    Public EndLose As String

    Dim Rnd_BackSound As New Collection
    Dim PlayCounter As Integer = 0

    Public Sub New()
        Try
            ' An empty name gives a player with its own alias but no open device; each later
            ' FileName assignment stops and closes whatever it had.
            SoundPlayer = New SoundPlayer("")
            WriteSoundFile(ResourcePath("QuestionMusicBack0.mid"), My.Resources.QuestionMusicBack0)
            WriteSoundFile(ResourcePath("QuestionMusicBack1.mid"), My.Resources.QuestionMusicBack1)
            WriteSoundFile(ResourcePath("QuestionMusicBack2.mid"), My.Resources.QuestionMusicBack2)
            WriteSoundFile(ResourcePath("QuestionMusicBack3.mid"), My.Resources.QuestionMusicBack3)
            WriteSoundFile(ResourcePath("QuestionMusicBack4.mid"), My.Resources.QuestionMusicBack4)
            WriteSoundFile(ResourcePath("QuestionMusicBack5.mid"), My.Resources.QuestionMusicBack5)
            EndWin = ResourcePath("EndWin.mid")
            My.Computer.FileSystem.WriteAllBytes(EndWin, My.Resources.EndWin, False)
            EndLose = ResourcePath("EndLose.mid")
            My.Computer.FileSystem.WriteAllBytes(EndLose, My.Resources.EndLose, False)

            RndBackMusic()
        Catch ex As Exception
            Msg.Msgx("حدث خطأ أثناء فتح ملفات الصوت" + vbNewLine + ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Function ResourcePath(ByVal FileName As String) As String
        Return My.Computer.FileSystem.CombinePath(SoundDir, FileName)
    End Function
    Private Sub WriteSoundFile(ByVal FilePath As String, ByVal FileData As Byte())
        Try
            My.Computer.FileSystem.WriteAllBytes(FilePath, FileData, False)
            ' The path is added only after the write succeeds, so a failed file never enters the
            ' shuffle.
            QuestionMusicBack.Add(FilePath)
        Catch ex As Exception
            Msg.Msgx("حدث خطأ أثناء فتح ملفات الصوت" + vbNewLine + ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub RndBackMusic()
        Rnd_BackSound.Clear()
        If QuestionMusicBack.Count > 0 Then
            Dim IsOk As Boolean = False
            Dim iNum As Integer
            Randomize()
            Do While IsOk = False
                ' Collections are 1-based and Rnd returns values in [0,1), so iNum falls in
                ' 1..Count; with six tracks and Rnd 0.5, Int(3 + 1) gives 4. Keying entries by
                ' index string rejects repeats, and the Count > 0 guard keeps an empty list from
                ' looping forever.
                iNum = Int((QuestionMusicBack.Count * Rnd()) + 1)
                If Rnd_BackSound.Contains(CStr(iNum)) = False Then
                    Rnd_BackSound.Add(QuestionMusicBack.Item(iNum), CStr(iNum))

                    If Rnd_BackSound.Count = QuestionMusicBack.Count Then
                        IsOk = True
                    End If
                End If
            Loop

        End If
    End Sub

    Public Sub PlayRanBackSound()
        SoundPlayer.Stop()
        If Rnd_BackSound.Count > 0 Then
            PlayCounter += 1
            ' PlayCounter persists between calls and wraps, so with six tracks the seventh call
            ' returns to the first.
            If PlayCounter > Rnd_BackSound.Count Then
                PlayCounter = 1
            End If
            SoundPlayer.FileName = Rnd_BackSound.Item(PlayCounter)
            SoundPlayer.Play(True)
            ' Volume is set after Play because Play reopens the device under the alias.
            SoundPlayer.volume = 70
        End If

    End Sub
    Public Sub Play(ByVal FileName As String, ByVal [Loop] As Boolean, ByVal volume As Integer)
        Try
            SoundPlayer.Stop()
            SoundPlayer.FileName = FileName
            SoundPlayer.Play([Loop])
            SoundPlayer.volume = volume
        Catch ex As Exception
            MsgBox("خطأ في تشغيل الصوت")
        End Try
    End Sub
End Class
