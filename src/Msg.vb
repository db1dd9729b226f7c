''' <summary>
''' Shows a right-aligned, right-to-left message box with an exclamation icon on top of the caller's
''' button style, and returns the button pressed.
''' </summary>
Public Module Msg
    Public Function Msgx(ByVal msgtxt As String, ByVal msgStyle As MsgBoxStyle) As MsgBoxResult
        Return MsgBox(msgtxt, msgStyle + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Exclamation + MsgBoxStyle.MsgBoxRtlReading, "رسالة")
    End Function
End Module
