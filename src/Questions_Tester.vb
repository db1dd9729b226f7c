' Loads the quiz bank from the XML file into two lists of question objects, shuffles them into one
' random order, and opens the quiz form with it. StartQuestion first calls
' Questions_Created_Successfully, which fills the two private collections; only after that does
' Questions have items to shuffle. Questions shuffles each kind of question separately, appends
' the true/false items before the multiple-choice ones, then shuffles the merged list again, so
' the final order mixes both kinds. The form keeps a reference back to this object and calls
' Questions again on restart.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class Questions_Tester
    ''' <summary>
    ''' Filled from the multiple-choice table; stays empty until Questions_Created_Successfully
    ''' succeeds.
    ''' </summary>
    Private Multi_Choice_Question_Collection As New Collection
    ''' <summary>
    ''' Filled from the true/false table, at the same time as the multiple-choice collection.
    ''' </summary>
    Private RightOrwrongQuestions_Collection As New Collection

    ''' <summary>
    ''' Builds a newly shuffled collection on each call and leaves the two source collections
    ''' untouched. With both sources empty, it returns an empty collection.
    ''' </summary>
    Public Function Questions() As Collection


        '##################################################################################################
        ' تجهيز مجموعة الأسئلة الصحيح والخطأ
        Dim Random_RightOrwrongQuestions_Collection As New Collection
        If RightOrwrongQuestions_Collection.Count > 0 Then
            Dim Item_Counter As Integer
            Dim Item_Added As Boolean = False

            ' Reseeds Rnd from the system timer, so each call gives a different order.
            Randomize()

            While Not Item_Added

                ' Draws a 1-based position from 1 to Count. For example, with 3 items the draws 2,
                ' 2, 1, 3 give the order item 2, item 1, item 3.
                Item_Counter = Int(RightOrwrongQuestions_Collection.Count * Rnd() + 1)

                ' The drawn position is used as the string key, so a position already taken is
                ' skipped and redrawn until every position has been used once.
                If Not Random_RightOrwrongQuestions_Collection.Contains(Item_Counter) Then
                    Random_RightOrwrongQuestions_Collection.Add(RightOrwrongQuestions_Collection.Item(Item_Counter), Item_Counter)
                End If
                If Random_RightOrwrongQuestions_Collection.Count = RightOrwrongQuestions_Collection.Count Then
                    Item_Added = True
                End If
            End While
        End If
        '##################################################################################################


        '##################################################################################################
        ' تجهيز مجموعة الأسئلة الاختيارات
        Dim Random_Multi_Choice_Question_Collection As New Collection
        ' Shuffles the multiple-choice questions the same way as the true/false ones.
        If Multi_Choice_Question_Collection.Count > 0 Then
            Dim Item_Counter As Integer
            Dim Item_Added As Boolean = False

            Randomize()

            While Not Item_Added

                Item_Counter = Int(Multi_Choice_Question_Collection.Count * Rnd() + 1)

                If Not Random_Multi_Choice_Question_Collection.Contains(Item_Counter) Then
                    Random_Multi_Choice_Question_Collection.Add(Multi_Choice_Question_Collection.Item(Item_Counter), Item_Counter)
                End If
                If Random_Multi_Choice_Question_Collection.Count = Multi_Choice_Question_Collection.Count Then
                    Item_Added = True
                End If

            End While
        End If
        '##################################################################################################


        '##################################################################################################
        'دمج كلا المجموعتين في واحدة
        Dim Marged_Collection As New Collection
        ' The typed loop variable casts each item, so this collection may hold only
        ' SingelRightOrwrongQuestion objects.
        For Each a_item As SingelRightOrwrongQuestion In Random_RightOrwrongQuestions_Collection
            Marged_Collection.Add(a_item)
        Next

        For Each a_item As SingelMulti_Choice_Question In Random_Multi_Choice_Question_Collection
            Marged_Collection.Add(a_item)
        Next
        '##################################################################################################


        '##################################################################################################
        'تجهيز المجموعة النهائية 
        Dim Questions_Collection As New Collection
        ' Shuffles again over the merged list; the keys here are positions in Marged_Collection,
        ' so the two kinds end up interleaved.
        If Marged_Collection.Count > 0 Then
            Dim Item_Counter As Integer
            Dim Item_Added As Boolean = False

            Randomize()
            While Not Item_Added
                Item_Counter = Int(Marged_Collection.Count * Rnd() + 1)
                If Not Questions_Collection.Contains(Item_Counter) Then
                    Questions_Collection.Add(Marged_Collection.Item(Item_Counter), Item_Counter)
                End If
                If Questions_Collection.Count = Marged_Collection.Count Then
                    Item_Added = True
                End If
            End While
        End If
        '##################################################################################################


        Return Questions_Collection
    End Function

    ''' <summary>
    ''' Does nothing further when loading fails; the reason has already been shown to the user.
    ''' </summary>
    Public Sub StartQuestion()


        If Not Questions_Created_Successfully() Then
            Exit Sub
        End If


        ' A new form is created on every start, with this tester as its parent and a fresh
        ' shuffled question list.
        Dim QuestionForm As New QuestionForm
        QuestionForm.ParentClass = Me
        QuestionForm.Questions = Questions()
        QuestionForm.RightOrwrong_Panel.Dock = DockStyle.Fill
        QuestionForm.Multi_Choice_Panel.Dock = DockStyle.Fill
        QuestionForm.Results_Info_Panel.Dock = DockStyle.Fill
        ' Splits the container's spare height evenly above and below the two result panels. For
        ' example, with a container of 400 and panels of 100 and 60, (400 - 160) / 2 = 120, so
        ' both panels move down 120.
        Dim Space_Half As Integer = (QuestionForm.ResultContainerPanel.Height - (QuestionForm.PercentageInfo_TableLayoutPanel.Height + QuestionForm.Stars_FlowLayoutPanel.Height)) / 2
        QuestionForm.PercentageInfo_TableLayoutPanel.Top += Space_Half
        QuestionForm.Stars_FlowLayoutPanel.Top += Space_Half
        ' Centres only the percentage panel across the container's width.
        QuestionForm.PercentageInfo_TableLayoutPanel.Left = (QuestionForm.ResultContainerPanel.Width - QuestionForm.PercentageInfo_TableLayoutPanel.Width) / 2
        ' Blocks until the quiz form is closed.
        QuestionForm.ShowDialog()
        ' A closed modal form is only hidden, so its handles and pictures are released here.
        QuestionForm.Dispose()
    End Sub

    ''' <summary>
    ''' Returns True only after the file is read and both collections are refilled. It returns False
    ''' when the file is missing, when both tables are empty, or when any exception occurs, and each
    ''' of these cases shows a message.
    ''' </summary>
    Private Function Questions_Created_Successfully() As Boolean
        Questions_Created_Successfully = False
        Dim Data_Set = New QuestionDataSet

        Try
            If My.Computer.FileSystem.FileExists(DB_File_Info.DataBaseFileName) Then
                ' XmlReadMode.Auto picks how to read the schema and data from the file's own
                ' contents.
                Data_Set.ReadXml(DB_File_Info.DataBaseFileName, Data.XmlReadMode.Auto)
            Else
                Msgx("ملف قاعدة البيانات غير موجود !!" + vbNewLine + DB_File_Info.DataBaseFileName + vbNewLine + vbNewLine + "لا يمكنك المتابعة .", MsgBoxStyle.OkOnly)
                Exit Function
            End If

            ' Stops only when both tables are empty; a bank with just one kind of question is
            ' accepted.
            If (Data_Set.Multi_Choice_Question_DataTable.Rows.Count + Data_Set.RightOrwrongQuestions_DataTable.Rows.Count) <= 0 Then
                Msgx("قاعدة البيانات خالية من الأسئلة ,, لا يمكنك المتابعة ..", MsgBoxStyle.OkOnly)
                Exit Function
            End If

            ' A second start on the same tester loads the bank afresh instead of adding it again.
            Multi_Choice_Question_Collection.Clear()
            RightOrwrongQuestions_Collection.Clear()
            ' Each row is copied into a plain question object, so the DataSet is not needed after
            ' this method returns.
            For Each singelQuestion As QuestionDataSet.Multi_Choice_Question_DataTableRow In Data_Set.Multi_Choice_Question_DataTable.Rows
                Dim Q As New SingelMulti_Choice_Question(singelQuestion.QuestionText, singelQuestion.Right_Anser, singelQuestion.Wrong_Anser)
                Multi_Choice_Question_Collection.Add(Q)
            Next

            For Each singelQuestion As QuestionDataSet.RightOrwrongQuestions_DataTableRow In Data_Set.RightOrwrongQuestions_DataTable.Rows
                Dim Q As New SingelRightOrwrongQuestion(singelQuestion.QuestionText, singelQuestion.IsCorrect)
                RightOrwrongQuestions_Collection.Add(Q)
            Next

            Questions_Created_Successfully = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

End Class
