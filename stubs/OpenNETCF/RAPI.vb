' Stand-in for OpenNETCF.Desktop.Communication (RAPI, the desktop's link to a Windows CE handheld
' over ActiveSync), which no package registry serves and which needs a device. Here the device is
' a local folder: the environment variable MIREVAN_DEVICE names it, and without it it is the
' folder MireVanDevice in the user's home (personal) folder. A device path such as
' \Program files\FenreVio\dsBowlers.xml is that relative path under the folder, each name matched
' whatever its case. The device is present while the folder exists.
Imports System.Collections.ObjectModel
Imports System.IO

Namespace OpenNETCF.Desktop.Communication

    Public Class RAPI
        Implements IDisposable

        Private ReadOnly mRoot As String

        Public Sub New()
            mRoot = Environment.GetEnvironmentVariable("MIREVAN_DEVICE")
            If String.IsNullOrEmpty(mRoot) Then
                mRoot = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "MireVanDevice")
            End If
        End Sub

        Public ReadOnly Property DevicePresent() As Boolean
            Get
                Return Directory.Exists(mRoot)
            End Get
        End Property

        Public Sub Connect()
            If Not DevicePresent Then
                Throw New IOException("No mobile device is connected (device folder " & mRoot & " not found).")
            End If
        End Sub

        Public Sub Disconnect()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Disconnect()
        End Sub

        ''' <summary>The local path of a device path; each existing name is taken with its own case.</summary>
        Private Function LocalPath(ByVal devicePath As String) As String
            Dim sPath As String = mRoot
            For Each sName As String In devicePath.Split(New Char() {"\"c, "/"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim sFound As String = Nothing
                If Directory.Exists(sPath) Then
                    For Each sEntry As String In Directory.GetFileSystemEntries(sPath)
                        If String.Compare(Path.GetFileName(sEntry), sName, StringComparison.OrdinalIgnoreCase) = 0 Then
                            sFound = sEntry
                            Exit For
                        End If
                    Next
                End If
                If sFound Is Nothing Then sFound = Path.Combine(sPath, sName)
                sPath = sFound
            Next
            Return sPath
        End Function

        ''' <summary>The local path of a device file, its folders made when missing.</summary>
        Private Function LocalFileForWrite(ByVal devicePath As String) As String
            Dim sFile As String = LocalPath(devicePath)
            Directory.CreateDirectory(Path.GetDirectoryName(sFile))
            Return sFile
        End Function

        Public Function DeviceFileExists(ByVal remoteFileName As String) As Boolean
            Dim sFile As String = LocalPath(remoteFileName)
            Return File.Exists(sFile) OrElse Directory.Exists(sFile)
        End Function

        Public Sub CopyFileToDevice(ByVal localFileName As String, ByVal remoteFileName As String)
            File.Copy(localFileName, LocalFileForWrite(remoteFileName), True)
        End Sub

        Public Sub CopyFileFromDevice(ByVal localFileName As String, ByVal remoteFileName As String)
            File.Copy(LocalPath(remoteFileName), localFileName, True)
        End Sub

        Public Sub DeleteDeviceFile(ByVal fileName As String)
            File.Delete(LocalPath(fileName))
        End Sub

        Public Sub CreateDeviceDirectory(ByVal pathName As String)
            Directory.CreateDirectory(LocalPath(pathName))
        End Sub

        ''' <summary>Writes a small text file at the shortcut's place that names its target.</summary>
        Public Sub CreateDeviceShortcut(ByVal shortcutName As String, ByVal target As String)
            File.WriteAllText(LocalFileForWrite(shortcutName), target)
        End Sub

        ''' <summary>The files in the folder of a device path that match its last part (such as *.*).</summary>
        Public Function EnumFiles(ByVal fileName As String) As FileList
            Dim list As New FileList
            Dim iSlash As Integer = fileName.LastIndexOfAny(New Char() {"\"c, "/"c})
            Dim sDir As String = LocalPath(fileName.Substring(0, iSlash + 1))
            If Directory.Exists(sDir) Then
                For Each sFile As String In Directory.GetFiles(sDir, fileName.Substring(iSlash + 1))
                    list.Add(New FileInformation(Path.GetFileName(sFile)))
                Next
            End If
            Return list
        End Function

    End Class

    Public Class FileList
        Inherits Collection(Of FileInformation)
    End Class

    Public Class FileInformation
        Private ReadOnly mFileName As String

        Public Sub New(ByVal fileName As String)
            mFileName = fileName
        End Sub

        ''' <summary>The file's name alone, without its folder.</summary>
        Public ReadOnly Property FileName() As String
            Get
                Return mFileName
            End Get
        End Property
    End Class

End Namespace
