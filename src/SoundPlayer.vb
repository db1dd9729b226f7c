''' <summary>
''' Wraps the Windows MCI string interface in winmm.dll to play one media file under a per-instance
''' alias. Every command is sent as text naming FileAlias. Replies land in the shared 128-character
''' returnData buffer and are parsed with Val. Setting FileName only stops and closes the device,
''' and Play reopens it every time. Length and volume therefore apply to the freshly opened file.
''' </summary>
Public Class SoundPlayer
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" ( _
  ByVal lpstrCommand As String, ByVal lpstrReturnString As String, _
  ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer

    Private Declare Function mciGetErrorString Lib "winmm.dll" Alias "mciGetErrorStringA" ( _
  ByVal dwError As Integer, _
  ByVal lpstrBuffer As String, _
  ByVal uLength As Integer) As Integer

    Private retVal As Integer = 0
    Private returnData As String = Space(128)
    Private errorString As String = Space(128)
    Private errorSuccess As Boolean
    Private songLengthMS As Integer = 0
    Private mFileAlias As String
    Private mFileName As String
    Private mLength As Long = 0
    Private mPosition As Long = 0
    Private mVolume As Byte = 100
    Private Shared ObjectCount As Integer = 0
    Sub New(ByVal pFileName As String)
        FileName = pFileName
        ObjectCount += 1
        ' Ticks plus the shared object counter keep aliases distinct, so two players created in
        ' the same tick still get separate MCI devices.
        mFileAlias = "SND" + Hex(Now.Ticks) + Hex(ObjectCount)
    End Sub
    Public ReadOnly Property FileAlias() As String
        Get
            Return mFileAlias
        End Get
    End Property
    Public Property FileName() As String
        Get
            Return mFileName
        End Get
        Set(ByVal Value As String)
            mFileName = Value
            Me.Stop()
            close()
        End Set
    End Property

    Public ReadOnly Property Length() As Long
        Get
            Return mLength
        End Get
    End Property

    Public Property Position() As Long
        Get
            retVal = mciSendString("status " + FileAlias + " position", returnData, 128, 0)
            ' Val reads the leading digits of the reply, which is in milliseconds once open has
            ' set the time format.
            Return Val(returnData)
        End Get
        Set(ByVal Value As Long)
            ' A playing device restarts from the new point, while a stopped or paused one is only
            ' moved there.
            If IsPlaying Then
                retVal = mciSendString("play " + FileAlias + " from " + Value.ToString, 0, 0, 0)
            Else
                retVal = mciSendString("seek " + FileAlias + " to " + Value.ToString, 0, 0, 0)
            End If
        End Set
    End Property

    Public ReadOnly Property IsPlaying() As Boolean
        Get
            retVal = mciSendString("status " + FileAlias + " mode", returnData, 128, 0)
            Return returnData.StartsWith("playing")
        End Get
    End Property


    Public Property volume() As Byte
        Get
            Return mVolume
        End Get
        Set(ByVal Value As Byte)
            If Value > 100 Then Value = 100
            mVolume = Value
            Dim uVol As Integer
            ' MCI volume runs 0 to 1000, so the 0–100 value is scaled by ten; 70 becomes 700, and
            ' anything above 100 was already clamped to 1000.
            uVol = volume * 10
            retVal = mciSendString("setaudio " + FileAlias + " volume to " + uVol.ToString, 0, 0, 0)
        End Set
    End Property

    Public Sub open()
        ' Closing first frees the alias for reuse; the ms time format makes length and position
        ' read in milliseconds.
        close()
        retVal = mciSendString("open """ + FileName + """ type mpegvideo alias " + FileAlias, 0, 0, 0)
        retVal = mciSendString("set " + FileAlias + " time format ms", 0, 0, 0)
        retVal = mciSendString("status " + FileAlias + " length", returnData, 128, 0)
        mLength = Val(returnData)
    End Sub

    Public Sub Play(ByVal pCommand As String)
        ' Reopening before each play means every call starts at the beginning with the current
        ' FileName; the Boolean overload passes "repeat" to make the device loop.
        close()
        open()
        retVal = mciSendString("play " + FileAlias + " " + pCommand, 0, 0, 0)
    End Sub
    Public Sub Play(Optional ByVal repate As Boolean = False)
        If repate Then
            Play("repeat")
        Else
            Play("")
        End If
    End Sub
    Public Sub Pause()
        retVal = mciSendString("pause " + FileAlias, 0, 0, 0)
    End Sub

    Public Sub [resume]()
        retVal = mciSendString("resume " + FileAlias, 0, 0, 0)
    End Sub


    Public Sub [Stop]()
        retVal = mciSendString("stop " + FileAlias, 0, 0, 0)
    End Sub
    Public Sub close()
        [Stop]()
        retVal = mciSendString("close " + FileAlias, 0, 0, 0)
    End Sub
End Class
