''' <summary>
''' Holds the path of the XML question bank, which sits in the application's startup folder.
''' </summary>
Public Module DB_File_Info
    Public DataBaseFileName As String = Application.StartupPath + "\" + ("Questions_DataBase.xml")
End Module
