Imports System.IO
Imports System.Security
Imports System.Security.Permissions

Module basDistribution

    ''' <summary>
    ''' Set to True by issCheckAppDist when the web version differs from the running one; nothing
    ''' here sets it back to False.
    ''' </summary>
    Public gfNewVersionAvailable As Boolean = False
    ' The program's download and its version file: application settings (My.Settings), set in the program's .config file.
    Public ReadOnly Property gsWebAddress() As String
        Get
            Return My.Settings.WebAddress
        End Get
    End Property
    Public ReadOnly Property gsWebVersionFile() As String
        Get
            Return My.Settings.WebVersionFile
        End Get
    End Property

    ''' <summary>
    ''' Compares versions only when the version file's host answers a ping, so an offline start
    ''' skips the download entirely; any other outcome leaves the flag as it was.
    ''' </summary>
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
                    ' Only the host part of the version file's address is pinged, with a 1000 ms
                    ' timeout; a bad address or a blocked ping makes the check return False.
                    If My.Computer.Network.Ping(New Uri(gsWebVersionFile).Host, 1000) Then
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
                ' The file is saved as MireVanVer.txt in the startup folder and only its first
                ' line is read; a failed download returns False without a message.
                WC.DownloadFile(gsWebVersionFile, Application.StartupPath & "\MireVanVer.txt")
            Catch exc As Exception
                Return False
            End Try
            sReader = New StreamReader(Application.StartupPath & "\MireVanVer.txt")
            sWebVersion = sReader.ReadLine
            sReader.Close()

            sCurrentVersion = VersionInfo.FileMajorPart & "." & VersionInfo.FileMinorPart & "." & VersionInfo.FileBuildPart


            ' Plain string comparison with Major.Minor.Build, revision ignored, so any difference
            ' counts as new: a running 2.1.0 against a web line of 2.0.9 still returns True.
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
