Imports System.Net
Imports System.IO

Public Class frmDist

    ''' <summary>
    ''' Web address of the new build, taken from the part of the first command-line argument before
    ''' "|".
    ''' </summary>
    Private sWebLocation As String
    ''' <summary>
    ''' Path of the application file to replace, taken from the part of the same argument after "|".
    ''' </summary>
    Private sAppLocation As String
    ''' <summary>
    ''' The one client that btnBegin_Click starts downloading and btnCancel_Click cancels.
    ''' </summary>
    Private myWebClient As New System.Net.WebClient

    ''' <summary>
    ''' Runs when the download ends. A cancelled or failed download stops here, and only a failure
    ''' shows a message. A successful one backs up the current file, overwrites it with the
    ''' downloaded file, starts it and exits.
    ''' </summary>
    Public Sub issDownloadComplete(ByVal sender As Object, _
                     ByVal e As System.ComponentModel.AsyncCompletedEventArgs)


        Try

            If e.Cancelled OrElse e.Error IsNot Nothing Then
                If e.Error IsNot Nothing Then
                    MessageBox.Show(e.Error.ToString)
                End If
                Exit Sub
            End If

            ' The version is read from the current file before it is overwritten, so the backup
            ' folder is named after the old version: version 2.1.5 gives StartupPath\v.2.1.5.
            Dim myVersionInfo As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(sAppLocation)

            Dim sFileNameExt = sAppLocation.Split("\")(sAppLocation.Split("\").GetUpperBound(0))
            Dim sDestinationPath = Application.StartupPath & "\v." & myVersionInfo.FileMajorPart & "." & myVersionInfo.FileMinorPart & "." & myVersionInfo.FileBuildPart

            If Not System.IO.Directory.Exists(sDestinationPath) Then
                System.IO.Directory.CreateDirectory(sDestinationPath)
            End If

            ' The backup must be made before the overwrite below. Passing True replaces an earlier
            ' backup of the same version.
            File.Copy(sAppLocation, sDestinationPath & "\Restore.old", True)
            'Backup Old file before overwrite

            File.Copy(Application.StartupPath & "\NewV.ctb", sAppLocation, True)
            'Overwrite new file to old one

            Process.Start(sAppLocation)
            Application.Exit()

        Catch ex As Exception

            MessageBox.Show(ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' When the total size is unknown, TotalBytesToReceive is not positive and the percentage stays
    ''' 0. Receiving 512000 of 1024000 bytes gives "512KB of 1024KB (50%)".
    ''' </summary>
    Public Sub issDownloadProgress(ByVal sender As Object, _
                    ByVal e As System.Net.DownloadProgressChangedEventArgs)

        Dim iPercentage As Integer

        Try

            If e.TotalBytesToReceive > 0 Then
                ' Math.Min caps the value at 100 so it never passes the Maximum set in
                ' btnBegin_Click.
                iPercentage = CInt(Math.Min(100, e.BytesReceived / e.TotalBytesToReceive * 100))
            End If
            lblProgress.Text = "Progress:  " & Math.Round(e.BytesReceived / 1000, 0) & "KB of " & Math.Round(e.TotalBytesToReceive / 1000, 0) & "KB (" & iPercentage & "%)"

            ProgressBar1.Value = iPercentage

        Catch ex As Exception

            MessageBox.Show(ex.ToString)

        End Try

    End Sub

    Private Sub frmDist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sArguments() As String = Environment.GetCommandLineArgs()

        ' The form needs at least one argument after the executable path, or the program quits.
        If sArguments.GetUpperBound(0) >= 1 Then
            sWebLocation = Environment.GetCommandLineArgs()(1).Split("|")(0)
            ' A trailing carriage return is stripped so the path can be used as a file name.
            sAppLocation = Environment.GetCommandLineArgs()(1).Split("|")(1).Replace(vbCr, "")
        Else
            Application.Exit()
        End If

    End Sub

    Private Sub frmDist_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        'create the graphics area for drawing
        Dim g As Graphics = e.Graphics

        Dim myPen As New Pen(Color.FromArgb(141, 231, 46), 1) 'border color and pixels wide
        'create a shape to draw
        Dim myRectangle As New Rectangle(0, 0, Width, Height) 'x, y, width, height

        ''create the gradient brush colors
        Dim myLinearGradientBrush As New System.Drawing.Drawing2D.LinearGradientBrush(DisplayRectangle, Color.FromArgb(141, 231, 46), Color.FromArgb(42, 133, 9), Drawing2D.LinearGradientMode.Horizontal)

        ''draw the shape
        g.FillRectangle(myLinearGradientBrush, myRectangle)
        ' The border is drawn after the fill so it stays visible.
        g.DrawRectangle(myPen, myRectangle)

        myLinearGradientBrush.Dispose()
        myPen.Dispose()

    End Sub

    Private Sub btnBegin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBegin.Click

        Dim webLocation As New Uri(sWebLocation)

        myWebClient.DownloadFileAsync(webLocation, Application.StartupPath & "\NewV.ctb")
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100

        ' Removing each handler before adding it keeps repeated clicks from attaching the same
        ' handler twice.
        RemoveHandler myWebClient.DownloadFileCompleted, AddressOf issDownloadComplete
        RemoveHandler myWebClient.DownloadProgressChanged, AddressOf issDownloadProgress
        AddHandler myWebClient.DownloadFileCompleted, AddressOf issDownloadComplete
        AddHandler myWebClient.DownloadProgressChanged, AddressOf issDownloadProgress

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Any transfer in progress is cancelled before the program exits.
        myWebClient.CancelAsync()
        Application.Exit()
    End Sub

End Class
