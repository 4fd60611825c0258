Imports System.IO
Imports Xunit
Imports MireVan

' Practice sessions, leagues and tournaments with their game strips, as the desktop's
' forms join them (bowler 1 throughout; the events only name it).
Public Class DesktopEventTests

    ' A fresh database for each test; a message box that a job shows is closed and fails its test.
    Public Sub New()
        NewDatabase()
    End Sub

    ''' <summary>
    ''' Every control in the panel is cast to frmGame, so any other kind of control in the panel
    ''' makes the cast throw. The array keeps the panel's Controls order, and Score and the
    ''' assertions take that order as game order.
    ''' </summary>
    Private Shared Function Strips(ByVal pnl As Panel) As MireVan.frmGame()
        Return pnl.Controls.Cast(Of MireVan.frmGame).ToArray
    End Function

    Private Shared Sub Score(ByVal pnl As Panel, ParamArray iScores() As Integer)
        ' The i-th score goes into the i-th strip's score box. Passing more scores than there are
        ' strips runs past the array and throws.
        For i As Integer = 0 To iScores.Length - 1
            Strips(pnl)(i).txtScore.Text = CStr(iScores(i))
        Next
    End Sub

    ' New League > Save League, as frmLeagueSetup's Save button does.
    Private Shared Function NewLeague(ByVal iGames As Integer) As frmLeagueSetup
        Dim setup As New frmLeagueSetup
        ' The first argument is the league's ID: 0 here starts a new league, and the reopen test
        ' below passes a saved ID. The second argument is bowler 1.
        setup.issLoadData(0, 1)
        ' The form is shown before the click because Button.PerformClick raises Click only on a
        ' button that can be selected, which needs it to be visible.
        setup.Show()
        setup.txtName.Text = "Tuesday Mixed"
        setup.txtGames.Text = CStr(iGames)
        setup.txtAvg.Text = "190"
        setup.btnSave.PerformClick()
        Return setup
    End Function

    ' Pre-Load as frmLeagueSetup's button starts it.
    Private Shared Sub CatchUp(ByVal setup As frmLeagueSetup, ByVal iWeeks As Integer, ByVal iPins As Integer)
        Dim frm As New frmCatchUp
        ' Pre-Load is tied to the league just saved, and it uses the league's own games per night,
        ' read back from the setup form.
        frm.iLeagueID = CInt(setup.txtLeagueID.Text)
        frm.iGames = CInt(setup.txtGames.Text)
        frm.txtWeeks.Text = CStr(iWeeks)
        frm.txtPinFall.Text = CStr(iPins)
        ' The first pre-loaded night falls on 2024-01-02, and later nights follow weekly: the
        ' third row below is dated 2024-01-16.
        frm.dtStart.Value = New Date(2024, 1, 2)
        frm.Show()
        frm.btnGo.PerformClick()
        ' The night list is reloaded so that ListView1 shows the rows frmCatchUp wrote.
        setup.issLoadLeagueDays()
    End Sub

    Private Shared Function Day(ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer) As String
        ' The expected date is formatted as the current culture's short date, so the comparison
        ' follows whatever culture the test runs under.
        Return Format(New Date(iYear, iMonth, iDay), "Short Date")
    End Function

    Private Shared Function Row(ByVal lst As ListView, ByVal i As Integer) As String()
        ' These are the texts of every sub-item of a list row, and the first is the item's own
        ' text, the night's date.
        Return lst.Items(i).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray
    End Function

    <Fact>
    Public Sub LeagueNightWithItsGamesGivesTheSeriesAndAverageTheLeagueShows()
        ' Answer runs the job and returns the titles of the dialogs shown during it, so an empty
        ' result means no message box appeared.
        Assert.Empty(Answer(Sub()
            Dim setup As frmLeagueSetup = NewLeague(3)
            ' Add: a new night gets its three strips once saved; the scores typed there make the series.
            Dim night As New frmLeague
            ' The night is tied to the league just saved through the ID in txtLeagueID, for bowler
            ' 1.
            night.issLoadData(0, CInt(setup.txtLeagueID.Text), 1, 0, 3)
            night.dtLeagueDate.Value = New Date(2024, 1, 9)
            night.txtEntryFeeCost.Text = "12"
            night.txtEntryFeeWon.Text = "10"
            Assert.True(night.issSaveData())
            Assert.Equal(3, Strips(night.pnlGames).Length)
            Score(night.pnlGames, 180, 200, 220)
            ' The series is the sum of the typed scores: 180 + 200 + 220 = 600.
            Assert.Equal("600", night.txtSeries.Text)
            Assert.True(night.issSaveData())

            setup.issLoadLeagueDays()
            ' The first five columns are the date, the series and the three games.
            Assert.Equal(New String() {Day(2024, 1, 9), "600", "180", "200", "220"}, Row(setup.ListView1, 0).Take(5).ToArray)
            ' 600 pins over 3 games gives an average of 200. The high game is 220 and the high
            ' series is the night's 600.
            Assert.Equal("200", setup.txtCurAvg.Text)
            Assert.Equal("220", setup.txtHighGame.Text)
            Assert.Equal("600", setup.txtHighSeries.Text)
        End Sub))
    End Sub

    <Fact>
    Public Sub LeagueReopensWithItsCentreFromTheListEndingInNewCentre()
        Assert.Empty(Answer(Sub()
            Dim sIDs As New List(Of String)
            For Each sName As String In {"Sunset Lanes", "Moon Bowl"}
                Dim frmC As New frmCenter
                frmC.issLoadData(0)
                frmC.txtHouseName.Text = sName
                frmC.txtLanes.Text = "24"
                frmC.issSaveData()
                sIDs.Add(frmC.txtHouseID.Text)
            Next
            Dim setup As New frmLeagueSetup
            setup.issLoadData(0, 1)
            ' Items 0 and 1 are the two centres just saved, and the {NEW BOWLING CENTER} entry
            ' comes after them at index 2.
            Assert.Equal("{NEW BOWLING CENTER}", CStr(CType(setup.cboCenter.Items(2), DataRowView)("HouseName")))
            setup.Show()
            setup.txtName.Text = "Thursday Pins"
            setup.cboCenter.SelectedIndex = 1
            setup.btnSave.PerformClick()

            Dim reopened As New frmLeagueSetup
            reopened.issLoadData(CInt(setup.txtLeagueID.Text), 1)
            ' The reopened league must select its centre again by HouseID, and the one picked at
            ' index 1 is expected to be Moon Bowl, the second centre saved.
            Assert.Equal(sIDs(1), CStr(reopened.cboCenter.SelectedValue))
        End Sub))
    End Sub

    <Fact>
    Public Sub PreLoadSpreadsThePinfallOverTheWeeksLastGameTakingTheRest()
        Assert.Empty(Answer(Sub()
            Dim setup As frmLeagueSetup = NewLeague(3)
            ' 1801 pins over 3 weeks of 3 games is 9 games. 1801 \ 9 = 200 pins a game, and the
            ' remainder of 1 goes to the very last game.
            CatchUp(setup, 3, 1801)
            Assert.Equal(3, setup.ListView1.Items.Count)
            ' The first night has no remainder: 200 + 200 + 200 = 600.
            Assert.Equal(New String() {Day(2024, 1, 2), "600", "200", "200", "200"}, Row(setup.ListView1, 0).Take(5).ToArray)
            ' The last night takes the remainder on its last game: 200 + 200 + 201 = 601, and the
            ' total stays 1801.
            Assert.Equal(New String() {Day(2024, 1, 16), "601", "200", "200", "201"}, Row(setup.ListView1, 2).Take(5).ToArray)
            Assert.Equal("1801", setup.txtTotalPins.Text)
        End Sub))
    End Sub

    <Fact>
    Public Sub GraphsAndIfIProjectionsFollowTheLeagueNights()
        Assert.Empty(Answer(Sub()
            Dim setup As frmLeagueSetup = NewLeague(3)
            ' 1202 pins over 2 weeks of 3 games is 6 games. Each game gets 200, and the remainder
            ' of 2 goes to the second night's last game, 202.
            CatchUp(setup, 2, 1202)

            setup.issBuildAvgGraph()
            Dim dtAvg As DataTable = CType(CType(setup.CrystalReportViewer1.ReportSource, WantedAverage).DataSource, DataSet).Tables("tblAvg")
            ' The wanted average is the 190 that NewLeague typed into txtAvg. Row 1 is the point
            ' after the second night.
            Assert.Equal(190.0, CDbl(dtAvg.Rows(1)("WantedAvg")))
            ' The running average after both nights is 1202 / 6, about 200.333, checked to 3
            ' decimal places.
            Assert.Equal(1202 / 6, CDbl(dtAvg.Rows(1)("RunningAvg")), 3)
            setup.issBuildGameGraph()
            Dim dtGames As DataTable = CType(CType(setup.CrystalReportViewer1.ReportSource, GameAverage).DataSource, DataSet).Tables("tblGames")
            ' Each game number is averaged over both nights: game 1 is (200 + 200) / 2 = 200, game
            ' 2 is 200, and game 3 is (200 + 202) / 2 = 201.
            Assert.Equal(New Object() {200, 200, 201}, dtGames.Rows.Cast(Of DataRow).Select(Function(r) CObj(CInt(r("GameAvg")))).ToArray)

            ' 1202 pins in 6 games; a 220 set makes (1202 + 660) / 9 = 207.
            setup.issCalcIFI1(220)
            Assert.Equal("207", setup.lblIfIAvg.Text)
            ' 210 over 9 games needs 1890 - 1202 = 688, 230 a game (rounded, plus one).
            setup.issCalcIfI2(210)
            Assert.Equal("You need to shoot a total of 688 for the set", setup.lblIfI1.Text)
            Assert.Equal("You need to shoot a 230 each game", setup.lblIfI2.Text)
            Assert.Equal("It's possible to achieve that average!", setup.lblIfI3.Text)
            setup.issCalcIfI2(300)
            ' 300 over 9 games needs 2700 - 1202 = 1498 pins, about 499 a game, which is more than
            ' a perfect 300.
            Assert.Equal("It's NOT possible to achieve that average!", setup.lblIfI3.Text)
        End Sub))
    End Sub

    <Fact>
    Public Sub PracticeSessionKeepsItsGamesAndOpensWithThem()
        Assert.Empty(Answer(Sub()
            Dim frm As New frmPractice
            frm.issLoadData(0, 1)
            frm.txtDescription.Text = "Spare drill"
            frm.txtGames.Text = "2"
            Assert.True(frm.issSaveData())
            Score(frm.pnlGames, 150, 170)
            Assert.True(frm.issSaveData())
            ' Once the strips exist, the number of games can no longer be changed.
            Assert.False(frm.txtGames.Enabled)

            ' Open from the bowler's tree: the stored session shows its strips once the form loads.
            Dim iID As Integer = CInt(Lookup("tblPractices", "PracticeID", "Description='Spare drill'"))
            Dim frmOpen As New frmPractice
            frmOpen.issLoadData(iID, 1)
            Dim sShown As String = ""
            ' ShowDialog blocks, so Answer's second argument acts on the shown dialog. It reads
            ' the strips and then closes the dialog. The only title returned must be the form's
            ' own, meaning no other message box came up.
            Assert.Equal({frmOpen.Text}, Answer(Sub() frmOpen.ShowDialog(),
                   Sub(f)
                       ' Any disabled strip would add the text (disabled), so the expected "150
                       ' 170" also proves both strips open enabled.
                       sShown = String.Join(" ", Strips(frmOpen.pnlGames).Select(Function(g) g.txtScore.Text & If(g.Enabled, "", "(disabled)")))
                       f.Close()
                   End Sub))
            Assert.Equal("150 170", sShown)
            ' The reopened session rebuilds its series from the stored games: 150 + 170 = 320.
            Assert.Equal("320", frmOpen.txtSeries.Text)
        End Sub))
    End Sub

    <Fact>
    Public Sub TournamentDayWithItsGamesGivesTheSeriesAndAverage()
        Assert.Empty(Answer(Sub()
            Dim setup As New frmTourneySetup
            setup.issLoadData(0, 1)
            setup.Show()
            setup.txtName.Text = "City Open"
            setup.txtGamesPerSet.Text = "2"
            setup.btnSave.PerformClick()
            ' Add, as frmTourneySetup's button opens the day.
            Dim frmDay As New frmTourney
            ' The day is tied to the tournament just saved, for bowler 1, with the 2 games per set
            ' typed above.
            frmDay.issLoadData(0, CInt(setup.txtTournamentID.Text), 1, 2)
            frmDay.dtTourneyDate.Value = New Date(2024, 3, 2)
            Assert.True(frmDay.issSaveData())
            Score(frmDay.pnlGames, 245, 199)
            Assert.True(frmDay.issSaveData())

            setup.issLoadTourneyDays()
            ' The series is 245 + 199 = 444, and 444 / 2 gives the average of 222 checked below.
            Assert.Equal(New String() {Day(2024, 3, 2), "444", "245", "199"}, Row(setup.ListView1, 0).Take(4).ToArray)
            Assert.Equal("222", setup.txtCurAvg.Text)
        End Sub))
    End Sub

    ' The game strip of a new one-game practice.
    Private Shared Function NewStrip() As MireVan.frmGame
        Dim frm As New frmPractice
        ' The first argument 0 starts a new practice, as in the practice test above. Saving is
        ' what creates the single strip returned here.
        frm.issLoadData(0, 1)
        frm.txtGames.Text = "1"
        frm.issSaveData()
        Return Strips(frm.pnlGames)(0)
    End Function

    ' Balls typed into a practice game strip, one box after another, in the Extended style.
    Private Shared Function EnterGame() As MireVan.frmGame
        Dim g As MireVan.frmGame = NewStrip()
        g.rb3.Checked = True
        ' The boxes follow the order the balls are thrown. A strike frame has no second box, and
        ' the tenth frame uses txtF10, txtF11 and txtF12.
        Dim sBoxes() As TextBox = {g.txtF1, g.txtF2, g.txtF2a, g.txtF3, g.txtF3a, g.txtF4, g.txtF5, g.txtF6, g.txtF7, g.txtF7a, g.txtF8, g.txtF9, g.txtF10, g.txtF11, g.txtF12}
        ' The frames are X, 7 3, 9 -, X, X, X, 8 1, X, X, and a tenth of 9 1 X. The 3 after the 7
        ' and the 1 after the 9 are spares, so the strip turns them into "/".
        Dim sBalls() As String = {"X", "7", "3", "9", "-", "X", "X", "X", "8", "1", "X", "X", "9", "1", "X"}
        For i As Integer = 0 To sBoxes.Length - 1
            sBoxes(i).Text = sBalls(i)
        Next
        ' Pin 7 left standing in frame 3.
        g.issPinLabelClicked(g.lbl7x3, EventArgs.Empty)
        Return g
    End Function

    <Fact>
    Public Sub GameStripScoresFrameByFrameTenthIncludedAndPrintsIt()
        Assert.Empty(Answer(Sub()
            Dim g As MireVan.frmGame = EnterGame()
            Assert.Equal("/", g.txtF2a.Text)
            Assert.Equal("/", g.txtF11.Text)
            ' Worked through: frame 1 is 10 + 7 + 3 = 20, frame 2 is a spare plus 9 = 19 (39),
            ' frame 3 is 9 (48), and frame 4 is three strikes, 30 (78). Frame 5 is 10 + 10 + 8
            ' (106), frame 6 is 10 + 8 + 1 (125), frame 7 is 9 (134), frame 8 is 10 + 10 + 9
            ' (163), frame 9 is 10 + 9 + 1 (183), and the tenth is 20 (203).
            Assert.Equal(New String() {"20", "39", "48", "78", "106", "125", "134", "163", "183", "203"},
                         {g.txtF1s, g.txtF2s, g.txtF3s, g.txtF4s, g.txtF5s, g.txtF6s, g.txtF7s, g.txtF8s, g.txtF9s, g.txtF10s}.Select(Function(t) t.Text).ToArray)
            Assert.Equal("203", g.txtScore.Text)
            Assert.Equal("3 pin: 0%", g.lbl3Perc.Text)
            ' Pin 7 was left standing in 1 of the 10 frames, which gives 10%. No frame recorded
            ' pin 3 left standing, which gives 0%.
            Assert.Equal("7 pin: 10%", g.lbl7Perc.Text)
            Dim iGameID As Integer = g.issSaveGame()

            ' Print: the game report is made from the frames clsGameData scores.
            Dim myGameData As New clsGameData
            myGameData.issLoadData(iGameID)
            Dim sFile As String = Path.GetTempFileName
            Dim w As New StreamWriter(sFile)
            basReportGen.issPrintGameWithOutHeader(w, iGameID, myGameData)
            w.Close()
            Dim sReport As String = File.ReadAllText(sFile)
            Assert.Contains("Game 1:  203", sReport)
            ' The tenth frame prints its three balls: 9, a spare and a strike.
            Assert.Contains("<TD align=center>9 / X</TD>", sReport)
            Assert.Contains("<TD align=center>183</TD>", sReport)
            Assert.Equal("203", CStr(Lookup("tblGames", "Score", "GameID=" & iGameID)))
            ' Frame 3's stored missed pins are the value the click on pin 7's label produced.
            Assert.Equal("64", CStr(Lookup("tblFrames", "Ball1PinsMissed", "FrameNo=3 AND GameID=" & iGameID)))
        End Sub))
    End Sub

    <Fact>
    Public Sub GameStripRejectsBallsThatCannotBeAndClampsTheScore()
        Assert.Empty(Answer(Sub()
            Dim g As MireVan.frmGame = NewStrip()
            g.txtF1.Text = "6"
            g.txtF1a.Text = "5"
            ' 6 + 5 would knock down 11 pins, more than the 10 in a frame, so the second ball is
            ' cleared.
            Assert.Equal("", g.txtF1a.Text)
            g.txtF1a.Text = "4"
            ' 6 + 4 clears all 10 pins, so the second ball is shown as a spare.
            Assert.Equal("/", g.txtF1a.Text)
            ' An emptied first ball is stored empty, and a second ball waits for its first.
            g.txtF1.Text = ""
            Assert.Equal("", g.myGame.Frame1Ball1)
            g.txtF3a.Text = "5"
            Assert.Equal("", g.txtF3a.Text)
            g.txtF2.Text = "a"
            Assert.Equal("", g.txtF2.Text)
            ' A strike locks the frame's second box.
            g.txtF2.Text = "X"
            Assert.True(g.txtF2a.ReadOnly)
            ' An open tenth frame locks its third ball.
            g.txtF10.Text = "7"
            g.txtF11.Text = "2"
            Assert.True(g.txtF12.ReadOnly)
            g.txtScore.Text = "350"
            ' A typed score above 300, a perfect game, is cut down to 300.
            Assert.Equal("300", g.txtScore.Text)
        End Sub))
    End Sub

    <Fact>
    Public Sub FrameScoresWaitForTheirBonusBalls()
        Assert.Empty(Answer(Sub()
            Dim myGame As New MireVan.clsGame
            myGame.Frame1Ball1 = "X"
            ' A strike's frame score stays empty until both of its bonus balls are known.
            Assert.Equal("", myGame.issGetFrameScore(1))
            myGame.Frame2Ball1 = "X"
            Assert.Equal("", myGame.issGetFrameScore(1))
            myGame.Frame3Ball1 = "4"
            ' The frame scores 10 + 10 + 4 = 24 once the third ball is in.
            Assert.Equal("24", myGame.issGetFrameScore(1))
            ' Frame 9's strike takes the tenth frame's first two balls; an open tenth ignores a third.
            ' Frame 9's strike takes the tenth frame's first two balls; the tenth then waits for its third.
            myGame.Frame9Ball1 = "X"
            myGame.Frame10Ball1 = "X"
            Assert.Equal("", myGame.issGetFrameScore(9))
            myGame.Frame10Ball2 = "5"
            ' Frame 9 scores 10 + 10 + 5 = 25 from the tenth frame's first two balls.
            Assert.Equal("25", myGame.issGetFrameScore(9))
            Assert.Equal("", myGame.issGet10thFrameScore())
            myGame.Frame10Ball3 = "-"
            Assert.Equal("40", myGame.issGet10thFrameScore())
        End Sub))
    End Sub

End Class
