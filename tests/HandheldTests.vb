Imports System.IO
Imports Xunit

' The handheld (002) as its start joins it. Its device folder is the folder of FenreVio.exe, here the
' test folder; its settings file lies under the user's application data.
Public Class HandheldTests

    ''' <summary>
    ''' The device's bowlers file as the handheld reads it: two bowlers under the dataset's
    ''' namespace, so the second name looked up in the first test has bowler ID 2.
    ''' </summary>
    Private Shared ReadOnly sBowlersXml As String = "<sollatraBowlers xmlns=""http://tempuri.org/sollatraBowlers.xsd"">" & _
        "<tblBowlers><BowlerID>1</BowlerID><BowlerName>Ann Lee</BowlerName></tblBowlers>" & _
        "<tblBowlers><BowlerID>2</BowlerID><BowlerName>Bob Ray</BowlerName></tblBowlers></sollatraBowlers>"

    ''' <summary>
    ''' A league event file with one league, one game of that league and one league day; the day's
    ''' Lanes value is read back below, and its cost columns are all zero.
    ''' </summary>
    Private Shared ReadOnly sLeagueXml As String = "<sollatraLeagues xmlns=""http://tempuri.org/sollatraLeagues.xsd"">" & _
        "<tblGames><GameID>1</GameID><GameNo>1</GameNo><LeagueID>1</LeagueID><Score>56</Score></tblGames>" & _
        "<tblLeagues><LeagueID>1</LeagueID><BowlerID>1</BowlerID><HouseID>1</HouseID><LeagueName>Monday</LeagueName></tblLeagues>" & _
        "<tblLeagueDays><LeagueDayID>1</LeagueDayID><LeagueID>1</LeagueID><Lanes>5-6</Lanes>" & _
        "<PatternID>0</PatternID><Gas>0</Gas><Food>0</Food><Cleaning>0</Cleaning><Equipment>0</Equipment><OtherCosts>0</OtherCosts><Hotel>0</Hotel></tblLeagueDays></sollatraLeagues>"

    ' The start's loads (basMain.Main): bowlers and splits from the device folder, then settings. The
    ' device folder is where the program's exe is loaded from (the runner may load a copy elsewhere).
    Private Shared Sub issStartLoads()
        ' Splits.txt is copied from the test folder only when it is missing, so a file already in
        ' the device folder is kept; issLoadSplits reads it, and issIsSplit depends on what it
        ' loaded.
        Dim sSplits As String = FenreVio.clsUtilities.issGetAppPath() & "Splits.txt"
        If Not File.Exists(sSplits) Then File.Copy(Path.Combine(Application.StartupPath, "splits.txt"), sSplits)
        ' dsBowlers.xml is rewritten on every call, so each test starts from the same two bowlers
        ' whatever an earlier test saved into the device folder.
        File.WriteAllText(FenreVio.clsUtilities.issGetAppPath() & "dsBowlers.xml", sBowlersXml)
        ' Bowlers and splits are loaded before settings, in the order of the program's start.
        FenreVio.basData.issLoadBowlersDS()
        FenreVio.basData.issLoadSplits()
        FenreVio.basData.issLoadSettings()
    End Sub

    <Fact>
    Public Sub StartLoadsTheDeviceFolderAndAnEventFileGoesBackThroughItsDataSet()
        ' The settings file under the user's application data; its contents are kept in sKept and
        ' put back in the Finally block, so the test leaves no setting of its own behind.
        Dim sSettings As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "ctb08.xml")
        Dim sKept As String = Nothing
        If File.Exists(sSettings) Then sKept = File.ReadAllText(sSettings)
        Try
            Directory.CreateDirectory(Path.GetDirectoryName(sSettings))
            File.WriteAllText(sSettings, "<DocumentElement><tblSettings><SettingName>ShowTargetArea</SettingName><SettingValue>True</SettingValue></tblSettings></DocumentElement>")
            issStartLoads()
            Assert.Equal(2, FenreVio.basData.issGetBowlerID("Bob Ray"))
            ' Pins are bit flags, pin n being 1 << (n - 1) as Mask in the report tests builds
            ' them, so 64 + 512 is pins 7 and 10 standing; an empty leave (0) is no split.
            Assert.True(FenreVio.basMain.issIsSplit(64 + 512))
            Assert.False(FenreVio.basMain.issIsSplit(0))
            Assert.Equal("True", FenreVio.basData.issGetSetting("ShowTargetArea"))
        Finally
            ' When no file existed before, the one written here is deleted instead of restored.
            If sKept Is Nothing Then File.Delete(sSettings) Else File.WriteAllText(sSettings, sKept)
        End Try

        ' A league file as the desktop sends it: read, a game added, written back and read again.
        Directory.CreateDirectory(FenreVio.clsUtilities.issGetAppPath() & "Leagues")
        ' The event file name is the bowler's name in lower case with a dot for the space,
        ' followed by the name passed to issLoadLeagueDS; the load below finds the file only
        ' because the two agree.
        File.WriteAllText(FenreVio.clsUtilities.issGetAppPath() & "Leagues\ann.lee.Monday.xml", sLeagueXml)
        FenreVio.basData.issLoadLeagueDS("Ann Lee", "Monday.xml")
        Assert.Equal("5-6", FenreVio.basData.dsLeague.Tables("tblLeagueDays").Rows(0)("Lanes"))
        ' The added game has GameID 2 and the same LeagueID, so after the save and reload the
        ' select on LeagueID=1 counts two games, and the league row must still be there.
        Put(FenreVio.basData.dsLeague.Tables("tblGames"), "GameID", 2, "GameNo", 2, "LeagueID", 1)
        FenreVio.basData.issSaveLeagueDS("Ann Lee", "Monday.xml")
        FenreVio.basData.issLoadLeagueDS("Ann Lee", "Monday.xml")
        Assert.Equal(2, FenreVio.basData.dsLeague.Tables("tblGames").Select("LeagueID=1").Length)
        Assert.Equal("Monday", FenreVio.basData.dsLeague.Tables("tblLeagues").Rows(0)("LeagueName"))
    End Sub

    ' A practice game with every kind of frame, marked as the game screen stores them.
    Private Shared Function issScoredGame(ByRef drGame As DataRow) As FenreVio.clsGame
        Dim ds As New FenreVio.sollatraPractices
        ' The game row is added before issLoadData so the game object finds GameID 1 in the
        ' dataset; drGame is handed back ByRef so callers can read the Score written into it.
        drGame = Put(ds.Tables("tblGames"), "GameID", 1, "GameNo", 1, "PracticeID", 1)
        Dim game As New FenreVio.clsGame
        game.issLoadData(ds, 1)
        ' One array per frame holding its marks; the tenth has three because its strike earns fill
        ' balls.
        Dim sMarks()() As String = {New String() {"X"}, New String() {"X"}, New String() {"5", "/"}, New String() {"X"}, _
            New String() {"7", "2"}, New String() {"0", "/"}, New String() {"9", "0"}, New String() {"8", "/"}, _
            New String() {"X"}, New String() {"X", "7", "/"}}
        For iFrame As Integer = 1 To 10
            For iBall As Integer = 1 To sMarks(iFrame - 1).Length
                ' Frame rows are filled directly, without the game screen; issUpdateFrameScores
                ' must run after every mark is in place, because strike and spare bonuses look
                ' ahead to later frames.
                game.issGetFrameRow(iFrame)("Ball" & iBall) = sMarks(iFrame - 1)(iBall - 1)
            Next
        Next
        game.issUpdateFrameScores()
        Return game
    End Function

    <Fact>
    Public Sub FrameScoresCountStrikeAndSpareBonusesAndTheTenthFrame()
        Dim drGame As DataRow = Nothing
        Dim game As FenreVio.clsGame = issScoredGame(drGame)
        ' Running totals traced: 1 X+X+5=25; 2 X+5+5=45; 3 5/+X=65; 4 X+7+2=84; 5 open 9=93; 6
        ' 0/+9=112; 7 open 9=121; 8 8/+X=141; 9 X+X+7=168; 10 X,7,/=188.
        Dim iScores() As Integer = {25, 45, 65, 84, 93, 112, 121, 141, 168, 188}
        For iFrame As Integer = 1 To 10
            Assert.Equal(iScores(iFrame - 1), CInt(game.issGetFrameRow(iFrame)("FrameScore")))
        Next
        ' The game's total lands in the game row as well as in the tenth frame's FrameScore.
        Assert.Equal(188, CInt(drGame("Score")))
    End Sub

    <Fact>
    Public Sub GameSummaryCountsStrikesSparesSinglePinsAndOpens()
        Dim drGame As DataRow = Nothing
        issScoredGame(drGame)
        ' The loads run after the game is scored and before the summary form, whose counts use the
        ' loaded splits.
        issStartLoads()
        Dim frm As New FenreVio.frmGameSummary
        frm.issLoadSummaryInfo(drGame.Table.DataSet, drGame)
        ' Strikes 5 of 11: eleven first balls (one in each of frames 1 to 9, the tenth's first and
        ' the ball after its strike), strikes in frames 1, 2, 4, 9 and 10.
        Assert.Contains("(5/11)", frm.lblStrikes.Text)
        ' Spare chances are frames 3, 5, 6, 7, 8 and the tenth's 7/, six, of which frames 3, 6, 8
        ' and the tenth are made.
        Assert.Contains("(4/6)", frm.lblSpares.Text)
        ' The only one-pin leave is the 9 of frame 7, and it was missed.
        Assert.Contains("(0/1)", frm.lblSinglePins.Text)
        ' Frames 5 and 7 are the two open frames.
        Assert.EndsWith(" 2", frm.lblOpens.Text)
    End Sub

    ' The game screen on game 1 of a new practice of Ann Lee on dDate (its event file removed first).
    Private Shared Function GameScreen(ByVal dDate As Date) As FenreVio.frmGame
        issStartLoads()
        ' The practice file for that date is deleted first so issLoadPracticeDS starts from an
        ' empty dataset and the rows added below get ID 1; the name uses the same MM-dd-yyyy form
        ' as the load's file name.
        Dim sFile As String = FenreVio.clsUtilities.issGetAppPath() & "Practices\ann.lee." & dDate.ToString("MM-dd-yyyy") & ".xml"
        If File.Exists(sFile) Then File.Delete(sFile)
        FenreVio.basData.issLoadPracticeDS("Ann Lee", dDate.ToString("MM-dd-yyyy") & ".xml")
        Dim ds As FenreVio.sollatraPractices = FenreVio.basData.dsPractice
        Put(ds.Tables("tblPractices"), "PracticeID", 1, "BowlerID", 1, "PracticeDate", dDate)
        Put(ds.Tables("tblGames"), "GameID", 1, "GameNo", 1, "PracticeID", 1)

        Dim frm As New FenreVio.frmGame
        ' The form works on basData.dsPractice itself, so marks made on the screen go into the
        ' dataset whose file is read back after Close.
        frm.ds = ds
        frm.giGameID = 1
        frm.giBowlerID = 1
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub GameScoredOnTheGameScreenIsInTheEventFileAfterClose()
        Dim frm As FenreVio.frmGame = GameScreen(#12/1/2026#)
        ' Frame 1 is a strike; clicking seven pins marks them down, so frame 2's first ball is 7,
        ' and after Next the strike button on the second ball clears the rack and is stored as
        ' "/".
        frm.btnStrike.PerformClick()
        For Each pPin As PictureBox In New PictureBox() {frm.pPin1, frm.pPin2, frm.pPin3, frm.pPin4, frm.pPin5, frm.pPin6, frm.pPin7}
            frm.issPinClick(pPin, Nothing)
        Next
        frm.btnNext.PerformClick()
        frm.btnStrike.PerformClick()
        frm.Close()

        ' Reloading from disk shows that Close wrote the event file.
        FenreVio.basData.issLoadPracticeDS("Ann Lee", "12-01-2026.xml")
        Dim dt As DataTable = FenreVio.basData.dsPractice.Tables("tblFrames")
        Assert.Equal("X", dt.Select("GameID=1 AND FrameNo=1")(0)("Ball1"))
        Assert.Equal("7", dt.Select("GameID=1 AND FrameNo=2")(0)("Ball1"))
        Assert.Equal("/", dt.Select("GameID=1 AND FrameNo=2")(0)("Ball2"))
        ' Score 30 traced: frame 1 X+7+3=20, frame 2 7/ with no following ball yet counts 10.
        Assert.Equal(30, CInt(FenreVio.basData.dsPractice.Tables("tblGames").Rows(0)("Score")))
    End Sub

    ' Nights and days sent by the desktop, whose empty lanes and comments it stores as nulls, open with
    ' their entries; a tournament day that cannot be saved (its games not a number) shows the error and
    ' stays open with its entries, and Cancel closes it.
    <Fact>
    Public Sub DaysWithNoLanesOpenWithTheirEntriesAndATournamentDayThatCannotBeSavedStaysOpen()
        issStartLoads()
        ' The day columns shared by both events, with no Lanes and no comments, so those fields
        ' stay null as the desktop leaves them; each event's own keys are appended with Concat.
        Dim sDay() As Object = {"PlayDate", #3/2/2024#, "PatternID", 0, "PointsWon", 0, "PointsLost", 0, "EntryFeeCost", 60, "EntryFeeWon", 0,
            "BracketsCost", 0, "BracketsWon", 0, "SidePotsCost", 0, "SidePotsWon", 0, "Hotel", 0, "Gas", 0, "Food", 0, "Cleaning", 0, "Equipment", 0}
        FenreVio.basData.issLoadLeagueDS("Ann Lee", "Night.xml")
        Put(FenreVio.basData.dsLeague.Tables("tblLeagues"), "LeagueID", 1, "BowlerID", 1, "LeagueName", "Night")
        Put(FenreVio.basData.dsLeague.Tables("tblLeagueDays"), sDay.Concat({"LeagueDayID", 1, "LeagueID", 1}).ToArray)
        Dim night As New FenreVio.frmLeagueDate
        ' An empty answer list means loading a night with null lanes shows no message.
        Assert.Empty(Answer(Sub() night.issLoadLeagueDate(1, 1)))
        Assert.Equal("60", night.txtEntryCost.Text)

        FenreVio.basData.issLoadTourneyDS("Ann Lee", "Open.xml")
        Put(FenreVio.basData.dsTournaments.Tables("tblTournaments"), "TournamentID", 1, "BowlerID", 1, "TournamentName", "Open")
        Put(FenreVio.basData.dsTournaments.Tables("tblTournamentDays"), sDay.Concat({"TournamentDayID", 1, "TournamentID", 1, "HouseID", 0, "NumberOfGames", 3}).ToArray)
        Dim frm As New FenreVio.frmTournamentDate
        Assert.Empty(Answer(Sub() frm.issLoadTournamentDate(1, 1)))
        Assert.Equal("60", frm.txtEntryCost.Text)
        frm.Show()
        ' The centre is typed rather than picked from the list, and a games count of "three" is
        ' not a number, so the save on Close fails.
        frm.cboCenter.Text = "Sunset Lanes"
        frm.txtNumberOfGames.Text = "three"
        ' Close gives exactly one message, and the form stays visible with the typed text
        ' untouched.
        Assert.Single(Answer(Sub() frm.Close()))
        Assert.True(frm.Visible)
        Assert.Equal("three", frm.txtNumberOfGames.Text)
        ' MenuItem2 is the Cancel of the heading comment; it closes the form without another
        ' message.
        frm.MenuItem2.PerformClick()
        Assert.False(frm.Visible)
    End Sub

    <Fact>
    Public Sub TheThirdBallAfterTwoStrikesInTheTenthFacesAFullRack()
        Dim frm As FenreVio.frmGame = GameScreen(#12/2/2026#)
        ' Eleven strikes: one for each of frames 1 to 9 and two in the tenth, leaving the tenth's
        ' third ball to enter.
        For i As Integer = 1 To 11
            frm.btnStrike.PerformClick()
        Next
        Dim iMissed, iDown As Integer
        frm.issGetPinDownTotal(iMissed, iDown)
        ' 1023 is all ten pin bits (1 + 2 + ... + 512), so the third ball faces a full rack rather
        ' than the pins of the ball before.
        Assert.Equal(1023, iMissed)
        For Each pPin As PictureBox In New PictureBox() {frm.pPin1, frm.pPin2, frm.pPin3, frm.pPin4, frm.pPin5, frm.pPin6, frm.pPin7, frm.pPin8}
            frm.issPinClick(pPin, Nothing)
        Next
        frm.btnNext.PerformClick()
        ' Eight pins clicked down are stored as "8" in the tenth frame's Ball3.
        Assert.Equal("8", frm.ds.Tables("tblFrames").Select("GameID=1 AND FrameNo=10")(0)("Ball3"))
        frm.Dispose()
    End Sub

End Class
