''' <summary>
''' Loads tips from a tips.txt file in the application's startup folder, where lines beginning with
''' "[" act as headings. When the form loads, the file's heading names fill ComboBox1. Whenever the
''' selected value changes, the file is read again from the top, and the lines under the matching
''' heading, up to the next heading or the end of the file, are copied into txtTips. No tip text is
''' kept in memory, so each change of selection rereads the file.
''' </summary>
Public Class frmTips
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub frmTips_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim strFilename As String = Application.StartupPath & "\tips.txt"
            If System.IO.File.Exists(strFilename) = True Then
                Dim sr As New System.IO.StreamReader(strFilename)
                Dim strRead As String
                Do
                    strRead = sr.ReadLine
                    If strRead IsNot Nothing Then
                        If strRead.Length > 0 Then
                            ' Only lines starting with "[" count as headings, and Replace strips
                            ' every bracket in the line, so "[General]" is listed as "General".
                            If strRead.Substring(0, 1) = "[" Then
                                ComboBox1.Items.Add(strRead.Replace("[", "").Replace("]", ""))
                            End If
                        End If
                    End If
                Loop Until strRead Is Nothing
                sr.Close()
            End If
            ' If the file is missing or has no headings, the list is empty, so setting index 0
            ' throws and the Catch shows the error in a message box.
            ComboBox1.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        Dim strFilename As String = Application.StartupPath & "\tips.txt"
        If System.IO.File.Exists(strFilename) = True Then
            Dim strRead As String
            Dim sr As New System.IO.StreamReader(strFilename)
            ' Cleared before the search so that an unmatched heading leaves the box empty; if the
            ' file is missing, the previous text stays.
            txtTips.Text = ""
            Do
                strRead = sr.ReadLine
                If strRead IsNot Nothing Then
                    If strRead = "[" & ComboBox1.Text & "]" Then
                        Do
                            strRead = sr.ReadLine
                            If strRead IsNot Nothing Then
                                If strRead.Length > 0 Then
                                    ' A heading ends the section; blank lines skip this test and
                                    ' are copied as empty lines.
                                    If strRead.Substring(0, 1) = "[" Then
                                        Exit Do
                                    End If
                                End If
                                txtTips.Text &= strRead & vbCrLf
                            End If
                        Loop Until strRead Is Nothing
                    End If
                End If
            Loop Until strRead Is Nothing
            sr.Close()
        End If

    End Sub
End Class
