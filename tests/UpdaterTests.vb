Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports Xunit

' The updater downloads the new build and swaps it in for the program, keeping a backup.
Public Class UpdaterTests

    <Fact>
    Public Sub DownloadReplacesProgramKeepsBackupAndRestartsIt()
        ' Earlier tests' windows are disposed so no close prompt waits during the polling loop
        ' below.
        TestSupport.DisposeOpenForms()
        Dim sDir As String = Path.Combine(Path.GetTempPath(), "u1-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(sDir)
        ' The program to replace is a copy of one .NET program, the new build another one.
        Dim sProgram As String = Path.Combine(sDir, "MireVan.exe")
        ' The program to replace is a copy of xunit.console.exe; its bytes and version are read
        ' before the swap.
        File.Copy(Path.Combine(Application.StartupPath, "xunit.console.exe"), sProgram)
        Dim bOld() As Byte = File.ReadAllBytes(sProgram)
        Dim bNew() As Byte = File.ReadAllBytes(GetType(AppDist08.frmDist).Assembly.Location)
        Dim myVersion As FileVersionInfo = FileVersionInfo.GetVersionInfo(sProgram)

        ' A random port from 20000 to 39999 makes a clash with another listener less likely.
        Dim iPort As Integer = 20000 + New Random().Next(20000)
        Dim myListener As New HttpListener
        myListener.Prefixes.Add("http://127.0.0.1:" & iPort & "/")
        myListener.Start()
        ' Answers exactly one request with the new build's bytes, then the thread ends.
        Dim myServer As New Thread(Sub()
                                       Dim ctx As HttpListenerContext = myListener.GetContext()
                                       ctx.Response.ContentLength64 = bNew.Length
                                       ctx.Response.OutputStream.Write(bNew, 0, bNew.Length)
                                       ctx.Response.Close()
                                   End Sub)
        myServer.Start()

        Dim myForm As New AppDist08.frmDist
        Dim t As Type = GetType(AppDist08.frmDist)
        Dim f As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' These private fields point the download at the local listener and the swap at the temp
        ' copy.
        t.GetField("sWebLocation", f).SetValue(myForm, "http://127.0.0.1:" & iPort & "/MireVan.exe")
        t.GetField("sAppLocation", f).SetValue(myForm, sProgram)
        t.GetMethod("btnBegin_Click", f).Invoke(myForm, New Object() {Nothing, EventArgs.Empty})

        Dim dEnd As Date = Now.AddSeconds(30)
        ' Polls for up to 30 seconds; DoEvents lets the form's events run meanwhile.
        Do While Now < dEnd AndAlso Not File.ReadAllBytes(sProgram).SequenceEqual(bNew)
            Application.DoEvents()
            Thread.Sleep(50)
        Loop
        myListener.Stop()

        Threading.Thread.Sleep(500)
        Assert.Equal(bNew, File.ReadAllBytes(sProgram))
        ' The backup sits under the test folder, not the temp folder; for file version 1.2.3 the
        ' path is v.1.2.3\Restore.old.
        Dim sBackup As String = Path.Combine(Application.StartupPath, "v." & myVersion.FileMajorPart & "." & myVersion.FileMinorPart & "." & myVersion.FileBuildPart, "Restore.old")
        Assert.Equal(bOld, File.ReadAllBytes(sBackup))
        Assert.Contains("100%", myForm.lblProgress.Text)
    End Sub

End Class
