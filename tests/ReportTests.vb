Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports Xunit
Imports MireVan

' The desktop's reports, each run as the program starts it, on two bowlers with practice,
' league and tournament games of 2024. Alice (bowler 1) bowled games A, B (practice, 3/5, House
' Shot), C, D, A (Monday Men, 3/11, House Shot) and B, C, D (Spring Open, 4/20, Sport Shot).
Public Class ReportTests

    ' Frames: "X" a strike, else the pins left after ball 1 "/" after ball 2; "|" joins the tenth's balls.
    Private Const A As String = "194:X 10/ 7.10/7 X X 4/ 9/9 X 10/ X|X|X"
    ''' <summary>
    ''' The number before the colon is stored as the game's Score as it stands; Games never sums the
    ''' frames.
    ''' </summary>
    Private Const B As String = "175:10/ 7/ X 7.10/10 6/ X 10/10 5/ X 10/|X"
    Private Const C As String = "194:X X 10/ 4.7/ X 8.10/10 X 7/ 10/ X|10/"
    ''' <summary>
    ''' A leave of several pins names each one, separated by dots, as in "2.4.5".
    ''' </summary>
    Private Const D As String = "136:7/7 10/ 2.4.5/ X 7.10/7.10 9/ 6.10/10 X 10/10 10/10"

    Private Shared Function Pins(ByVal s As String) As Integer()
        ' Splits a leave such as "7.10" into pin numbers; an empty leave yields no pins.
        Return s.Split(New Char() {"."c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(x) CInt(x)).ToArray
    End Function

    Private Shared Function Mask(ByVal s As String) As Integer
        ' Pin n is bit n - 1: "7.10" gives 64 + 512 = 576, pin 1 gives 1, an empty leave 0.
        Return Pins(s).Sum(Function(x) 1 << (x - 1))
    End Function

    Private Shared Sub Games(ByVal sEvent As String, ByVal iEventID As Integer, ByVal iBall As Integer, ParamArray sGames() As String)
        For g As Integer = 0 To sGames.Length - 1
            ' Score and frames split at the colon; frames are separated by single spaces.
            Dim sGame() As String = sGames(g).Split(":"c)
            Dim iGameID As Integer = Add("tblGames", "GameID", "GameNo", g + 1, sEvent, iEventID, "Score", CInt(sGame(0)))
            Dim sFrame() As String = sGame(1).Split(" "c)
            For i As Integer = 0 To 9
                Dim b As New List(Of String), m As New List(Of Integer)
                ' Only the tenth holds "|", so only it yields more than one part.
                For Each s As String In sFrame(i).Split("|"c)
                    If s = "X" Then
                        ' A strike is stored as "X" with nothing left (mask 0).
                        b.Add("X") : m.Add(0)
                    Else
                        Dim p() As String = s.Split("/"c)
                        ' Ball 1 is 10 minus the pins left: "7.10" gives "8".
                        b.Add(CStr(10 - Pins(p(0)).Length)) : m.Add(Mask(p(0)))
                        ' Ball 2 is "/" when nothing follows the slash, else the pins it knocked
                        ' down: "7.10/7" gives 2 - 1 = "1" with mask 64.
                        b.Add(If(p(1) = "", "/", CStr(Pins(p(0)).Length - Pins(p(1)).Length))) : m.Add(Mask(p(1)))
                    End If
                Next
                ' Two blanks pad the lists so b(2) and m(2) exist for frames with one or two
                ' balls; a three-ball tenth never reads the padding.
                b.AddRange({"", ""}) : m.AddRange({0, 0})
                ' Split is judged on the first ball's leave only.
                Add("tblFrames", "FrameID", "GameID", iGameID, "BallID", iBall, "FrameNo", i + 1, "Ball1", b(0), "Ball2", b(1), "Ball3", b(2),
                    "Ball1PinsMissed", m(0), "Ball2PinsMissed", m(1), "Ball3PinsMissed", m(2), "Split", basMain.issIsSplit(m(0)))
            Next
        Next
    End Sub

    Private Shared Sub Bowlers()
        NewDatabase()
        ' Pattern IDs 1 and 2, which the events below use for their lane conditions.
        Add("tblPatterns", "PatternID", "PatternName", "House Shot")
        Add("tblPatterns", "PatternID", "PatternName", "Sport Shot")
        Add("tblBowlers", "BowlerID", "BowlerName", "Alice Archer", "Average", 180, "Bowler", True)
        Add("tblBowlers", "BowlerID", "BowlerName", "Bob Baker", "Average", 160, "Bowler", True)
        ' Balls 1 and 2 are bowler 1's and ball 3 bowler 2's; each frame stores the ball passed to
        ' Games.
        Add("tblBowlerBalls", "BowlerBallID", "BowlerID", 1, "Manufacturer", "Storm", "Model", "Hy-Road")
        Add("tblBowlerBalls", "BowlerBallID", "BowlerID", 1, "Manufacturer", "Ebonite", "Model", "Game Breaker")
        Add("tblBowlerBalls", "BowlerBallID", "BowlerID", 2, "Manufacturer", "Hammer", "Model", "Black Widow")
        ' Series totals: practice A + B = 369, league C + D + A = 524, tournament B + C + D = 505.
        Games("PracticeID", Add("tblPractices", "PracticeID", "BowlerID", 1, "PracticeDate", #3/5/2024#, "Description", "Spare work",
            "NumberOfGames", 2, "WantedAvg", 170, "PatternID", 1, "EntryFeeCost", 5, "SidePotsCost", 2), 1, A, B)
        Dim iLeague As Integer = Add("tblLeagues", "LeagueID", "BowlerID", 1, "LeagueName", "Monday Men", "GamesPerSet", 3, "WantedAvg", 185)
        Games("LeagueID", Add("tblLeagueDays", "LeagueDayID", "LeagueID", iLeague, "PlayDate", #3/11/2024#, "PatternID", 1,
            "EntryFeeCost", 15, "BracketsCost", 5, "BracketsWon", 20), 2, C, D, A)
        Dim iTourney As Integer = Add("tblTournaments", "TournamentID", "BowlerID", 1, "TournamentName", "Spring Open", "GamesPerSet", 3, "WantedAvg", 190)
        Games("TournamentID", Add("tblTournamentDays", "TournamentDayID", "TournamentID", iTourney, "PlayDate", #4/20/2024#, "PatternID", 2,
            "EntryFeeCost", 60, "EntryFeeWon", 100, "BracketsCost", 10), 1, B, C, D)
        ' Bob: one game of each kind, the same days and patterns.
        Games("PracticeID", Add("tblPractices", "PracticeID", "BowlerID", 2, "PracticeDate", #3/5/2024#, "Description", "Warm-up",
            "NumberOfGames", 1, "WantedAvg", 150, "PatternID", 1), 3, D)
        ' Bowler 2 bowls one game of each kind on the same days with ball 3, so reports on bowler
        ' 1 must leave these out.
        iLeague = Add("tblLeagues", "LeagueID", "BowlerID", 2, "LeagueName", "Tuesday Mixed", "GamesPerSet", 1, "WantedAvg", 165)
        Games("LeagueID", Add("tblLeagueDays", "LeagueDayID", "LeagueID", iLeague, "PlayDate", #3/11/2024#, "PatternID", 1, "EntryFeeCost", 12), 3, B)
        iTourney = Add("tblTournaments", "TournamentID", "BowlerID", 2, "TournamentName", "City Classic", "GamesPerSet", 1, "WantedAvg", 170)
        Games("TournamentID", Add("tblTournamentDays", "TournamentDayID", "TournamentID", iTourney, "PlayDate", #4/20/2024#, "PatternID", 2, "EntryFeeCost", 40), 3, C)
    End Sub

    ' A report job's windows given the answers in turn, then its print preview closed and its report
    ' returned; any other window fails the test.
    Private Shared Function Run(ByVal job As Action, ParamArray answers() As Action(Of Form)) As ReportDocument
        Dim rpt As ReportDocument = Nothing
        ' The preview's report source is kept and the window closed so the job can finish.
        Dim preview As Action(Of Form) = Sub(f)
                                             rpt = CType(CType(f, frmPrintPreview).CrystalReportViewer1.ReportSource, ReportDocument)
                                             f.Close()
                                         End Sub
        ' The preview handler goes after the caller's answers, because the preview is the last
        ' window.
        Dim msgs As List(Of String) = Answer(job, answers.Concat({preview}).ToArray)
        ' At most one window per answer plus the preview; the joined messages show on failure, and
        ' rpt stays Nothing if no preview opened.
        Assert.True(msgs.Count <= answers.Length + 1, String.Join(" | ", msgs))
        Return rpt
    End Function

    ' frmPrintSelect answered: all of 2024, the given choices, then Print.
    Private Shared Function Choose(ByVal choices As Action(Of frmPrintSelect)) As Action(Of Form)
        Return Sub(f)
                   Dim frm As frmPrintSelect = CType(f, frmPrintSelect)
                   ' The whole year, so every event of the fixture is in range.
                   frm.dtFrom.Value = #1/1/2024#
                   frm.dtTo.Value = #12/31/2024#
                   choices(frm)
                   frm.btnPrint.PerformClick()
               End Sub
    End Function

    Private Shared Function Table(ByVal rpt As ReportDocument, ByVal sTable As String) As DataRow()
        ' The data source is read as a DataSet, so tests see the rows fed to the report rather
        ' than its printed layout.
        Return CType(rpt.DataSource, DataSet).Tables(sTable).Rows.Cast(Of DataRow).ToArray
    End Function

    Private Shared Function Column(ByVal rows() As DataRow, ByVal sColumn As String) As String()
        ' Convert.ToString turns a DBNull into "", so a missing value compares as an empty string.
        Return rows.Select(Function(r) Convert.ToString(r(sColumn))).ToArray
    End Function

    Private Shared Function ReportHtm() As String
        ' Several reports write their output to this file beside the program; tests read it after
        ' the job.
        Return File.ReadAllText(Path.Combine(Application.StartupPath, "Report.htm"))
    End Function

    ' The custom report's results once it lists n rows (rebuilt on its worker thread's cue), with no
    ' window opened meanwhile.
    Private Shared Function Results(ByVal frm As frmReports, ByVal n As Integer) As String()
        Assert.Empty(Answer(Sub()
                                ' A twenty-second cap; on time-out the list is returned as it
                                ' stands and the caller's assertion fails.
                                Dim dEnd As Date = Now.AddSeconds(20)
                                Do While frm.lstResults.Items.Count <> n AndAlso Now < dEnd
                                    ' DoEvents lets the form handle the worker thread's cue to
                                    ' rebuild the list while the test waits on the UI thread.
                                    Application.DoEvents()
                                    Threading.Thread.Sleep(20)
                                Loop
                            End Sub))
        ' Each item's first three columns joined with spaces: bowler, event and series in the test
        ' below.
        Return frm.lstResults.Items.Cast(Of ListViewItem).Select(Function(i) String.Join(" ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Take(3).Select(Function(s) s.Text))).ToArray
    End Function

    Private Shared Function Count(ByVal sText As String, ByVal sPart As String) As Integer
        ' Counts non-overlapping occurrences by how much shorter removing them makes the text:
        ' "a|b|c" with "|" gives (5 - 3) \ 1 = 2.
        Return (sText.Length - sText.Replace(sPart, "").Length) \ sPart.Length
    End Function

    <Fact>
    Public Sub ScoreSheetWritesTheChosenGamesWithTheirPinRacks()
        NewDatabase()
        ' Removed first so the assertions read this run's file.
        File.Delete(Path.Combine(Application.StartupPath, "Report.htm"))
        Run(Sub() basReports.issPrintReport(1, 1),
            Sub(f)
                Dim frm As frmScoreSheetType = CType(f, frmScoreSheetType)
                ' Two games in the pins style.
                frm.nudGames.Value = 2
                frm.rbPins.Checked = True
                frm.btnPrint.PerformClick()
            End Sub)
        Dim sHtml As String = ReportHtm()
        ' One Game heading per game.
        Assert.Equal(2, Count(sHtml, "<CENTER>Game "))
        ' Every pin of ten racks a game stands on the sheet.
        Assert.Equal(200, Count(sHtml, "images\PinMissBall1.jpg"))
    End Sub

    <Fact>
    Public Sub AllScoresByDateRangeHoldsEveryEventAndTheFiguresOfItsGames()
        Bowlers()
        ' Report 2 for bowler 1, answered with the date range choice.
        Dim rpt As ReportDocument = Run(Sub() basReports.issPrintReport(2, 1), Choose(Sub(f) f.rbDateRange.Checked = True))
        Assert.IsType(Of rptAllScoresMULTI)(rpt)
        Dim games() As DataRow = Table(rpt, "Games")
        ' Events in the report's order, the practice named by its date.
        Assert.Equal({"Monday Men", "Spring Open", "Practice " & #3/5/2024#}, Column(games, "Event"))
        ' First games: league C 194, tournament B 175, practice A 194.
        Assert.Equal({"194", "175", "194"}, Column(games, "Game1"))
        ' Third games: league A 194, tournament D 136; the practice has two games, so its third is
        ' empty.
        Assert.Equal({"194", "136", ""}, Column(games, "Game3"))
        Dim h As DataRow = Table(rpt, "AllGameHeader")(0)
        ' High game 194, high series the league's 524, low game 136 and low series the practice's
        ' 369; eight games, at most three in an event.
        Assert.Equal({"194", "524", "136", "369", "8", "3"}, {"HighGame", "HighSeries", "LowGame", "LowSeries", "NoGames", "MaxNoGames"}.Select(Function(c) CStr(h(c))).ToArray)
        Assert.Equal(#3/11/2024#, h("HighSeriesDt"))
        Assert.Equal(#3/5/2024#, h("LowSeriesDt"))
        ' Strikes of all first balls (tenth-frame fill balls too), nine-pin leaves converted.
        Assert.Equal(Format(36 / 88, "Percent") & " (36/88)", h("StrikePerc"))
        ' One-pin leaves per set: A 4 (3 made), B 6 (5), C 4 (4), D 5 (2), so 38 and 28 over two
        ' sets.
        Assert.Equal(Format(28 / 38, "Percent") & " (28/38)", h("SinglePinPerc"))
        ' Ball 1 bowled five of the eight games, ball 2 three.
        Assert.Equal("Hy-Road", h("Ball"))
    End Sub

    <Fact>
    Public Sub BowlerStatsFollowTheirEventFiltersAndPrintEachKindOfEvent()
        Bowlers()
        Dim sShown As New List(Of String)
        Run(Sub() basReports.issPrintReport(3, 1),
            Sub(f)
                Dim frm As frmBowlerStats = CType(f, frmBowlerStats)
                ' Read before any filter changes: games, high, low, average and the tenth row's
                ' first value.
                sShown.AddRange({frm.lblNumberGames.Text, frm.lblHighGame.Text, frm.lblLowGame.Text, frm.lblTotalAvg.Text, frm.ListView1.Items(9).SubItems(1).Text})
                ' Unchecking tournaments recalculates the labels at once, before Print.
                frm.chkT.Checked = False
                sShown.AddRange({frm.lblNumberGames.Text, frm.lblTotalAvg.Text, frm.ListView1.Items(9).SubItems(2).Text})
                frm.btnPrint.PerformClick()
                frm.Close()
            End Sub)
        ' The pin 10 stood after 30 first balls; without the tournament 18 of 50 frames.
        Assert.Equal({"8", "194", "136", "174.75", "30", "5", "178.60", "36.00"}, sShown.ToArray)
        Dim sHtml As String = ReportHtm()
        Assert.Contains("Real Name: <font color= #000000 >Alice Archer</font>", sHtml)
        ' Tournament, league, practice, then all games.
        Assert.Equal({"168.33", "174.67", "184.50", "174.75"}, sHtml.Split({"Overall Average: "}, StringSplitOptions.None).Skip(1).Select(Function(s) s.Substring(0, 6)).ToArray)
    End Sub

    <Fact>
    Public Sub ProfitLossPreviewListsTheMoneyOfEveryEvent()
        Bowlers()
        ' All dates, so every event of bowler 1.
        Dim rpt As ReportDocument = Run(Sub() basReports.issPrintReport(4, 1), Choose(Sub(f) f.rbAll.Checked = True))
        Dim rows() As DataRow = Table(rpt, "tblHeader")
        Assert.Equal({"Practice", "Monday Men", "Spring Open"}, Column(rows, "EventName"))
        ' Entry fees as the fixture set them; winnings appear only where set.
        Assert.Equal({"5", "15", "60"}, Column(rows, "EntrySpent"))
        Assert.Equal("100", rows(2)("EntryWon"))
        Assert.Equal("20", rows(1)("BracketWon"))
    End Sub

    <Fact>
    Public Sub ProfitLossOfATournamentNodeWritesItsDaysToReportHtm()
        Bowlers()
        Dim frm As New frmBowlerInfo
        frm.issLoadBowler(1)
        ' "t1" is the tournament's node; with no answers, only the preview may open.
        frm.tvwBowling.SelectedNode = Node(frm.tvwBowling.Nodes, Function(n) CStr(n.Tag) = "t1")
        Run(Sub() frm.cmProfit.PerformClick())
        Dim sHtml As String = ReportHtm()
        Assert.Contains("Tournament:  Spring Open", sHtml)
        ' Its one day with its three games.
        Assert.Contains("<TD>04/20/2024</TD><TD>3</TD>", sHtml)
        ' Costs 60 + 10, winnings 100.
        Assert.Contains("<TD>$70</TD><TD>$100</TD>", sHtml)
        ' Net 100 - 70 = 30.
        Assert.Contains("<TD>$30</TD>", sHtml)
        Assert.DoesNotContain("Monday Men", sHtml)
    End Sub

    <Fact>
    Public Sub BallListHoldsTheBowlerAndOnlyTheirBalls()
        Bowlers()
        Dim rpt As ReportDocument = Run(Sub() basReports.issPrintReport(5, 1))
        Assert.IsType(Of rptBallList)(rpt)
        ' Only bowler 1, with balls 1 and 2 and not bowler 2's ball 3.
        Assert.Equal({"Alice Archer"}, Column(Table(rpt, "tblBowlers"), "BowlerName"))
        Assert.Equal({"Hy-Road", "Game Breaker"}, Column(Table(rpt, "tblBowlerBalls"), "Model"))
    End Sub

    <Fact>
    Public Sub MissedSparesCountEachLeaveLeftAndMadeWithTheirHeader()
        Bowlers()
        ' Report 6 with the top-100% choice; the header text shows it read practices.
        Dim rpt As ReportDocument = Run(Sub() basReports.issPrintReport(6, 1), Choose(Sub(f) f.rbTop100.Checked = True))
        Dim rows() As DataRow = Table(rpt, "tmpPractice")
        ' Leaves always converted (the 4, 5, 6 and 7 pins) are left out.
        Assert.Equal({"9,", "10,", "7,10,"}, Column(rows, "Spares"))
        Assert.Equal({"1", "5", "2"}, Column(rows, "QtyLeft"))
        Assert.Equal({"0", "4", "0"}, Column(rows, "QtyMade"))
        Assert.Equal({"False", "False", "True"}, Column(rows, "Split"))
        ' The first parameter matches the three rows listed.
        Assert.Equal(3, rpt.ParameterFields(0).CurrentValues(0))
        Assert.Equal("All spares missed for  practices  between " & #1/1/2024#.ToShortDateString & " and " & #12/31/2024#.ToShortDateString & ".", rpt.ParameterFields(1).CurrentValues(0))
    End Sub

    <Fact>
    Public Sub CustomReportSavedWithFieldsAndCriterionListsAndWritesTheBowlersEvents()
        Bowlers()
        Dim frm As New frmReports
        Try
            frm.Show()
            frm.txtname.Text = "Series by event"
            frm.txtDisplayName.Text = "Series"
            frm.btnSave.PerformClick()
            Dim iReportID As Integer = CInt(frm.txtReportID.Text)
            Assert.NotEqual(0, iReportID)
            For Each lvi As ListViewItem In frm.lstReportFields.Items
                ' Tags are field names; only the bowler ID, session name and series are checked.
                If {"tblBowlers.BowlerID", "SessionName", "Series"}.Contains(CStr(lvi.Tag)) Then lvi.Checked = True
            Next
            ' Value 1 adds bowler ID 1 as the first criterion, so bowler 2's events drop out.
            frm.cboSelectValues.SelectedValue = 1
            frm.btnAddSelection.PerformClick()
            ' Series per event: practice 369, league 524, tournament 505.
            Assert.Equal({"Alice Archer Spare work 369", "Alice Archer Monday Men 524", "Alice Archer Spring Open 505"}, Results(frm, 3))
            frm.btnView.PerformClick()
            Assert.Contains("<TD><TT>Monday Men  </TT></TD><TD><TT>524  </TT></TD>", ReportHtm())
            frm.btnSave.PerformClick()
            ' Saving stores the three checked fields and the bowler criterion.
            Assert.Equal(3, CInt(Lookup("tblReportFields", "Count(*)", "ReportID=" & iReportID)))
            Assert.Equal("1", Lookup("tblReportSelections", "FieldValue", "ReportID=" & iReportID))

            ' Two conditions on the total spent, a field no event table holds (practice 7, league 20,
            ' tournament 70, costs left empty saved as 0 as the event forms save them); removing one
            ' keeps the other.
            For Each sTable As String In {"tblPractices", "tblLeagueDays", "tblTournamentDays"}
                For Each sCost As String In {"EntryFeeCost", "BracketsCost", "SidePotsCost"}
                    Exec("UPDATE " & sTable & " SET " & sCost & "=0 WHERE " & sCost & " IS NULL")
                Next
            Next
            frm.cboSelectionFields.SelectedIndex = frm.cboSelectionFields.FindStringExact("Total Spent")
            For Each sCondition As String In {">=20", "<=50"}
                ' The first two characters are the operator and the rest the value: ">=20" gives
                ' ">=" and "20".
                frm.cboOperands.Text = sCondition.Substring(0, 2)
                frm.cboSelectValues.Text = sCondition.Substring(2)
                frm.btnAddSelection.PerformClick()
            Next
            ' 7 fails >= 20 and 70 fails <= 50, leaving the league's 20.
            Assert.Equal({"Alice Archer Monday Men 524"}, Results(frm, 1))
            ' Index 2 is the third criterion, <= 50, after the bowler and >= 20; removing it lets
            ' the tournament's 70 back in.
            frm.lstSelectionCriteria.Items(2).Selected = True
            frm.btnRemoveSelection.PerformClick()
            Assert.Equal({"Alice Archer Monday Men 524", "Alice Archer Spring Open 505"}, Results(frm, 2))
            frm.btnSave.PerformClick()
            ' Only the kept condition's operator is saved.
            Assert.Equal(">=", Lookup("tblReportSelections", "Operator", "FieldName='TotalSpent' AND ReportID=" & iReportID))
        Finally
            ' Closed in Finally so a failed assertion does not leave the form open for the next
            ' test.
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CustomReportsLinkInTheReportsBoxesOpensTheReportGenerator()
        NewDatabase()
        Dim main As New frmMain
        Dim info As New frmBowlerInfo
        ' Each link sits in its reports box.
        Assert.Same(main.XpTaskBoxSpecial2, main.btnCustomReports.Parent)
        Assert.Same(info.xpReports, info.btnCustomReports.Parent)
        Assert.Equal("Reports", info.xpReports.HeaderText)
        For Each lnk As SteepValley.Windows.Forms.XPLinkedLabelIcon In {main.btnCustomReports, info.btnCustomReports}
            Dim opened As Form = Nothing
            ' The click opens one window, which is captured and closed; no preview follows, so the
            ' returned report is not used.
            Run(Sub() ClickLink(lnk),
                Sub(f)
                    opened = f
                    f.Close()
                End Sub)
            Assert.IsType(Of frmReports)(opened)
        Next
    End Sub

    ' The date range takes both of its days and leaves the other bowler out; the lane condition
    ' takes its pattern's events, and {ALL} every event.
    <Fact>
    Public Sub AllScoresDateRangeAndLaneConditionPickTheirEvents()
        Bowlers()
        Dim events = Function(rpt As ReportDocument) Column(Table(rpt, "Games"), "Event")
        ' Mode 1 takes both days of the range with their six games; the practice falls before the
        ' start, and bowler 2's events are not bowler 1's.
        Dim rpt1 As ReportDocument = Run(Sub() basReports.issPrintAllScores(1, 1, #3/11/2024#, #4/20/2024#))
        Assert.Equal({"Monday Men", "Spring Open"}, events(rpt1))
        Assert.Equal(6, CInt(Table(rpt1, "AllGameHeader")(0)("NoGames")))
        ' Mode 2 filters by pattern name and ID: pattern 1 holds the league and the practice.
        Assert.Equal({"Monday Men", "Practice " & #3/5/2024#}, events(Run(Sub() basReports.issPrintAllScores(1, 2, Date.MinValue, Date.MinValue, "House Shot", 1))))
        Assert.Equal({"Spring Open"}, events(Run(Sub() basReports.issPrintAllScores(1, 2, Date.MinValue, Date.MinValue, "Sport Shot", 2))))
        ' {ALL} with ID 0 takes all three events and labels the header.
        Dim rptAll As ReportDocument = Run(Sub() basReports.issPrintAllScores(1, 2, Date.MinValue, Date.MinValue, "{ALL}", 0))
        Assert.Equal(3, events(rptAll).Length)
        Assert.Equal("All Lane Conditions", Table(rptAll, "AllGameHeader")(0)("LaneCondition"))
        ' Mode 3 combines both: pattern 1 from a start after the practice leaves only the league.
        Assert.Equal({"Monday Men"}, events(Run(Sub() basReports.issPrintAllScores(1, 3, #3/6/2024#, #12/31/2024#, "House Shot", 1))))
    End Sub

    ' Monday Men leaves six leaves missed at least once; the ten pin, left 8 times (once after a
    ' tenth-frame strike) and made 6, is the most left.
    <Fact>
    Public Sub MissedSparePercentagesKeepTheMostLeftLeavesRoundedToEven()
        Bowlers()
        Dim iKept As New List(Of Integer)
        Dim rpt As ReportDocument = Nothing
        ' Each share in turn, on the league only.
        For Each sPick As String In {"rbTop5", "rbTop10", "rbTop25", "rbTop50", "rbTop100"}
            rpt = Run(Sub() basReports.issPrintMissedSpares(1),
                Choose(Sub(f)
                           f.rbLeague.Checked = True
                           f.cboLeague.SelectedValue = 1
                           ' The radio button is found by name anywhere on the form.
                           CType(f.Controls.Find(sPick, True)(0), RadioButton).Checked = True
                       End Sub))
            iKept.Add(Table(rpt, "tmpPractice").Length)
            ' The second pass is the top 10%: its single row is the 10 pin.
            If iKept.Count = 2 Then
                Dim r As DataRow = Table(rpt, "tmpPractice")(0)
                Assert.Equal({"10,", "8", "6"}, {CStr(r("Spares")), CStr(r("QtyLeft")), CStr(r("QtyMade"))})
                Assert.StartsWith("Top 10% of spares missed for Monday Men between ", CStr(rpt.ParameterFields(1).CurrentValues(0)))
            End If
        Next
        ' 6 leaves times 5%, 10%, 25%, 50%, all: 0.3, 0.6, 1.5, 3, 6.
        Assert.Equal({0, 1, 2, 3, 6}, iKept.ToArray)
    End Sub

    ' A practice of 3/5/2024 for a new bowler, its two games saved through the practice form, never
    ' printed: game 1 entered ball by ball in the Extended style, X 9/ (the 10 pin left) 8-1 (the
    ' 7-10 split left) 9- (the 7 pin left) and strikes out, 236; game 2 typed as a score only, 150.
    Private Shared Function PracticeOnTheStrips() As MireVan.frmGame()
        NewDatabase()
        Dim frm As New frmPractice
        ' Passing 0 opens a new practice for the newly made bowler.
        frm.issLoadData(0, NewBowler("Carl Cole"))
        frm.dtPracticeDate.Value = #3/5/2024#
        frm.txtGames.Text = "2"
        frm.Show()
        ' Saving first creates the two game strips in pnlGames that the test fills.
        Assert.True(frm.issSaveData())
        Dim g() As MireVan.frmGame = frm.pnlGames.Controls.Cast(Of MireVan.frmGame).ToArray
        ' rb3 selects the Extended style, whose second-ball boxes are filled below.
        g(0).rb3.Checked = True
        Dim sBoxes() As TextBox = {g(0).txtF1, g(0).txtF2, g(0).txtF2a, g(0).txtF3, g(0).txtF3a, g(0).txtF4, g(0).txtF4a, g(0).txtF5, g(0).txtF6, g(0).txtF7, g(0).txtF8, g(0).txtF9, g(0).txtF10, g(0).txtF11, g(0).txtF12}
        ' Box by box: X; 9 then 1; 8 then 1; 9 then "-"; strikes in frames 5 to 9 and the tenth's
        ' three boxes; running score 20, 38, 47, 56, 86, 116, 146, 176, 206, 236.
        Dim sBalls() As String = {"X", "9", "1", "8", "1", "9", "-", "X", "X", "X", "X", "X", "X", "X", "X"}
        For i As Integer = 0 To sBoxes.Length - 1
            sBoxes(i).Text = sBalls(i)
        Next
        For Each lbl As Label In {g(0).lbl10x2, g(0).lbl7x3, g(0).lbl10x3, g(0).lbl7x4}
            ' The labels mark the pins left: pin 10 in frame 2, pins 7 and 10 in frame 3, pin 7 in
            ' frame 4.
            g(0).issPinLabelClicked(lbl, EventArgs.Empty)
        Next
        g(1).txtScore.Text = "150"
        Assert.True(frm.issSaveData())
        ' Game 1's row: strikes 9 of 12 (frames 1 and 5 to 9 plus three in the tenth), spares 1 of
        ' 3 (frames 2 to 4), one-pin leaves 1 of 2 (made in frame 2, missed in frame 4).
        Assert.Equal({"1", "236", "9/12", "75.0%", "1/3", "33.3%", "0/10", "0.0%", "1/2", "50.0%"}, frm.lstGames.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(x) x.Text).ToArray)
        Return g
    End Function

    <Fact>
    Public Sub GamesSavedOnTheStripsCountInMissedSparesAndAScoreOnlyGameKeepsItsScore()
        Dim g() As MireVan.frmGame = PracticeOnTheStrips()
        ' Printing the score-only game shows nothing and leaves its score as typed.
        Assert.Empty(Answer(Sub() g(1).btnPrint.PerformClick()))
        Assert.Equal("150", CStr(Lookup("tblGames", "Score", "GameNo=2")))
        Dim rpt As ReportDocument = Run(Sub() basReports.issPrintReport(6, 1), Choose(Sub(f) f.rbTop100.Checked = True))
        ' The 10 pin was converted, so it is left out; the 7 pin and the 7-10 split were missed.
        Dim rows() As DataRow = Table(rpt, "tmpPractice")
        Assert.Equal({"7,", "7,10,"}, Column(rows, "Spares"))
        Assert.Equal({"0", "0"}, Column(rows, "QtyMade"))
        Assert.Equal({"False", "True"}, Column(rows, "Split"))
    End Sub

    ' The practice's goal is the 0 that its form saves: both games are at or over it.
    <Fact>
    Public Sub BowlerStatsCountTheGamesOfAPracticeSavedThroughItsForm()
        PracticeOnTheStrips()
        Dim sShown As New List(Of String)
        Run(Sub() basReports.issPrintReport(3, 1),
            Sub(f)
                Dim frm As frmBowlerStats = CType(f, frmBowlerStats)
                sShown.AddRange({frm.lblNumberGames.Text, frm.lblHighGame.Text, frm.lblLowGame.Text, frm.lblGamesOverGoal.Text})
                frm.btnPrint.PerformClick()
                frm.Close()
            End Sub)
        ' Two games, high 236 and low 150, both above a goal of 0; the average is 386 / 2 =
        ' 193.00.
        Assert.Equal({"2", "236", "150", "2"}, sShown.ToArray)
        Assert.Contains("Overall Average: 193.00", ReportHtm())
    End Sub

End Class
