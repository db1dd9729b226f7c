''' <summary>
''' Showing the main form the first time must write a bank with both tables filled to
''' DB_File_Info.DataBaseFileName, and a later start must leave an existing file exactly as it was.
''' </summary>
Public Class StartTests
    Inherits UiTest

    <Fact>
    Public Sub FirstStartWritesTheBuiltInBankAndLaterStartsKeepTheBank()
        Dim main As New Example_Form
        main.Show()
        Dim bank = ReadBank(DB_File_Info.DataBaseFileName)
        Assert.NotEmpty(bank.Multi_Choice_Question_DataTable.Rows)
        Assert.NotEmpty(bank.RightOrwrongQuestions_DataTable.Rows)
        main.Close()

        File.WriteAllText(DB_File_Info.DataBaseFileName, "edited")
        Dim again As New Example_Form
        again.Show()
        Assert.Equal("edited", File.ReadAllText(DB_File_Info.DataBaseFileName))
        again.Close()
    End Sub
End Class
