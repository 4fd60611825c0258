Imports System.IO
Imports System.Net
Imports System.Threading
Imports Xunit
Imports MireVan

' The desktop and the handheld as one whole (MireVan Mobile installed, events sent
' to the device folder and read there by the handheld's own loaders, their nights brought back
' through frmDateTransfer), and the check for a new version against a web address.
Public Class LinkTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own device root in the temp folder, named with a new GUID so runs do not
    ''' share files; Dispose deletes it.
    ''' </summary>
    Private ReadOnly sDevice As String = Path.Combine(Path.GetTempPath(), "dev-" & Guid.NewGuid.ToString("N"))
    ''' <summary>
    ''' The handheld program's folder on the device, where the desktop writes event files and looks
    ''' for the program.
    ''' </summary>
    Private ReadOnly sApp As String = Path.Combine(sDevice, "Program files", "FenreVio")
    ''' <summary>
    ''' The folder the handheld's loaders read from; Handheld copies the device's files here.
    ''' </summary>
    Private ReadOnly sHandheld As String = FenreVio.clsUtilities.issGetAppPath()
    Private iBowler, iHouse As Integer
    ''' <summary>
    ''' Paths copied into the handheld folder or beside the desktop build, deleted in Dispose
    ''' because they lie outside sDevice.
    ''' </summary>
    Private ReadOnly sCopied As New List(Of String)

    ' A desktop with ActiveSync (its registry value) and a device with MireVan Mobile that was already
    ' used: another bowler and a centre there, so IDs must be mapped by name.
    Public Sub New()
        ' The registry value the desktop checks for the sync software; MIREVAN_DEVICE then points
        ' the desktop at the temp folder as the device root.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows CE Services").SetValue("MajorVersion", 4)
        Environment.SetEnvironmentVariable("MIREVAN_DEVICE", sDevice)
        Directory.CreateDirectory(sApp)
        ' A program file on the device marks it as installed, so the tree offers the device's
        ' files rather than the install item.
        File.Copy(GetType(FenreVio.frmMain).Assembly.Location, Path.Combine(sApp, "FenreVio.exe"))
        Dim b As New FenreVio.sollatraBowlers
        ' Bowler ID 1 on the device already belongs to another bowler, so the desktop's bowler
        ' must get a new ID there, 2 in the tests that check it.
        Put(b.Tables("tblBowlers"), "BowlerID", 1, "BowlerName", "Ann Lee")
        b.WriteXml(Path.Combine(sApp, "dsBowlers.xml"))
        Dim c As New FenreVio.branoZo
        ' The device's centre has ID 3; the desktop's centre of the same name gets its own ID, so
        ' the export has to map it by name.
        Put(c.Tables("tblHouses"), "HouseID", 3, "HouseName", "Sunset Lanes", "NumberLanes", 24)
        c.WriteXml(Path.Combine(sApp, "dsCenters.xml"))
        NewDatabase()
        ' The value Add returns is used as the new row's key.
        iBowler = Add("tblBowlers", "BowlerID", "BowlerName", "John Smith", "Bowler", True)
        iHouse = Add("tblHouses", "HouseID", "HouseName", "Sunset Lanes", "NumberLanes", 24)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("MIREVAN_DEVICE", Nothing)
        ' Deleted recursively, together with whatever the export and install wrote there.
        Directory.Delete(sDevice, True)
        For Each s As String In sCopied
            ' An entry may be a file or a folder; entries already gone are skipped.
            If File.Exists(s) Then File.Delete(s) Else If Directory.Exists(s) Then Directory.Delete(s, True)
        Next
    End Sub

    ' An event of the bowler on one or more nights (costs entered as the desktop's forms enter them),
    ' one 2-frame game of 190 each night.
    Private Function NewEvent(ByVal sKind As String, ByVal sName As String, ParamArray dNights() As Date) As Integer
        ' A new ball row is added on each call, so each event made in a test has its own ball.
        Dim iBall As Integer = Add("tblBowlerBalls", "BowlerBallID", "BowlerID", iBowler, "Model", "Hy-Road")
        ' A league keeps its centre; a tournament's day is saved with none, as when no centre is chosen.
        Dim iEvent As Integer = Add("tbl" & sKind & "s", sKind & "ID", If(sKind = "League", {"HouseID", iHouse}, {}).Concat({"GamesPerSet", 1, "BowlerID", iBowler, sKind & "Name", sName}).ToArray)
        For Each d As Date In dNights
            ' Costs are set to 0 as the desktop's forms save them; only a league day gets lanes.
            Dim iDay As Integer = Add("tbl" & sKind & "Days", sKind & "DayID", If(sKind = "League", {"Lanes", "7-8"}, {}).Concat({sKind & "ID", iEvent, "BallID", iBall, "PlayDate", d, "MotelCosts", 0, "FoodCosts", 0, "DryCleaning", 0, "Gas", 0, "Equipment", 0, "OtherCosts", 0}).ToArray)
            ' The game's event column (LeagueID or TournamentID) holds the day's ID, not the
            ' event's, the same link the handheld's files use between games and days.
            Dim iGame As Integer = Add("tblGames", "GameID", "GameNo", 1, sKind & "ID", iDay, "Score", 190)
            For f As Integer = 1 To 2
                ' Two frames of 9/ with running scores 19 and 38; the game's 190 is set directly
                ' and not derived from them.
                Add("tblFrames", "FrameID", "GameID", iGame, "BallID", iBall, "FrameNo", f, "Ball1", "9", "Ball2", "/", "FrameScore", f * 19)
            Next
        Next
        Return iEvent
    End Function

    ' The bowler's window as the main window opens it (its tree shows the device's files).
    Private Sub Load(ByVal frm As frmBowlerInfo)
        ' An empty list means loading the bowler opens no window and shows no message.
        Assert.Empty(Answer(Sub() frm.issLoadBowler(iBowler)))
    End Sub

    ' Right-click on the tree node with this tag, then the menu item, as the bowler's window joins them.
    Private Shared Function Click(ByVal frm As frmBowlerInfo, ByVal sTag As String, ByVal mnu As MenuItem, ParamArray answers() As Action(Of Form)) As List(Of String)
        ' Tags name the tree nodes: "m" the install item, "l", "p" and "t" plus an ID a league,
        ' practice or tournament, and "x" plus a file name a file on the device.
        frm.tvwBowling.SelectedNode = Node(frm.tvwBowling.Nodes, Function(n) CStr(n.Tag) = sTag)
        Assert.NotNull(frm.tvwBowling.SelectedNode)
        ' The answers reply in turn to the windows the menu item opens; the returned list is what
        ' the tests compare with the expected captions and messages.
        Return Answer(AddressOf mnu.PerformClick, answers)
    End Function

    ' The import's frmSelectEvent (its list kept in asked) answered with sEvent.
    Private Shared Function SelectEvent(ByVal asked As List(Of String), ByVal sEvent As String) As Action(Of Form)
        Return Sub(f)
                   Dim sel As frmSelectEvent = CType(f, frmSelectEvent)
                   ' The offered names are recorded before the choice so the test can check which
                   ' events the import proposed.
                   asked.AddRange(sel.lstEvents.Items.Cast(Of String))
                   sel.lstEvents.SelectedItem = sEvent
                   sel.btnOk.PerformClick()
               End Sub
    End Function

    ' The import's frmDateTransfer answered with the nights from dFrom on checked.
    Private Shared Function Transfer(ByVal dFrom As Date) As Action(Of Form)
        Return Sub(f)
                   Dim frm As frmDateTransfer = CType(f, frmDateTransfer)
                   For Each li As ListViewItem In frm.lstEvents.Items
                       ' Each row's text is a date; rows on or after dFrom are checked, so
                       ' Date.MinValue checks every night.
                       li.Checked = CDate(li.Text) >= dFrom
                   Next
                   frm.btnTransfer.PerformClick()
                   ' Closed only when the transfer left it open, so the next answer is not
                   ' blocked.
                   If frm.Visible Then frm.Close()
               End Sub
    End Function

    ' The handheld reads the device's files beside its own program (sHandheld).
    Private Function Handheld(ByVal sFolder As String) As String
        ' Single requires exactly one file in the device folder; a folder with two exports would
        ' fail here.
        Dim sFile As String = Directory.GetFiles(Path.Combine(sApp, sFolder)).Single
        ' The bowlers file goes along because the event file carries device IDs that resolve only
        ' against it.
        For Each s As String In {"dsBowlers.xml", Path.Combine(sFolder, Path.GetFileName(sFile))}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(sHandheld, s)))
            ' Overwrite is on, so a later export replaces an earlier copy.
            File.Copy(Path.Combine(sApp, s), Path.Combine(sHandheld, s), True)
            sCopied.Add(Path.Combine(sHandheld, s))
        Next
        ' Reloaded so issGetBowlerID and the ball lookups see the device's bowlers.
        FenreVio.basData.issLoadBowlersDS()
        Return sFile
    End Function

    <Fact>
    Public Sub InstallCopiesTheHandheldProgramToTheDevice()
        ' The desktop's build keeps the handheld's program in FenreVio\ beside itself.
        Dim sSource As String = Path.Combine(Application.StartupPath, "FenreVio")
        ' Registered for cleanup because it lies beside the test build, outside sDevice.
        Directory.CreateDirectory(sSource)
        sCopied.Add(sSource)
        File.Copy(GetType(FenreVio.frmMain).Assembly.Location, Path.Combine(sSource, "FenreVio.exe"), True)
        File.Copy(Path.Combine(Application.StartupPath, "splits.txt"), Path.Combine(sSource, "Splits.txt"), True)
        ' Removing the device's program makes the install item appear in the tree.
        File.Delete(Path.Combine(sApp, "FenreVio.exe"))
        Dim frm As New frmBowlerInfo
        Load(frm)

        Dim msgs As List(Of String) = Click(frm, "m", frm.cmInstall)

        Assert.Equal({"MireVan Mobile has been installed on your mobile device!"}, msgs)
        ' The device copy must match the program in the build folder byte for byte.
        Assert.Equal(File.ReadAllBytes(Path.Combine(sSource, "FenreVio.exe")), File.ReadAllBytes(Path.Combine(sApp, "FenreVio.exe")))
        Assert.True(File.Exists(Path.Combine(sApp, "Splits.txt")))
        Assert.True(File.Exists(Path.Combine(sDevice, "Windows", "Start Menu", "Programs", "FenreVio.lnk")))
        ' Once installed, the install node is gone from the reloaded tree.
        Assert.Null(Node(frm.tvwBowling.Nodes, Function(n) CStr(n.Tag) = "m"))
    End Sub

    <Fact>
    Public Sub LeagueSentToTheDeviceIsReadByTheHandheldWithItsOwnIDs()
        ' On the device Ann has a ball of the same model, and there are ten centres, Sunset Lanes the third.
        Dim b As New FenreVio.sollatraBowlers
        ' Ball 1 on the device belongs to bowler 1, so the exported ball has to become a new row
        ' for bowler 2 with the same model.
        Put(b.Tables("tblBowlers"), "BowlerID", 1, "BowlerName", "Ann Lee")
        Put(b.Tables("tblBowlerBalls"), "BowlerBallID", 1, "BowlerID", 1, "Model", "Hy-Road")
        b.WriteXml(Path.Combine(sApp, "dsBowlers.xml"))
        Dim c As New FenreVio.branoZo
        For i As Integer = 1 To 10
            ' Ten centres with the shared name at ID 3, so a centre unknown to the device is added
            ' after them.
            Put(c.Tables("tblHouses"), "HouseID", i, "HouseName", If(i = 3, "Sunset Lanes", "Lanes " & i), "NumberLanes", 24)
        Next
        c.WriteXml(Path.Combine(sApp, "dsCenters.xml"))
        Dim iLeague As Integer = NewEvent("League", "Monday Night", #1/8/2024#, #1/15/2024#)
        ' A practice saved with no ball chosen, at a centre the device does not know, goes across as well.
        Dim iPractice As Integer = Add("tblPractices", "PracticeID", "BowlerID", iBowler, "PracticeDate", #1/20/2024#, "WantedAvg", 0,
                                       "HouseID", Add("tblHouses", "HouseID", "HouseName", "Bay Bowl", "NumberLanes", 16))
        Add("tblGames", "GameID", "GameNo", 1, "PracticeID", iPractice, "Score", 150)
        Dim frm As New frmBowlerInfo
        Load(frm)

        Assert.Equal({"Data Tranfered"}, Click(frm, "l" & iLeague, frm.cmExport))

        ' The file name is the desktop bowler's name in lower case with a dot for the space, then
        ' the event name.
        Assert.EndsWith("john.smith.Monday Night.xml", Handheld("Leagues"))
        ' ID 2, because ID 1 was already taken on the device.
        Assert.Equal(2, FenreVio.basData.issGetBowlerID("John Smith"))
        FenreVio.basData.issLoadLeagueDS("John Smith", "Monday Night.xml")
        Dim ds As DataSet = FenreVio.basData.dsLeague
        Dim lg As DataRow = ds.Tables("tblLeagues").Rows(0)
        ' BowlerID 2 and HouseID 3 are the device's IDs, not the desktop's.
        Assert.Equal({"Monday Night", "2", "3"}, {CStr(lg("LeagueName")), CStr(lg("BowlerID")), CStr(lg("HouseID"))})
        Assert.Equal(2, ds.Tables("tblLeagueDays").Rows.Count)
        For Each day As DataRow In ds.Tables("tblLeagueDays").Rows
            ' Each day must have exactly one game, linked through LeagueID to the day's
            ' LeagueDayID, with both its frames.
            Dim g As DataRow = ds.Tables("tblGames").Select("LeagueID=" & day("LeagueDayID")).Single
            Assert.Equal(2, ds.Tables("tblFrames").Select("GameID=" & g("GameID")).Length)
        Next
        ' The day's BallID resolves in the device's bowlers file, so the ball was added there for
        ' bowler 2.
        Dim ball As DataRow = FenreVio.basData.dsBowlers.Tables("tblBowlerBalls").Select("BowlerBallID=" & CInt(ds.Tables("tblLeagueDays").Rows(0)("BallID"))).Single
        Assert.Equal({"Hy-Road", "2"}, {CStr(ball("Model")), CStr(ball("BowlerID"))})

        Assert.Equal({"Data Tranfered"}, Click(frm, "p" & iPractice, frm.cmExport))
        Assert.EndsWith("john.smith.01-20-2024.xml", Handheld("Practices"))
        FenreVio.basData.issLoadPracticeDS("John Smith", "01-20-2024.xml")
        Dim pr As DataRow = FenreVio.basData.dsPractice.Tables("tblPractices").Rows(0)
        ' HouseID 11 is the unknown centre added after the device's ten.
        Assert.Equal({2, 11}, {CInt(pr("BowlerID")), CInt(pr("HouseID"))})
        Assert.Equal(150, CInt(FenreVio.basData.dsPractice.Tables("tblGames").Rows(0)("Score")))
    End Sub

    <Fact>
    Public Sub NightScoredOnTheHandheldIsImportedIntoTheLeague()
        ' Another league with a night on the imported date keeps it.
        Dim iOther As Integer = NewEvent("League", "Tuesday Club", #1/15/2024#)
        Dim iLeague As Integer = NewEvent("League", "Monday Night", #1/8/2024#, #1/15/2024#)
        Dim frm As New frmBowlerInfo
        Load(frm)
        ' Exported first so the device holds the league's file.
        Click(frm, "l" & iLeague, frm.cmExport)
        ' On the handheld, a 300 game is added to the second night and saved into the event file.
        Dim sFile As String = Handheld("Leagues")
        FenreVio.basData.issLoadLeagueDS("John Smith", "Monday Night.xml")
        Dim ds As DataSet = FenreVio.basData.dsLeague
        ' The later of the two nights, picked by a date lying between them.
        Dim iDay As Integer = CInt(ds.Tables("tblLeagueDays").Select("PlayDate>#1/10/2024#").Single()("LeagueDayID"))
        ' No GameID is given; the new row's ID is read back by its score of 300, the only one.
        Put(ds.Tables("tblGames"), "GameNo", 2, "LeagueID", iDay, "Score", 300)
        Dim iGame As Integer = CInt(ds.Tables("tblGames").Select("Score=300").Single()("GameID"))
        For f As Integer = 1 To 10
            ' Ten strikes, 30 more per frame, 300 at the tenth.
            Put(ds.Tables("tblFrames"), "GameID", iGame, "FrameNo", f, "Ball1", "X", "FrameScore", f * 30)
        Next
        FenreVio.basData.issSaveLeagueDS("John Smith", "Monday Night.xml")
        ' The saved file goes back over the device's copy, as the sync would carry it.
        File.Copy(Path.Combine(sHandheld, "Leagues", Path.GetFileName(sFile)), sFile, True)

        ' Reloading the bowler rebuilds the tree before the device file is clicked.
        Load(frm)
        ' The cut-off falls between the two nights, so only the later one is checked for import.
        Dim msgs As List(Of String) = Click(frm, "x" & Path.GetFileName(sFile), frm.cmImport, Transfer(#1/10/2024#))

        Assert.Equal({"Date Transfer", "Data Transfered!"}, msgs)
        Dim days As DataTable = basDataAccess.csiGetDataTable("SELECT LeagueDayID, PlayDate FROM tblLeagueDays WHERE LeagueID=" & iLeague & " ORDER BY PlayDate", myApp.myCn)
        ' Still two days: the imported night joins the existing day of that date rather than
        ' adding one.
        Assert.Equal(2, days.Rows.Count)
        Dim games As DataTable = basDataAccess.csiGetDataTable("SELECT GameID, Score FROM tblGames WHERE LeagueID=" & CInt(days.Rows(1)(0)) & " ORDER BY GameNo", myApp.myCn)
        ' The day's games in GameNo order: the exported 190 and the handheld's 300.
        Assert.Equal({190, 300}, games.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Score"))))
        Assert.Equal(300, CInt(Lookup("tblFrames", "FrameScore", "FrameNo=10 AND GameID=" & CInt(games.Rows(1)(0)))))
        ' The other league's night on the same date keeps its single day.
        Assert.Equal(1, CInt(Lookup("tblLeagueDays", "Count(LeagueDayID)", "LeagueID=" & iOther)))
    End Sub

    <Fact>
    Public Sub TournamentNotFoundByNameIsImportedIntoTheEventChosen()
        Dim iTourney As Integer = NewEvent("Tournament", "Spring Open", #3/2/2024#)
        Dim frm As New frmBowlerInfo
        Load(frm)
        Assert.Equal({"Data Tranfered"}, Click(frm, "t" & iTourney, frm.cmExport))
        Assert.EndsWith("john.smith.Spring Open.xml", Handheld("Tournaments"))
        FenreVio.basData.issLoadTourneyDS("John Smith", "Spring Open.xml")
        Dim ds As DataSet = FenreVio.basData.dsTournaments
        ' Single, because the device file holds one day.
        Dim iDeviceDay As Integer = CInt(ds.Tables("tblTournamentDays").Rows.Cast(Of DataRow).Single()("TournamentDayID"))
        ' Games link to the day through TournamentID, which holds the day's ID.
        Assert.Equal(190, CInt(ds.Tables("tblGames").Select("TournamentID=" & iDeviceDay).Single()("Score")))
        ' Renamed on the desktop meanwhile: the device's name no longer finds it.
        Dim da = basDataAccess.csiGetDataAdapter("tblTournaments", myApp.myCn, "TournamentID", "TournamentID=" & iTourney, "", True)
        Dim dt As New DataTable
        da.Fill(dt)
        dt.Rows(0)("TournamentName") = "Spring Open 2024"
        da.Update(dt)
        Load(frm)
        ' A device where no centre was ever saved holds no dsCenters.xml.
        File.Delete(Path.Combine(sApp, "dsCenters.xml"))

        Dim asked As New List(Of String)
        ' Two answers: first the event chooser, then the date transfer with every night checked.
        Dim msgs As List(Of String) = Click(frm, "xjohn.smith.Spring Open.xml", frm.cmImport, SelectEvent(asked, "Spring Open 2024"), Transfer(Date.MinValue))

        ' The chooser lists the renamed tournament and the choice to create a new event.
        Assert.Equal({"Spring Open 2024", "{None of these - create a new event}"}, asked)
        Assert.Equal({"Select Event", "Date Transfer", "Data Transfered!"}, msgs)
        ' The tournament's one day; the import put its game there without adding a day.
        Dim iDay As Integer = CInt(Lookup("tblTournamentDays", "TournamentDayID", "TournamentID=" & iTourney))
        Dim games As DataTable = basDataAccess.csiGetDataTable("SELECT GameID FROM tblGames WHERE TournamentID=" & iDay, myApp.myCn)
        ' One game only, so the import added no second copy.
        Assert.Equal(1, games.Rows.Count)
        Assert.Equal(2, CInt(Lookup("tblFrames", "Count(FrameID)", "GameID=" & CInt(games.Rows(0)(0)))))
    End Sub

    <Fact>
    Public Sub NewVersionIsOfferedWhenTheWebVersionDiffers()
        Dim v As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        ' The running program's major, minor and build parts, the form in which the served file
        ' gives a version.
        Dim sServed As String = v.FileMajorPart & "." & v.FileMinorPart & "." & v.FileBuildPart
        ' Binding to port 0 lets the system pick a free port; stopping frees it for HttpListener.
        Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim iPort As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Dim http As New HttpListener
        http.Prefixes.Add("http://127.0.0.1:" & iPort & "/")
        http.Start()
        ' The version file at the address the setting names (any path answers with it).
        Dim server As New Thread(Sub()
                                     Try
                                         Do
                                             ' GetContext blocks until a request arrives; after
                                             ' http.Stop it throws, which ends the loop through
                                             ' the empty Catch, and the thread is a background one
                                             ' so it cannot keep the process alive.
                                             Dim ctx As HttpListenerContext = http.GetContext()
                                             ' sServed is read on each request, so changing it in
                                             ' the loop below changes the server's answer.
                                             Dim b() As Byte = Text.Encoding.ASCII.GetBytes(sServed & vbCrLf)
                                             ctx.Response.OutputStream.Write(b, 0, b.Length)
                                             ctx.Response.Close()
                                         Loop
                                     Catch ex As Exception
                                     End Try
                                 End Sub) With {.IsBackground = True}
        server.Start()
        Dim sDefault As String = MireVan.My.MySettings.Default.WebVersionFile
        ' Points the version check at the local server; the old value is restored in Finally.
        MireVan.My.MySettings.Default("WebVersionFile") = "http://127.0.0.1:" & iPort & "/AppVer.txt"
        Try
            Dim fOffered As New List(Of Boolean)
            For Each sVersion As String In {sServed, "99.0.0"}
                sServed = sVersion
                ' The file and the flag are reset before each check, so each round is judged on
                ' its own.
                File.Delete(Path.Combine(Application.StartupPath, "MireVanVer.txt"))
                basDistribution.gfNewVersionAvailable = False
                ' No window may open during the check.
                Assert.Empty(Answer(AddressOf basDistribution.issCheckAppDist))
                fOffered.Add(basDistribution.gfNewVersionAvailable)
            Next
            ' The same version offers nothing; a different one is offered.
            Assert.Equal({False, True}, fOffered)
        Finally
            MireVan.My.MySettings.Default("WebVersionFile") = sDefault
            http.Stop()
        End Try
    End Sub

End Class
