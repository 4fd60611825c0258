Imports System.IO
Imports System.Security
Imports System.Security.Permissions

Module basDistribution

    Public gfNewVersionAvailable As Boolean = False
    Public Const gsWebAddress As String = "http://www.bowlupdates.example/updates/app.exe"
    Public Const gsWebVersionFile As String = "http://www.bowlupdates.example/updates/AppVer.txt"

    Sub issCheckAppDist()
        Try
            If issCheckWebConnection() Then
                If issCheckForWebNewVersion() Then
                    gfNewVersionAvailable = True
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Function issCheckWebConnection() As Boolean
        Try
            If My.Computer.Network.IsAvailable Then
                Try
                    If My.Computer.Network.Ping("www.bowlupdates.example", 1000) Then
                        Return True
                    Else
                        Return False
                    End If
                Catch eNetwork As Exception
                    Return False
                End Try
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Function issCheckForWebNewVersion() As Boolean

        Dim sCurrentVersion As String
        Dim VersionInfo As FileVersionInfo
        Dim WC As System.Net.WebClient
        Dim sReader As StreamReader
        Dim sWebVersion As String

        Try
            VersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
            WC = New System.Net.WebClient
            Try
                WC.DownloadFile(gsWebVersionFile, Application.StartupPath & "\MireVanVer.txt")
            Catch exc As Exception
            End Try
            sReader = New StreamReader(Application.StartupPath & "\MireVanVer.txt")
            sWebVersion = sReader.ReadLine
            sReader.Close()

            sCurrentVersion = VersionInfo.FileMajorPart & "." & VersionInfo.FileMinorPart & "." & VersionInfo.FileBuildPart


            If sCurrentVersion <> sWebVersion Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        Return False
    End Function

End Module
