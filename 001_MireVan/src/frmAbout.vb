''' <summary>
''' Help > About: the program's name and the version read from its file, as the main window's
''' title shows it.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim info As Diagnostics.FileVersionInfo = Diagnostics.FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        lblVersion.Text = "Version " & info.FileMajorPart & "." & info.FileMinorPart & "." & info.FileBuildPart
    End Sub

End Class
