''' <summary>
''' Multiple-choice edit dialog: OK closes it only when the question, right answer and wrong answer
''' are all filled in; Cancel always closes it.
''' </summary>
Public Class FrmEditMultiChoice

    Private Sub Btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click
        ' Trim makes a field holding only spaces count as empty, so it also blocks OK.
        If QuestionText.Text.Trim <> "" AndAlso Right_Anser.Text.Trim <> "" AndAlso Wrong_Anser.Text.Trim <> "" Then
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            Msg.Msgx("جميع الحقول مطلوبة", MsgBoxStyle.OkOnly)
        End If

    End Sub

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
