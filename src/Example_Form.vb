Public Class Example_Form

    Private Sub Example_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Check if Database file is present if not then create it if Data base file is not present
        If My.Computer.FileSystem.FileExists(DB_File_Info.DataBaseFileName) = False Then
            ' Runs only when the file is missing, so an edited question bank is never replaced by
            ' the built-in default copy.
            My.Computer.FileSystem.WriteAllText(DB_File_Info.DataBaseFileName, My.Resources.Questions_DataBase, False)
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim MyTester As New Questions_Tester()

        MyTester.StartQuestion()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim MyQuestionEditor As New QuestionEditor()

        ' Modal, so this window waits until the editor closes.
        MyQuestionEditor.ShowDialog()
    End Sub
End Class
