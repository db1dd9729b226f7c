''' <summary>
''' Tests drive the question editor through its toolbar buttons and dialogs, then check what was
''' saved by reading the bank file back rather than trusting the grids. Before each test the
''' constructor writes one multiple-choice question and one true/false question to Bank, so every
''' test starts with one row in each table. Dialog steps pass Within a lambda that fills and
''' confirms the dialog, plus the button click that opens it. A message box's answer is queued with
''' AnswerBox before the step that raises it, and Boxes gathers the shown texts for later checks.
''' </summary>
Public Class EditorTests
    Inherits UiTest

    Public Sub New()
        WriteBank(Bank, {New String() {"ما عاصمة مصر ؟", "القاهرة", "أسوان"}}, {New Object() {"الشمس تشرق من الشرق", True}})
    End Sub

    ''' <summary>Opens the editor as the main window's second button does, without waiting on it.</summary>
    Private Shared Function OpenEditor() As QuestionEditor
        Dim editor As New QuestionEditor
        ' Show returns at once, so the test can press the editor's buttons itself while the editor
        ' stays open.
        editor.Show()
        Return editor
    End Function

    ''' <summary>
    ''' Rereads the bank on every call, so each assertion sees what was written to disk. Each row
    ''' becomes a question, right answer, wrong answer triple, in stored order.
    ''' </summary>
    Private Function Choices() As String()()
        Return ReadBank(Bank).Multi_Choice_Question_DataTable.Cast(Of QuestionDataSet.Multi_Choice_Question_DataTableRow)().Select(Function(r) {r.QuestionText, r.Right_Anser, r.Wrong_Anser}).ToArray()
    End Function

    ''' <summary>
    ''' Each row becomes a text and IsCorrect pair, kept as Object so the flag is compared as a
    ''' Boolean.
    ''' </summary>
    Private Function Statements() As Object()()
        Return ReadBank(Bank).RightOrwrongQuestions_DataTable.Cast(Of QuestionDataSet.RightOrwrongQuestions_DataTableRow)().Select(Function(r) New Object() {r.QuestionText, r.IsCorrect}).ToArray()
    End Function

    ''' <summary>
    ''' q holds the question, right answer and wrong answer in that order. Btn_Ok confirms the
    ''' dialog that the button opens.
    ''' </summary>
    Private Shared Sub Fill(ByVal button As ToolStripButton, ByVal q As String())
        Within(Of FrmEditMultiChoice)(Sub(d)
                                          d.QuestionText.Text = q(0)
                                          d.Right_Anser.Text = q(1)
                                          d.Wrong_Anser.Text = q(2)
                                          d.Btn_Ok.PerformClick()
                                      End Sub, AddressOf button.PerformClick)
    End Sub

    ''' <summary>
    ''' The true/false variant sets the statement text and the correct flag before confirming.
    ''' </summary>
    Private Shared Sub Fill(ByVal button As ToolStripButton, ByVal text As String, ByVal correct As Boolean)
        Within(Of FrmEditRightOrwrong)(Sub(d)
                                           d.QuestionText.Text = text
                                           d.IsCorrect.Checked = correct
                                           d.Btn_Ok.PerformClick()
                                       End Sub, AddressOf button.PerformClick)
    End Sub

    <Fact>
    Public Sub OpeningLoadsBothTablesAndShowsTheTotalAndAMissingBankIsWrittenEmpty()
        Dim editor = OpenEditor()
        Assert.Equal(1, editor.Multi_Choice_Question_DataTableDataGridView.Rows.Count)
        Assert.Equal(1, editor.RightOrwrongQuestions_DataTableDataGridView.Rows.Count)
        ' The total is the sum of both tables, so one row in each gives "2".
        Assert.Equal("2", editor.Questions_Count_StatusLabel.Text)
        editor.Close()

        File.Delete(Bank)
        ' The missing-file message appears while the editor opens, so its answer must be queued
        ' before OpenEditor. The empty reads that follow show that an empty bank was written in
        ' its place.
        AnswerBox(DialogResult.OK)
        editor = OpenEditor()
        Assert.StartsWith("ملف قاعدة البيانات غير موجود !!", Boxes.Single())
        Assert.Empty(Choices())
        Assert.Empty(Statements())
        editor.Close()
    End Sub

    <Fact>
    Public Sub TwoChoiceQuestionsAreAddedEditedAndDeletedInTheBank()
        Dim editor = OpenEditor()
        Fill(editor.AddNewMulti, {"كم عدد أيام الأسبوع ؟", "سبعة", "خمسة"})
        Assert.Equal({New String() {"ما عاصمة مصر ؟", "القاهرة", "أسوان"}, New String() {"كم عدد أيام الأسبوع ؟", "سبعة", "خمسة"}}, Choices())

        ' Selects the row that was just added, so the edit dialog opens on it. The Right_Anser
        ' check proves that the dialog was prefilled from that row.
        editor.Multi_Choice_Question_DataTableBindingSource.Position = 1
        Within(Of FrmEditMultiChoice)(Sub(d)
                                          Assert.Equal("سبعة", d.Right_Anser.Text)
                                          d.Wrong_Anser.Text = "ستة"
                                          d.Btn_Ok.PerformClick()
                                      End Sub, AddressOf editor.EditMulti.PerformClick)
        Assert.Equal({"كم عدد أيام الأسبوع ؟", "سبعة", "ستة"}, Choices()(1))

        editor.Multi_Choice_Question_DataTableBindingSource.Position = 0
        ' Confirms the delete prompt. The Statements check then shows that deleting from one table
        ' leaves the other untouched.
        AnswerBox(DialogResult.Yes)
        editor.DeleteMulti.PerformClick()
        Assert.Equal({New String() {"كم عدد أيام الأسبوع ؟", "سبعة", "ستة"}}, Choices())
        Assert.Single(Statements())
        editor.Close()
    End Sub

    <Fact>
    Public Sub TrueOrFalseQuestionsAreAddedEditedAndDeletedInTheBank()
        Dim editor = OpenEditor()
        Fill(editor.AddNewWORQ, "الحوت من الأسماك", False)
        Assert.Equal({New Object() {"الشمس تشرق من الشرق", True}, New Object() {"الحوت من الأسماك", False}}, Statements())

        editor.RightOrwrongQuestions_DataTableBindingSource.Position = 1
        Within(Of FrmEditRightOrwrong)(Sub(d)
                                           Assert.Equal("الحوت من الأسماك", d.QuestionText.Text)
                                           d.QuestionText.Text = "الحوت من الثدييات"
                                           d.IsCorrect.Checked = True
                                           d.Btn_Ok.PerformClick()
                                       End Sub, AddressOf editor.EditWORQ.PerformClick)
        Assert.Equal({"الحوت من الثدييات", True}, Statements()(1))

        editor.RightOrwrongQuestions_DataTableBindingSource.Position = 0
        AnswerBox(DialogResult.Yes)
        editor.DeleteWORQ.PerformClick()
        Assert.Equal({New Object() {"الحوت من الثدييات", True}}, Statements())
        Assert.Single(Choices())
        editor.Close()
    End Sub

    <Fact>
    Public Sub ThePlayButtonOnEitherTabOpensTheQuiz()
        Dim editor = OpenEditor()
        ' QuestionForm_Load sets TotalQ_Label to Questions.Count, so reading "2" from either tab
        ' shows that both tables feed the quiz. Closing the form inside the lambda ends it.
        For Each play In {editor.OpenTestFrm1, editor.OpenTestFrm2}
            Dim total = ""
            Within(Of QuestionForm)(Sub(f)
                                        total = f.TotalQ_Label.Text
                                        f.Close()
                                    End Sub, AddressOf play.PerformClick)
            Assert.Equal("2", total)
        Next
        editor.Close()
    End Sub

    <Fact>
    Public Sub DialogsRefuseEmptyOrBlankFieldsAndCancelChangesNothing()
        Dim editor = OpenEditor()
        ' Snapshot of the file, compared at the end to prove that refused and cancelled dialogs
        ' write nothing.
        Dim before = File.ReadAllText(Bank)
        Within(Of FrmEditMultiChoice)(Sub(d)
                                          d.QuestionText.Text = "سؤال"
                                          d.Right_Anser.Text = "نعم"
                                          ' Wrong_Anser is still empty here, so pressing OK is
                                          ' refused. Each refusal raises its own box and needs its
                                          ' own queued answer.
                                          AnswerBox(DialogResult.OK)
                                          d.Btn_Ok.PerformClick()
                                          ' Spaces alone are refused in the same way, so a blank
                                          ' field counts as empty.
                                          d.Wrong_Anser.Text = "   "
                                          AnswerBox(DialogResult.OK)
                                          d.Btn_Ok.PerformClick()
                                          Assert.True(d.Visible)
                                          d.Btn_Cancel.PerformClick()
                                      End Sub, AddressOf editor.AddNewMulti.PerformClick)
        Within(Of FrmEditRightOrwrong)(Sub(d)
                                           d.QuestionText.Text = " "
                                           AnswerBox(DialogResult.OK)
                                           d.Btn_Ok.PerformClick()
                                           Assert.True(d.Visible)
                                           ' Unchecking before Cancel lets the IsCorrect check
                                           ' below show that cancel discards even the checkbox
                                           ' change.
                                           d.IsCorrect.Checked = False
                                           d.Btn_Cancel.PerformClick()
                                       End Sub, AddressOf editor.EditWORQ.PerformClick)
        Assert.Equal({"جميع الحقول مطلوبة", "جميع الحقول مطلوبة", "نص عبارة السؤال مطلوب"}, Boxes)
        Assert.Equal(before, File.ReadAllText(Bank))
        Assert.Equal(1, editor.Multi_Choice_Question_DataTableDataGridView.Rows.Count)
        Assert.True(CBool(editor.QuestionDataSet1.RightOrwrongQuestions_DataTable(0).IsCorrect))
        editor.Close()
    End Sub

    <Fact>
    Public Sub EditAndDeleteAreOffWhileATableIsEmpty()
        ' Replaces the constructor's bank with empty tables for this test only.
        WriteBank(Bank, {}, {})
        Dim editor = OpenEditor()
        ' Reads the four states fresh on each call, in the order edit and delete for choices, then
        ' edit and delete for statements. Adding to one table enables only that table's pair.
        Dim states = Function() {editor.EditMulti.Enabled, editor.DeleteMulti.Enabled, editor.EditWORQ.Enabled, editor.DeleteWORQ.Enabled}
        Assert.Equal({False, False, False, False}, states())
        Fill(editor.AddNewMulti, {"سؤال", "نعم", "لا"})
        Assert.Equal({True, True, False, False}, states())
        Fill(editor.AddNewWORQ, "عبارة", True)
        Assert.Equal({True, True, True, True}, states())
        editor.Close()
    End Sub

    <Fact>
    Public Sub ADoubleClickOnAHeaderOpensNothingAndOnARowCellEditsThatRow()
        Dim editor = OpenEditor()
        Fill(editor.AddNewMulti, {"كم عدد أيام الأسبوع ؟", "سبعة", "خمسة"})
        Dim grid = editor.Multi_Choice_Question_DataTableDataGridView
        ' Reflection reaches the grid's protected OnCellDoubleClick, which raises CellDoubleClick
        ' as a real double-click would.
        Dim doubleClick = Sub(column As Integer, row As Integer) GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
        Dim opened = False
        ' opened becomes True only if an edit dialog appears. A column index of -1 is the row
        ' header and a row index of -1 is the column header.
        WhenShown(Of FrmEditMultiChoice)(Sub(d)
                                             opened = True
                                             d.Close()
                                         End Sub)
        ' Mono's grid reads the cell before it raises the event, so header cells go to the handler.
        For Each header In {New DataGridViewCellEventArgs(-1, 0), New DataGridViewCellEventArgs(1, -1)}
            CallPrivate(editor, "Multi_Choice_Question_DataTableDataGridView_CellDoubleClick", grid, header)
        Next
        ' Lets any dialog that the handler queued appear before opened is checked.
        Application.DoEvents()
        Assert.False(opened)
        Disarm()

        ' A double-click on a cell in row 1 must open the dialog for that row, here the question
        ' added above.
        editor.Multi_Choice_Question_DataTableBindingSource.Position = 1
        Dim shown = ""
        Within(Of FrmEditMultiChoice)(Sub(d)
                                          shown = d.QuestionText.Text
                                          d.Btn_Cancel.PerformClick()
                                      End Sub, Sub() doubleClick(1, 1))
        Assert.Equal("كم عدد أيام الأسبوع ؟", shown)
        editor.Close()
    End Sub
End Class
