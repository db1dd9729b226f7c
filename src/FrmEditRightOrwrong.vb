''' <summary>
''' True-or-false edit dialog: OK closes it only when the question text is filled in, and Cancel
''' always closes it.
''' </summary>
Public Class FrmEditRightOrwrong

    Private Sub Btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click
        If QuestionText.Text.Trim <> "" Then
            ' Setting DialogResult closes a modally shown form and returns OK to its caller.
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            Msg.Msgx("نص عبارة السؤال مطلوب", MsgBoxStyle.OkOnly)
        End If

    End Sub

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
