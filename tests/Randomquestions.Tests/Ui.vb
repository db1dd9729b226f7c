Imports System.Reflection
Imports System.Runtime.ExceptionServices

' Windows Forms on one message loop: the tests take turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a bank file of its own and leaves no window or timer behind.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "rq-test-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Bank As String = Path.Combine(Folder, "Questions_DataBase.xml")

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        DB_File_Info.DataBaseFileName = Bank
        Ui.Boxes.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Disarm()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' A modal window blocks the test's own call, so what the test does in it runs from a timer on
''' the same message loop once the window is open.
''' </summary>
Public Module Ui
    ''' <summary>The text of every message box that AnswerBox answered, in order.</summary>
    Public ReadOnly Boxes As New List(Of String)
    Private ReadOnly Armed As New List(Of Timer)

    Public Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        ' A window's Load may let the timer in (DoEvents) before it has finished loading.
        WhenOpen(Function() If(New Diagnostics.StackTrace().GetFrames().Any(Function(frame) frame.GetMethod().Name = "OnLoad"), Nothing,
                               Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)), act)
    End Sub

    ''' <summary>
    ''' Runs act in the first window of type T that open() shows, and fails where act failed; a
    ''' failing act closes that window, so that a modal open() returns.
    ''' </summary>
    Public Sub Within(Of T As Form)(ByVal act As Action(Of T), ByVal open As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        WhenShown(Of T)(Sub(f)
                            Try
                                act(f)
                            Catch ex As Exception
                                failure = ExceptionDispatchInfo.Capture(ex)
                                f.Close()
                            End Try
                        End Sub)
        open()
        failure?.Throw()
    End Sub

    ''' <summary>Answers the next message box with the button that gives answer.</summary>
    Public Sub AnswerBox(ByVal answer As DialogResult)
        WhenOpen(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm"),
                 Sub(box As Form)
                     Boxes.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                     ' Mono's box gives its buttons no DialogResult; their text names it.
                     Dim button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = answer.ToString())
                     If button Is Nothing Then box.Close() Else button.PerformClick()
                 End Sub)
    End Sub

    Private Sub WhenOpen(Of T)(ByVal find As Func(Of T), ByVal act As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim found = find()
                                   If found Is Nothing Then Return
                                   timer.Stop()
                                   Armed.Remove(timer)
                                   act(found)
                               End Sub
        Armed.Add(timer)
        timer.Start()
    End Sub

    Public Sub Disarm()
        For Each timer In Armed
            timer.Stop()
        Next
        Armed.Clear()
    End Sub

    ''' <summary>What a mouse click on a label, picture or panel raises.</summary>
    Public Sub Click(ByVal c As Control)
        Raise(c, "OnClick")
    End Sub

    Public Sub Raise(ByVal c As Control, ByVal handler As String)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    Public Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(target, value)
    End Sub

    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>Same size and the same pixels: the same picture, whatever object holds it.</summary>
    Public Function SameImage(ByVal a As Image, ByVal b As Image) As Boolean
        If a Is Nothing OrElse b Is Nothing Then Return a Is b
        If a.Size <> b.Size Then Return False
        Dim x As New Bitmap(a), y As New Bitmap(b)
        For i = 0 To x.Width - 1
            For j = 0 To x.Height - 1
                If x.GetPixel(i, j) <> y.GetPixel(i, j) Then Return False
            Next
        Next
        Return True
    End Function

    ''' <summary>Whether box shows the program's own picture of that name.</summary>
    Public Function Digit(ByVal box As PictureBox, ByVal name As String) As Boolean
        Return SameImage(box.Image, Random_questions.My.Resources.ResourceManager.GetObject(name))
    End Function

    ''' <summary>Whether the three pieces of an answer label's button all show colour.</summary>
    Public Function Coloured(ByVal f As QuestionForm, ByVal answer As Label, ByVal colour As String) As Boolean
        Dim name = answer.Name.Replace("_Label", "")
        Dim piece = Function(part As String) f.Controls.Find(name & part, True)(0)
        Dim pieces = Random_questions.My.Resources.Buttons.ResourceManager
        Return SameImage(CType(piece("_PictureBox_L"), PictureBox).Image, pieces.GetObject("L_" & colour)) AndAlso
            SameImage(piece("_S_Back_Panel").BackgroundImage, pieces.GetObject("S_" & colour)) AndAlso
            SameImage(CType(piece("_PictureBox_R"), PictureBox).Image, pieces.GetObject("R_" & colour))
    End Function

    ''' <summary>Writes a bank as the editor does: the program's data set with its schema.</summary>
    Public Sub WriteBank(ByVal file As String, ByVal choices As String()(), ByVal statements As Object()())
        Dim data As New QuestionDataSet
        For Each q In choices
            data.Multi_Choice_Question_DataTable.AddMulti_Choice_Question_DataTableRow(q(0), q(1), q(2))
        Next
        For Each q In statements
            data.RightOrwrongQuestions_DataTable.AddRightOrwrongQuestions_DataTableRow(q(0), q(1))
        Next
        data.WriteXml(file, XmlWriteMode.WriteSchema)
    End Sub

    Public Function ReadBank(ByVal file As String) As QuestionDataSet
        Dim data As New QuestionDataSet
        data.ReadXml(file, XmlReadMode.Auto)
        Return data
    End Function
End Module
