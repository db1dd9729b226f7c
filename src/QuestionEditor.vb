' Edits a question bank with two kinds of question, multi-choice and right-or-wrong, held in
' QuestionDataSet1 and stored as one XML file named by DB_File_Info.DataBaseFileName. On load the
' file is read into the data set, or created empty when it is missing. Each add, edit or delete
' goes through a modal dialog or a confirmation, changes the row through its binding source, and
' then calls SaveDataFile, which rewrites the whole file. Grid double-clicks and the navigators'
' enabled states are routed to the Edit and Delete buttons, so every change acts on the binding
' source's current row. Errors are caught and shown in a message box.
Option Explicit On
Imports System.IO.File
Public Class QuestionEditor


    Private Sub QuestionEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'تهيئة نوع الواجهة

        RightOrwrongQuestions_DataTableBindingNavigator.Visible = True
        Multi_Choice_Question_DataTableBindingNavigator.Visible = True

        ' فتح قاعدة البيانات و تحميلها
        Try
            If My.Computer.FileSystem.FileExists(DB_File_Info.DataBaseFileName) Then

                ' XmlReadMode.Auto picks up the schema that every save writes into the file, so
                ' the tables and their column types are rebuilt from the file itself.
                QuestionDataSet1.ReadXml(DB_File_Info.DataBaseFileName, XmlReadMode.Auto)
                '.ADDING QUESTIONS COUNT TO STATUS BAR
                Dim TotalQuestionsCount As Integer = 0
                ' The status count is the sum of both tables, e.g. 12 right-or-wrong rows and 30
                ' multi-choice rows show 42. It is set only on this branch, so a newly created
                ' file leaves the label as it was.
                TotalQuestionsCount += QuestionDataSet1.RightOrwrongQuestions_DataTable.Rows.Count
                TotalQuestionsCount += QuestionDataSet1.Multi_Choice_Question_DataTable.Rows.Count
                Questions_Count_StatusLabel.Text = TotalQuestionsCount
            Else
                Msgx("ملف قاعدة البيانات غير موجود !!" & vbNewLine & DB_File_Info.DataBaseFileName & vbNewLine & vbNewLine & "سيتم إنشاء قاعدة بيانات جديدة في نفس المسار .", MsgBoxStyle.OkOnly)
                ' Writing the empty data set with its schema creates the file, so the next load
                ' takes the branch above.
                QuestionDataSet1.WriteXml(DB_File_Info.DataBaseFileName, XmlWriteMode.WriteSchema)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub SaveDataFile()
        Try
            ' Validate pushes any value still held in an editing control into its bound row, and
            ' EndEdit on both sources then commits pending rows. Without these steps a half-edited
            ' row would be missing from the XML. The file is always rewritten in full, both tables
            ' included.
            Me.Validate()

            Multi_Choice_Question_DataTableBindingSource.EndEdit()
            RightOrwrongQuestions_DataTableBindingSource.EndEdit()
            QuestionDataSet1.WriteXml(DB_File_Info.DataBaseFileName, XmlWriteMode.WriteSchema)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub AddNewMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewMulti.Click
        Try
            Dim MultiChoice_Frm As New FrmEditMultiChoice
            ' A row is created only when the dialog returns OK; on cancel the table and the file
            ' stay unchanged.
            If MultiChoice_Frm.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' AddNew returns a pending row that joins the table only once its edit is ended.
                Dim drv As DataRowView = CType(Multi_Choice_Question_DataTableBindingSource.AddNew(), DataRowView)
                drv("QuestionText") = MultiChoice_Frm.QuestionText.Text
                drv("Right_Anser") = MultiChoice_Frm.Right_Anser.Text
                drv("Wrong_Anser") = MultiChoice_Frm.Wrong_Anser.Text

                ' Ends the new row's own edit: the source's EndEdit may end another row's (Mono's AddNew
                ' leaves Position where it was), and the new row would never reach the table.
                drv.EndEdit()
                SaveDataFile()

            End If
            ' A dialog closed after ShowDialog is only hidden; Dispose releases it.
            MultiChoice_Frm.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub EditCurrentItem_Multi_Choice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditMulti.Click
        Try
            ' Current is the row at the source's Position, or Nothing when the list is empty.
            Dim drv As DataRowView = CType(Multi_Choice_Question_DataTableBindingSource.Current, DataRowView)

            If drv IsNot Nothing Then
                Dim MultiChoice_Frm As New FrmEditMultiChoice
                ' The dialog starts with the stored values, so fields the user does not touch are
                ' written back unchanged on OK.
                MultiChoice_Frm.QuestionText.Text = drv("QuestionText")
                MultiChoice_Frm.Right_Anser.Text = drv("Right_Anser")
                MultiChoice_Frm.Wrong_Anser.Text = drv("Wrong_Anser")

                If MultiChoice_Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    drv("QuestionText") = MultiChoice_Frm.QuestionText.Text
                    drv("Right_Anser") = MultiChoice_Frm.Right_Anser.Text
                    drv("Wrong_Anser") = MultiChoice_Frm.Wrong_Anser.Text

                    ' drv is the source's current row, so this EndEdit commits the assignments
                    ' above before the save writes them out.
                    Multi_Choice_Question_DataTableBindingSource.EndEdit()
                    SaveDataFile()
                End If
                MultiChoice_Frm.Dispose()
            Else
                Msgx("لا يوجد سجل محدد للتحرير", MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub DeleteMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMulti.Click
        Try
            ' RemoveCurrent drops the row at the current position and the save that follows writes
            ' the file without it, so a Yes cannot be undone.
            If Msgx("سيتم حذف السجل المحدد نهائياً" & vbNewLine & vbNewLine & " هل أنت متأكد ؟؟", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Multi_Choice_Question_DataTableBindingSource.RemoveCurrent()
                SaveDataFile()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AddNewWORQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewWORQ.Click
        Try
            Dim WORQ_Frm As New FrmEditRightOrwrong
            If WORQ_Frm.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim drv As DataRowView = CType(RightOrwrongQuestions_DataTableBindingSource.AddNew(), DataRowView)
                drv("QuestionText") = WORQ_Frm.QuestionText.Text
                ' The checkbox state is stored as the row's IsCorrect value.
                drv("IsCorrect") = WORQ_Frm.IsCorrect.Checked

                drv.EndEdit()
                SaveDataFile()

            End If
            WORQ_Frm.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub EditWORQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditWORQ.Click
        Try
            Dim drv As DataRowView = CType(RightOrwrongQuestions_DataTableBindingSource.Current, DataRowView)
            If drv IsNot Nothing Then
                Dim WORQ_Frm As New FrmEditRightOrwrong
                WORQ_Frm.QuestionText.Text = drv("QuestionText")
                ' The stored IsCorrect value is converted implicitly to the checkbox state.
                WORQ_Frm.IsCorrect.Checked = drv("IsCorrect")
                If WORQ_Frm.ShowDialog = Windows.Forms.DialogResult.OK Then

                    drv("QuestionText") = WORQ_Frm.QuestionText.Text
                    drv("IsCorrect") = WORQ_Frm.IsCorrect.Checked

                    RightOrwrongQuestions_DataTableBindingSource.EndEdit()
                    SaveDataFile()

                End If
                WORQ_Frm.Dispose()

            Else
                Msgx("لا يوجد سجل محدد للتحرير", MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DeleteWORQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteWORQ.Click
        Try
            Dim drv As DataRowView = CType(RightOrwrongQuestions_DataTableBindingSource.Current, DataRowView)
            ' With an empty list there is no current row, so no prompt is shown and nothing is
            ' removed.
            If drv IsNot Nothing Then
                If Msgx("سيتم حذف السجل المحدد نهائياً" & vbNewLine & vbNewLine & " هل أنت متأكد ؟؟", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    RightOrwrongQuestions_DataTableBindingSource.RemoveCurrent()
                    SaveDataFile()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OpenTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenTestFrm1.Click, OpenTestFrm2.Click
        ' Both test buttons share this handler, and each click builds a new tester before calling
        ' StartQuestion.
        Dim MyTester As New Questions_Tester
        MyTester.StartQuestion()
    End Sub

    Private Sub BindingNavigatorPositionItem1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem1.EnabledChanged
        ' Copies the enabled state of this position box to the multi-choice Edit and Delete
        ' buttons, so they follow it whenever it changes.
        If BindingNavigatorPositionItem1.Enabled Then
            EditMulti.Enabled = True : DeleteMulti.Enabled = True
        Else
            EditMulti.Enabled = False : DeleteMulti.Enabled = False
        End If

    End Sub

    Private Sub ToolStripTextBoxPositionItem_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBoxPositionItem.EnabledChanged

        ' Copies the enabled state of this position box to the right-or-wrong Edit and Delete
        ' buttons in the same way.
        If ToolStripTextBoxPositionItem.Enabled Then
            EditWORQ.Enabled = True : DeleteWORQ.Enabled = True
        Else
            EditWORQ.Enabled = False : DeleteWORQ.Enabled = False
        End If
    End Sub
    Private Sub Multi_Choice_Question_DataTableDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Multi_Choice_Question_DataTableDataGridView.CellDoubleClick
        ' Header cells report an index of -1, so this check keeps header double-clicks from
        ' opening the editor; PerformClick sends a real cell through the same edit handler as the
        ' button.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            EditMulti.PerformClick()
        End If
    End Sub

    Private Sub RightOrwrongQuestions_DataTableDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RightOrwrongQuestions_DataTableDataGridView.CellDoubleClick
        ' Same routing for the right-or-wrong grid: only double-clicks on real cells reach the
        ' edit handler.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            EditWORQ.PerformClick()
        End If
    End Sub

End Class
