Imports System.IO

' Shared by the desktop tests: a fresh database beside the program (the test folder is the program's
' StartupPath), made as File > Select Database > Create a new database makes it, and the program's
' connection pointed at it as its start does.
Module TestSupport

    Public Function NewDesktopDatabase() As String
        Dim sPath As String = Path.Combine(Application.StartupPath, "Data.mdb")
        If File.Exists(sPath) Then File.Delete(sPath)
        MireVan.basMain.myApp = New MireVan.clsApplication
        MireVan.basDatabase.issCreateNewDatabase(Application.StartupPath & "\Data.mdb")
        Return sPath
    End Function

End Module
