' Probes the local machine: whether a MajorVersion value exists under the Windows CE Services key
' in HKEY_LOCAL_MACHINE, and the ProcessorID of the first processor reported by the WMI class
' Win32_Processor.
Imports System.Management

Module basSystemInfo
    Public Function issCheckForActiveSync() As Boolean
        Try
            ' In VB, Nothing = "" is True, so both a missing value (the "" default) and a failed
            ' read (Nothing) give False.
            Dim sMajorInfo As String = issReadFromRegistry("Software\Microsoft\Windows CE Services", "MajorVersion")
            If Not sMajorInfo = "" Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        Return False
    End Function

    Public Function issGetProcessorID() As String

        Try
            Dim osClass As ManagementClass
            Dim osCollection As ManagementObjectCollection
            Dim osObject As ManagementObject
            Dim sInfo As String

            osClass = New ManagementClass("Win32_Processor")
            osCollection = osClass.GetInstances

            sInfo = ""

            ' Only the first instance is read; an empty collection leaves "".
            For Each osObject In osCollection
                sInfo = osObject.Properties.Item("ProcessorID").Value.ToString
                Exit For
            Next

            Return sInfo

        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        End Try

    End Function

End Module
