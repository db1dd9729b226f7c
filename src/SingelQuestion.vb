''' <summary>
''' Plain data holders for the two question kinds, filled from the XML rows by Questions_Tester and
''' then shuffled together; each constructor copies its arguments into public fields.
''' </summary>
Class SingelRightOrwrongQuestion
    Public Question As String
    ''' <summary>
    ''' The False default is always overwritten by the constructor.
    ''' </summary>
    Public Is_This_Question_Correct As Boolean = False
    Public Sub New(ByVal _Question As String, ByVal _Is_This_Question_Correct As Boolean)
        Me.Question = _Question
        Me.Is_This_Question_Correct = _Is_This_Question_Correct
    End Sub
End Class

Class SingelMulti_Choice_Question
    Public Question As String
    Public Right_Answer As String
    Public Wrong_Answer As String

    Public Sub New(ByVal _Question As String, ByVal _Right_Answer As String, ByVal _Wrong_Answer As String)
        Me.Question = _Question
        Me.Right_Answer = _Right_Answer
        Me.Wrong_Answer = _Wrong_Answer
    End Sub
End Class
