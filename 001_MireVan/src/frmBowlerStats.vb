' Shows one bowler's profile, ball list and scoring statistics on a form, and writes the same
' figures out as an HTML page. issLoadBowlerInfo is the entry point: it stores the bowler ID in
' giBowlerID, then fills the profile labels, the ball combo and the pin-miss list. fProc is set
' during that load so the ball combo's change event stays quiet. The Practice, League and
' Tournament check boxes and the score-threshold combo all re-run that full load, so the labels
' and ListView1 track the current filter. issPrintBowlerStats reads the labels back and flips the
' check boxes so the change events refill ListView1 once per category before it copies the list
' into the report.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmBowlerStats
    ''' <summary>
    ''' True only while issLoadBowlerInfo runs; cboSelectBall_SelectedValueChanged checks it, so
    ''' binding the ball table, which raises the value-changed event, does not load ball details
    ''' partway through a reload.
    ''' </summary>
    Dim fProc As Boolean = False
    ''' <summary>
    ''' Bowler currently shown. issLoadBalls and the report queries read this field rather than a
    ''' parameter, and the event handlers pass it back into issLoadBowlerInfo. It stays 0 until
    ''' issLoadBowlerInfo is first called.
    ''' </summary>
    Dim giBowlerID As Integer

    ''' <summary>
    ''' The designer controls must exist before issLoadScores adds items to cboScore. Nothing
    ''' bowler-specific is loaded here; that waits for issLoadBowlerInfo.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        issLoadScores()
    End Sub

    ''' <summary>
    ''' Fills cboScore with every whole score from 1 to 300, the range a game can reach. The chosen
    ''' entry becomes the threshold issLoadPinCounts compares each game against. Clearing first
    ''' keeps a second call from duplicating entries.
    ''' </summary>
    Public Sub issLoadScores()
        Dim i As Integer

        cboScore.Items.Clear()
        For i = 1 To 300
            cboScore.Items.Add(i)
        Next

    End Sub

    ''' <summary>
    ''' Order matters here. giBowlerID is set before issLoadBalls because that method queries by the
    ''' field. The address is loaded before the pin counts because issLoadPinCounts compares scores
    ''' with lblStartAvg.Text, which issLoadAddressInfo fills.
    ''' </summary>
    Public Sub issLoadBowlerInfo(ByVal iBowlerID As Integer)
        fProc = True
        giBowlerID = iBowlerID
        issLoadAddressInfo(iBowlerID)
        issLoadBalls(iBowlerID)
        ' The three check boxes choose which game sources feed the statistics. Reading them here
        ' is what lets their change handlers simply re-run this whole method.
        issLoadPinCounts(iBowlerID, chkP.Checked, chkL.Checked, chkT.Checked)
        fProc = False
    End Sub

    ''' <summary>
    ''' Copies the first tblBowlers row for the ID into the profile labels. With no row, the labels
    ''' keep whatever the previous bowler left. Errors are shown in a message box and swallowed, so
    ''' callers carry on with whatever was filled.
    ''' </summary>
    Public Sub issLoadAddressInfo(ByVal iBowlerID As Integer)
        Dim da As OleDb.OleDbDataAdapter
        Dim dt As DataTable
        Dim dr As DataRow

        Try
            da = New OleDb.OleDbDataAdapter("SELECT * FROM tblBowlers WHERE BowlerID=" & _
                iBowlerID, myApp.myCn)
            dt = New DataTable
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)

                lblRealName.Text = clsUtilities.nz(dr("BowlerName"), "")
                lblNickName.Text = clsUtilities.nz(dr("NickName"), "")
                lblAddress.Text = clsUtilities.nz(dr("Address"), "")
                ' Joins the parts as "City, State" followed by two spaces and the zip. With all
                ' three empty, only the comma and spaces remain.
                lblCSZ.Text = clsUtilities.nz(dr("City"), "") & ", " & clsUtilities.nz(dr("State"), "") & _
                        "  " & clsUtilities.nz(dr("Zip"), "")
                lblEmail.Text = clsUtilities.nz(dr("Email"), "")
                lblPhone.Text = clsUtilities.nz(dr("Phone"), "")
                lblCert.Text = clsUtilities.nz(dr("CertificationNumber"), "")
                ' lblStartAvg is more than display: issLoadPinCounts and issPrintBowlerStats read
                ' its text back as the starting-average threshold.
                lblStartAvg.Text = clsUtilities.nz(dr("Average"), 0)
                lblHand.Text = clsUtilities.nz(dr("Hand"), "0")
                lblSkill.Text = clsUtilities.nz(dr("Skill"), "0")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the bowler's balls to cboSelectBall and names the one used in the most games. The
    ''' query filters on giBowlerID, so the field must already hold this bowler, as
    ''' issLoadBowlerInfo arranges.
    ''' </summary>
    Public Sub issLoadBalls(ByVal iBowlerID As Integer)
        Dim da As OleDb.OleDbDataAdapter
        Dim dt As DataTable
        Dim dr As DataRow
        Dim iBallID As Integer
        Dim iBallCount As Integer
        Dim iMax As Integer

        Try
            da = New OleDb.OleDbDataAdapter("SELECT BowlerBallID, Model FROM tblBowlerBalls WHERE BowlerID=" & _
                    giBowlerID, myApp.myCn)
            dt = New DataTable
            da.Fill(dt)

            lblNoBalls.Text = dt.Rows.Count
            ' Setting DataSource raises SelectedValueChanged. fProc, set by issLoadBowlerInfo,
            ' keeps that handler from loading ball details during the bind.
            cboSelectBall.DataSource = dt
            cboSelectBall.DisplayMember = "Model"
            cboSelectBall.ValueMember = "BowlerBallID"

            ' For each ball, games are counted through three joins (practice, league, tournament).
            ' Each join is a separate issDlookup Count, and the three results are added together.
            For Each dr In dt.Rows
                iBallCount = 0

                iBallCount += clsUtilities.nz(clsUtilities.issDlookup("tblPractices INNER JOIN tblGames ON tblPractices.PracticeID=tblGames.PracticeID", "Count(GameNo)", _
                        "BowlerID=" & giBowlerID & " AND  BallID=" & dr("BowlerBallID"), myApp.myCn), "0")
                iBallCount += clsUtilities.nz(clsUtilities.issDlookup("(tblLeagues INNER JOIN tblLeagueDays ON tblLeagues.LeagueID = tblLeagueDays.LeagueID) INNER JOIN tblGames ON tblLeagueDays.LeagueDayID = tblGames.LeagueID", "Count(GameNo)", _
                        "BowlerID=" & giBowlerID & " AND  BallID=" & dr("BowlerBallID"), myApp.myCn), "0")
                iBallCount += clsUtilities.nz(clsUtilities.issDlookup("(tblTournaments INNER JOIN tblTournamentDays ON tblTournaments.TournamentID = tblTournamentDays.TournamentID) INNER JOIN tblGames ON tblTournamentDays.TournamentDayID = tblGames.TournamentID", "Count(GameNo)", _
                        "BowlerID=" & giBowlerID & " AND  BallID=" & dr("BowlerBallID"), myApp.myCn), "0")

                ' Because of >=, ties go to the later row, and since iMax starts at 0 a ball with
                ' no games can still win. Counts 4, 7, 7 pick the third ball; counts 0, 0 pick the
                ' second.
                If iBallCount >= iMax Then
                    iMax = iBallCount
                    iBallID = dr("BowlerBallID")
                End If
            Next

            ' iBallID stays 0 when the bowler has no balls, so both lookups then ask for
            ' BowlerBallID=0.
            lblMostModel.Text = clsUtilities.nz(clsUtilities.issDlookup("tblBowlerBalls", "Model", _
                    "BowlerBallID=" & iBallID, myApp.myCn), "")
            lblMostManuf.Text = clsUtilities.nz(clsUtilities.issDlookup("tblBowlerBalls", "Manufacturer", _
                    "BowlerBallID=" & iBallID, myApp.myCn), "")

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the detail labels for one ball. The combo's value-changed handler calls this with the
    ''' selected BowlerBallID.
    ''' </summary>
    Public Sub issLoadBallInfo(ByVal iBallID As Integer)
        Dim da As OleDb.OleDbDataAdapter
        Dim dt As DataTable
        Dim dr As DataRow

        Try
            da = New OleDb.OleDbDataAdapter("SELECT * FROM tblBowlerBalls WHERE BowlerBallID=" & _
                        iBallID, myApp.myCn)
            dt = New DataTable
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
                lblManufacturer.Text = clsUtilities.nz(dr("Manufacturer"), "")
                lblModelName.Text = clsUtilities.nz(dr("Model"), "")
                lblColor.Text = clsUtilities.nz(dr("Color"), "")
                lblWeight.Text = clsUtilities.nz(dr("Weight"), "")
                lblFingerType.Text = clsUtilities.nz(dr("FingerType"), "")
                lblSerial.Text = clsUtilities.nz(dr("SerialNumber"), "")
                lblDateDrilled.Text = clsUtilities.nz(dr("DateDrilled"), "")
                lblDrillersName.Text = clsUtilities.nz(dr("DrillerName"), "")
                lblBallPrice.Text = clsUtilities.nz(dr("BallCost"), "")
                lblDrillingCost.Text = clsUtilities.nz(dr("DrillingCost"), "")
                lblPurchased.Text = clsUtilities.nz(dr("PurchasedAt"), "")
            Else
                lblManufacturer.Text = ""
                lblModelName.Text = ""
                lblColor.Text = ""
                lblWeight.Text = ""
                lblFingerType.Text = ""
                lblSerial.Text = ""
                lblDateDrilled.Text = ""
                lblDrillersName.Text = ""
                lblBallPrice.Text = ""
                lblDrillingCost.Text = ""
                lblPurchased.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Appends game rows from each selected source into one DataTable, since each Fill adds to the
    ''' same table. From those rows it derives the game count, high and low game, average, threshold
    ''' tallies and per-pin misses. With no source selected, the table is empty and the counts come
    ''' out 0.
    ''' </summary>
    Public Sub issLoadPinCounts(ByVal iBowlerID As Integer, ByVal fPractice As Boolean, ByVal fLeague As Boolean, ByVal fTourney As Boolean)
        Dim daPractice As OleDb.OleDbDataAdapter
        Dim daLeague As OleDb.OleDbDataAdapter
        Dim daTourney As OleDb.OleDbDataAdapter
        Dim dt As DataTable
        Dim dr As DataRow
        Dim i As Integer
        ' arPins(10) has 11 slots (0 to 10). Only slots 0 to 9, pins 1 to 10, are filled and
        ' shown.
        Dim arPins(10) As Integer
        Dim iCount As Integer
        Dim iMaxScore As Integer
        Dim iMinScore As Integer
        Dim iTotalScore As Integer
        Dim iHandicapCt As Integer
        Dim iTotalCt As Integer
        Dim iStartAvgCt As Integer
        Dim iScoreAvgCt As Integer

        Try
            iCount = 0
            dt = New DataTable
            i = 0
            iMaxScore = 0
            ' Starts at 400, above the highest score a game can have, so the first game replaces
            ' it. The check after the loop relies on that.
            iMinScore = 400
            iTotalScore = 0
            iHandicapCt = 0
            iStartAvgCt = 0
            iScoreAvgCt = 0

            If fPractice Then
                daPractice = New OleDb.OleDbDataAdapter("SELECT tblGames.*, WantedAvg FROM " & _
                        " tblPractices INNER JOIN tblGames ON tblPractices.PracticeID = tblGames.PracticeID" & _
                        " WHERE BowlerID=" & iBowlerID, myApp.myCn)
                daPractice.Fill(dt)
            End If

            If fLeague Then
                'get all leagues
                daLeague = New OleDb.OleDbDataAdapter("SELECT tblGames.*, WantedAvg FROM  " & _
                                " (tblLeagues INNER JOIN tblLeagueDays ON tblLeagues.LeagueID =" & _
                                " tblLeagueDays.LeagueID) INNER JOIN tblGames ON tblLeagueDays.LeagueDayID = tblGames.LeagueID" & _
                                " WHERE BowlerID=" & iBowlerID, myApp.myCn)
                daLeague.Fill(dt)
            End If
            If fTourney Then
                'get all tournaments
                daTourney = New OleDb.OleDbDataAdapter("SELECT tblGames.*, WantedAvg FROM " & _
                                " tblTournaments INNER JOIN (tblTournamentDays INNER JOIN" & _
                                " tblGames ON tblTournamentDays.TournamentDayID =" & _
                                " tblGames.TournamentID) ON tblTournaments.TournamentID =" & _
                                " tblTournamentDays.TournamentID" & _
                                " WHERE BowlerID=" & iBowlerID, myApp.myCn)
                daTourney.Fill(dt)
            End If

            ' lblMissedPinGames is reset to 0, and each row's += adds 1 numerically to the label
            ' text, so it ends equal to the row count.
            lblNumberGames.Text = dt.Rows.Count
            lblMissedPinGames.Text = 0
            For Each dr In dt.Rows
                lblMissedPinGames.Text += 1
                ' issGetPinCount adds this game's misses into the same array and returns it, so
                ' arPins accumulates over all games.
                arPins = issGetPinCount(dr("GameID"), arPins)

                If dr("Score") > iMaxScore Then
                    iMaxScore = dr("Score")
                End If
                If dr("Score") < iMinScore Then
                    iMinScore = dr("Score")
                End If
                iTotalScore += dr("Score")
                ' Three separate tallies: against the row's own WantedAvg, the starting average
                ' label, and the score picked in cboScore. Each counts games at or above its
                ' threshold, because the threshold sits on the left of <=.
                If dr("WantedAvg") <= dr("Score") Then
                    iHandicapCt += 1
                End If
                If clsUtilities.ez(lblStartAvg.Text, "0") <= dr("Score") Then
                    iStartAvgCt += 1
                End If
                If clsUtilities.ez(cboScore.Text, "0") <= dr("Score") Then
                    iScoreAvgCt += 1
                End If
            Next

            lblGamesOverAvg.Text = iStartAvgCt
            lblGamesOverGoal.Text = iHandicapCt
            lblGamesOverUser.Text = iScoreAvgCt
            lblHighGame.Text = iMaxScore
            ' The low-game label shows the lowest score found, or 0 when no game was found.
            If iMinScore <= 300 Then
                lblLowGame.Text = iMinScore
            Else
                lblLowGame.Text = 0
            End If
            ' Total score over game count: games of 180, 200 and 220 give 600 / 3 = 200.00.
            lblTotalAvg.Text = Format(clsUtilities.issSafeDivide(iTotalScore, dt.Rows.Count), "0.00")
            ' Now load list....the simple minded approach
            For i = 0 To 9
                ' ListView1 must already hold ten rows with two subitems each. Row i gets the miss
                ' count and miss rate for pin i+1.
                ListView1.Items(i).SubItems(1).Text = arPins(i)
                ' The rate divides misses by games × 10, treating each game as ten chances at the
                ' pin. Pin 7 missed 3 times over 2 games gives 3 / 20 × 100 = 15.00.
                ListView1.Items(i).SubItems(2).Text = Format(clsUtilities.issSafeDivide(arPins(i), (dt.Rows.Count * 10)) * 100, "0.00")
            Next

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one game's first-ball misses from tblFrames into the passed array in place, then
    ''' returns that same array. On an exception it shows the message and ends with no Return, so
    ''' the caller gets Nothing.
    ''' </summary>
    Public Function issGetPinCount(ByVal iGameID As Integer, ByVal arPins As Integer()) As Array
        Dim dt As DataTable
        Dim dr As DataRow
        Dim i As Integer
        Dim bMiss As Boolean

        Try
            ' no need to initialize to 0 because we add and VB initializes to 0
            dt = csiGetDataTable("SELECT * FROM tblFrames WHERE GameID=" & _
                    iGameID, myApp.myCn)

            For Each dr In dt.Rows
                For i = 1 To 10
                    ' realize we are look through as an array 0-9 not 1-10
                    bMiss = ((2 ^ (i - 1)) And (clsUtilities.nz(dr("Ball1PinsMissed"), "0"))) <> 0
                    If bMiss Then
                        arPins(i - 1) += 1
                    End If
                Next
            Next
            Return arPins

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Counts pins from a comma list of 1-based pin numbers into arPins: "1,3,10" adds one at
    ''' indices 0, 2 and 9. Non-numeric pieces such as an empty string are skipped. A number outside
    ''' the array throws, lands in the catch, and the function returns Nothing.
    ''' </summary>
    Public Function issSplitPins(ByVal sBuffer As String, ByVal arPins As Integer()) As Array
        Dim sArr() As String
        Dim s As String

        Try
            sArr = sBuffer.Split(",")
            For Each s In sArr
                If IsNumeric(s) Then
                    arPins(CInt(s) - 1) += 1
                End If
            Next
            Return arPins

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Panel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel5.Paint

    End Sub

    Private Sub cboSelectBall_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSelectBall.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Acts only when fProc is False, so ball details load on a user selection and not while
    ''' issLoadBalls rebinds the combo.
    ''' </summary>
    Private Sub cboSelectBall_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSelectBall.SelectedValueChanged
        If Not fProc Then
            issLoadBallInfo(cboSelectBall.SelectedValue)
        End If
    End Sub

    ''' <summary>
    ''' Changing any of the three source boxes reruns the whole bowler load, not just the pin
    ''' counts. issPrintBowlerStats depends on this to refill ListView1.
    ''' </summary>
    Private Sub chkP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP.CheckedChanged
        issLoadBowlerInfo(giBowlerID)
    End Sub

    Private Sub chkL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkL.CheckedChanged
        issLoadBowlerInfo(giBowlerID)
    End Sub

    Private Sub chkT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkT.CheckedChanged
        issLoadBowlerInfo(giBowlerID)
    End Sub

    Private Sub cboScore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboScore.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' A new threshold likewise reruns the full load, so the games-over-user count is redone for
    ''' the chosen score.
    ''' </summary>
    Private Sub cboScore_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboScore.SelectedValueChanged
        issLoadBowlerInfo(giBowlerID)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        issPrintBowlerStats()
    End Sub

    ''' <summary>
    ''' Writes Report.htm in the startup folder and opens it. Profile values are read from the
    ''' labels, so issLoadBowlerInfo must have run first. Money and game figures are queried fresh
    ''' by giBowlerID. The pin tables come from ListView1 after toggling the check boxes.
    ''' </summary>
    Public Sub issPrintBowlerStats()
        Dim dStream As System.IO.StreamWriter
        Dim dAdapter As OleDb.OleDbDataAdapter
        Dim dt As DataTable
        Dim dr As DataRow
        Dim i, j As Integer
        Dim iInnerCt As Integer
        Dim iInnerTotal As Integer
        Dim iInnerMax As Integer
        Dim iInnerMin As Integer
        Dim iInnerStartAvg As Integer
        Dim iInnerHandicap As Integer
        Dim iInnerGoal As Integer
        Dim lTotalMoneySpent, lTotalMoneyWon, lTotalMoney As Double
        Dim lTourEntrySpent, lTourEntryWon As Double
        Dim lTourBracketSpent, lTourBracketWon As Double
        Dim lTourSidePotSpent, lTourSidePotWon As Double
        Dim lLeagueEntrySpent, lLeagueEntryWon As Double
        Dim lLeagueBracketSpent, lLeagueBracketWon As Double
        Dim lLeagueSidePotSpent, lLeagueSidePotWon As Double
        Dim lInnerMoneySpent, lInnerMoneyWon, lInnerMoney As Double
        Dim li As ListViewItem
        Dim iOverallGameCt As Integer
        Dim iOverallTotal As Integer
        Dim iOverallStartAvg As Integer
        Dim iOverallGoal As Integer
        Dim iOverall200 As Integer
        Dim iOverallMax As Integer
        Dim iOverallMin As Integer
        ' The current filter states are saved so the Finally block can put them back after the pin
        ' section overwrites them.
        Dim fSaveP As Boolean = chkP.Checked
        Dim fSaveL As Boolean = chkL.Checked
        Dim fSaveT As Boolean = chkT.Checked

        ' Use reporting...new requirement is to post to web for viewing :(
        Try
            ' Opening the writer this way replaces any earlier report at the same path.
            dStream = New System.IO.StreamWriter(Application.StartupPath & "\Report.htm")

            With dStream
                .WriteLine("<html>")
                .WriteLine("<head>")
                .WriteLine("<meta http-equiv= Content-Type  content= text/html; charset=iso-8859-1 >")
                .WriteLine("<meta name= Author  content= John Sample >")
                .WriteLine("<meta name= GENERATOR  content= Mirevan 2008 [Jane Sample] Reports >")
                .WriteLine("<title>Mirevan Pro User Detail Report</title>")
                .WriteLine("</head>")
                .WriteLine("<body text=#000000 bgcolor=#FFFFFF link=#0000FF vlink=#0000FF alink=#0000FF>")
                .WriteLine("<center><b><font size=+4 color= #000000 >User Detail Report</font></b></center>")
                .WriteLine("<center><table border= 0 cellspacing= 25 >")
                .WriteLine("<tr><td>")
                .WriteLine("<center><font size=+2 color= #000000 >General Information</font>")
                .WriteLine("<br>Real Name: <font color= #000000 >" & lblRealName.Text & "</font>")
                .WriteLine("<br>Nick Name: <font color= #000000 >" & lblNickName.Text & "</font>")
                .WriteLine("<br>Address: <font color= #000000 >" & lblAddress.Text & "</font>")
                .WriteLine("<br><font color= #000000 >" & lblCSZ.Text & "</font>")
                .WriteLine("<br>Email: <font color= #000000 >" & lblEmail.Text & "</font>")
                .WriteLine("<br>Starting Average: <font color= #000000 >" & lblStartAvg.Text & "</font>")
                .WriteLine("<br>Bowling Hand: <font color= #000000 >" & lblHand.Text & "</font>")
                .WriteLine("<br>Skill Rating: <font color= #000000 >" & lblSkill.Text & "</font>")
                .WriteLine("<br>Certification #: <font color= #000000 >" & lblCert.Text & "</font></center>")
                .WriteLine("</td>")
                .WriteLine("<td>")
                .WriteLine("<center><font size=+2 color= #000000 >Overall Money</font></center>")
                .WriteLine("<center><table border= 1 cellspacing= 1 >")
                .WriteLine("<tr>")
                .WriteLine("<th><font color= #000000 ></font></th>")
                .WriteLine("<th><font color= #000000 >Spent</font></th>")
                .WriteLine("<th><font color= #000000 >Won</font></th>")
                .WriteLine("</tr>")
                .WriteLine("<tr>")
                .WriteLine("<td><center>Entry Fee:</center></td>")

                ' Overall Money
                lTourEntrySpent = 0
                lTourEntryWon = 0
                lTourBracketSpent = 0
                lTourBracketWon = 0
                lTourSidePotSpent = 0
                lTourSidePotWon = 0
                lLeagueEntrySpent = 0
                lLeagueEntryWon = 0
                lLeagueBracketSpent = 0
                lLeagueBracketWon = 0
                lLeagueSidePotSpent = 0
                lLeagueSidePotWon = 0

                ' Twelve sums are fetched, six for leagues and six for tournaments, each by its
                ' own issDlookup. League and tournament figures are added per row below: a league
                ' entry of 60 plus a tournament entry of 40 prints $100. Practice carries no
                ' money.
                lLeagueEntrySpent += clsUtilities.nz(clsUtilities.issDlookup("tblLeagueDays INNER JOIN tblLeagues ON tblLeagueDays.LeagueID=tblLeagues.LeagueID", "Sum(EntryFeeCost)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lLeagueEntryWon += clsUtilities.nz(clsUtilities.issDlookup("tblLeagueDays INNER JOIN tblLeagues ON tblLeagueDays.LeagueID=tblLeagues.LeagueID", "Sum(EntryFeeWon)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lLeagueBracketSpent += clsUtilities.nz(clsUtilities.issDlookup("tblLeagueDays INNER JOIN tblLeagues ON tblLeagueDays.LeagueID=tblLeagues.LeagueID", "Sum(BracketsCost)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lLeagueBracketWon += clsUtilities.nz(clsUtilities.issDlookup("tblLeagueDays INNER JOIN tblLeagues ON tblLeagueDays.LeagueID=tblLeagues.LeagueID", "Sum(BracketsWon)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lLeagueSidePotSpent += clsUtilities.nz(clsUtilities.issDlookup("tblLeagueDays INNER JOIN tblLeagues ON tblLeagueDays.LeagueID=tblLeagues.LeagueID", "Sum(SidePotsCost)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lLeagueSidePotWon += clsUtilities.nz(clsUtilities.issDlookup("tblLeagueDays INNER JOIN tblLeagues ON tblLeagueDays.LeagueID=tblLeagues.LeagueID", "Sum(SidePotsWon)", "BowlerID=" & giBowlerID, myApp.myCn), "0")

                lTourEntrySpent += clsUtilities.nz(clsUtilities.issDlookup("tblTournamentDays INNER JOIN tblTournaments ON tblTournamentDays.TournamentID=tblTournaments.TournamentID", "Sum(EntryFeeCost)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lTourEntryWon += clsUtilities.nz(clsUtilities.issDlookup("tblTournamentDays INNER JOIN tblTournaments ON tblTournamentDays.TournamentID=tblTournaments.TournamentID", "Sum(EntryFeeWon)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lTourBracketSpent += clsUtilities.nz(clsUtilities.issDlookup("tblTournamentDays INNER JOIN tblTournaments ON tblTournamentDays.TournamentID=tblTournaments.TournamentID", "Sum(BracketsCost)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lTourBracketWon += clsUtilities.nz(clsUtilities.issDlookup("tblTournamentDays INNER JOIN tblTournaments ON tblTournamentDays.TournamentID=tblTournaments.TournamentID", "Sum(BracketsWon)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lTourSidePotSpent += clsUtilities.nz(clsUtilities.issDlookup("tblTournamentDays INNER JOIN tblTournaments ON tblTournamentDays.TournamentID=tblTournaments.TournamentID", "Sum(SidePotsCost)", "BowlerID=" & giBowlerID, myApp.myCn), "0")
                lTourSidePotWon += clsUtilities.nz(clsUtilities.issDlookup("tblTournamentDays INNER JOIN tblTournaments ON tblTournamentDays.TournamentID=tblTournaments.TournamentID", "Sum(SidePotsWon)", "BowlerID=" & giBowlerID, myApp.myCn), "0")

                ' "$#,##0" shows whole dollars with a thousands separator.
                .WriteLine("<td><center>" & Format(lLeagueEntrySpent + lTourEntrySpent, "$#,##0") & "</center></td>")
                .WriteLine("<td><center>" & Format(lLeagueEntryWon + lTourEntryWon, "$#,##0") & "</center></td>")
                .WriteLine("</tr>")
                ' money in the brackets
                .WriteLine("<tr>")
                .WriteLine("<td><center>Brackets:</center></td>")
                .WriteLine("<td><center>" & Format(lLeagueBracketSpent + lTourBracketSpent, "$#,##0") & "</center></td>")
                .WriteLine("<td><center>" & Format(lLeagueBracketWon + lTourBracketWon, "$#,##0") & "</center></td>")
                .WriteLine("</tr>")
                ' money in the sidepots
                .WriteLine("<tr>")
                .WriteLine("<td><center>SidePots:</center></td>")
                .WriteLine("<td><center>" & Format(lLeagueSidePotSpent + lTourSidePotSpent, "$#,##0") & "</center></td>")
                .WriteLine("<td><center>" & Format(lLeagueSidePotWon + lTourSidePotWon, "$#,##0") & " </center></td>")
                .WriteLine("</tr>")
                ' totals
                .WriteLine("<tr>")
                .WriteLine("<td><center>Total:</center></td>")
                ' The totals row adds all six spent amounts in one cell and all six won amounts in
                ' the other.
                .WriteLine("<td><center>" & Format(lLeagueEntrySpent + lLeagueBracketSpent + lLeagueSidePotSpent + _
                                    lTourEntrySpent + lTourBracketSpent + lTourSidePotSpent, "$#,##0") & "</center></td>")
                .WriteLine("<td><center>" & Format(lLeagueEntryWon + lLeagueBracketWon + lLeagueSidePotWon + _
                                    lTourEntryWon + lTourBracketWon + lTourSidePotWon, "$#,##0") & "</center></td>")
                .WriteLine("</tr>")
                .WriteLine("</table></center>")
                .WriteLine("</td>")
                .WriteLine("<td>")
                .WriteLine("</td></tr>")
                .WriteLine("</table></center></p>")
                ' Get extended information 4 cells across
                .WriteLine("<p><center><font size=+2 color= #000000 >Extended Information</font>")
                .WriteLine("<center><table border= 0 cellspacing= 1 >")
                .WriteLine("<tr>")
                .WriteLine("<th><font color= #000000 >Tournament</font></th>")
                .WriteLine("<th><font color= #000000 >League</font></th>")
                .WriteLine("<th><font color= #000000 >Practice</font></th>")
                .WriteLine("<th><font color= #000000 >All</font></th>")
                .WriteLine("</tr>")
                .WriteLine("<tr>")

                ' set all over going
                iOverallTotal = 0
                iOverallGameCt = 0
                iOverallMax = 0
                iOverallMin = 300
                iOverallStartAvg = 0
                iOverallGoal = 0
                iOverall200 = 0
                lTotalMoney = 0
                lTotalMoneySpent = 0
                lTotalMoneyWon = 0
                j = 0

                ' Columns are written in header order: j=1 tournament, 2 league, 3 practice. Each
                ' pass runs its own Score/WantedAvg query and fills one cell, while the iOverall
                ' counters keep running for the All column written after the loop.
                For j = 1 To 3
                    ' reinitialize innerloop data   
                    iInnerTotal = 0
                    iInnerCt = 0
                    iInnerMax = 0
                    ' The per-category minimum starts at 300 and the maximum at 0, so a category
                    ' with no games prints 300 as its low game and 0 as its high game.
                    iInnerMin = 300
                    iInnerStartAvg = 0
                    iInnerGoal = 0
                    iInnerHandicap = 0

                    ' compute overall data
                    lInnerMoney = 0
                    lInnerMoneySpent = 0
                    lInnerMoneyWon = 0

                    Select Case j
                        Case 1
                            ' Tournament money reuses the sums already fetched above rather than
                            ' querying again.
                            dAdapter = New OleDb.OleDbDataAdapter("SELECT Score, WantedAvg FROM (tblTournaments INNER JOIN tblTournamentDays ON tblTournaments.TournamentID = tblTournamentDays.TournamentID) INNER JOIN tblGames ON tblTournamentDays.TournamentDayID = tblGames.TournamentID WHERE BowlerID=" & giBowlerID, myApp.myCn)
                            ' need to compute tourney money
                            lInnerMoneySpent = lTourEntrySpent + lTourBracketSpent + lTourSidePotSpent
                            lTotalMoneySpent += lInnerMoneySpent
                            lInnerMoneyWon = lTourEntryWon + lTourBracketWon + lTourSidePotWon
                            lTotalMoneyWon += lInnerMoneyWon
                        Case 2
                            dAdapter = New OleDb.OleDbDataAdapter("SELECT Score, WantedAvg FROM (tblLeagues INNER JOIN tblLeagueDays ON tblLeagues.LeagueID = tblLeagueDays.LeagueID) INNER JOIN tblGames ON tblLeagueDays.LeagueDayID = tblGames.LeagueID WHERE BowlerID=" & giBowlerID, myApp.myCn)
                            ' compute league money
                            lInnerMoneySpent = lLeagueEntrySpent + lLeagueBracketSpent + lLeagueSidePotSpent
                            lTotalMoneySpent += lInnerMoneySpent
                            lInnerMoneyWon = lLeagueEntryWon + lLeagueBracketWon + lLeagueSidePotWon
                            lTotalMoneyWon += lInnerMoneyWon
                        Case 3
                            ' Practice leaves the money values at the zeros set before the Select.
                            dAdapter = New OleDb.OleDbDataAdapter("SELECT Score, WantedAvg FROM tblPractices INNER JOIN tblGames ON tblPractices.PracticeID = tblGames.PracticeID WHERE BowlerID=" & giBowlerID, myApp.myCn)
                            ' no money is tracked for practice
                    End Select

                    ' load data structure
                    dt = New DataTable
                    dAdapter.Fill(dt)

                    For Each dr In dt.Rows
                        iInnerCt += 1
                        iOverallGameCt += 1

                        iInnerTotal += dr("Score")
                        iOverallTotal += dr("Score")
                        If dr("Score") > iInnerMax Then
                            iInnerMax = dr("Score")

                            ' The overall maximum is checked only when a category maximum rises.
                            ' That is enough, because the overall maximum is the largest category
                            ' maximum; the minimum works the same way.
                            If iInnerMax > iOverallMax Then
                                iOverallMax = iInnerMax
                            End If
                        End If
                        If dr("Score") < iInnerMin Then
                            iInnerMin = dr("Score")

                            If iInnerMin < iOverallMin Then
                                iOverallMin = iInnerMin
                            End If
                        End If
                        ' Each score is compared with the starting average currently shown in
                        ' lblStartAvg.
                        If dr("Score") >= lblStartAvg.Text Then
                            iInnerStartAvg += 1
                            iOverallStartAvg += 1
                        End If
                        If dr("Score") >= dr("WantedAvg") Then
                            iInnerGoal += 1
                            iOverallGoal += 1
                        End If
                        ' iInnerHandicap and iOverall200 both count games of 200 or more, for the
                        ' "# at/over 200" line.
                        If dr("Score") >= 200 Then
                            iInnerHandicap += 1
                            iOverall200 += 1
                        End If
                    Next

                    .WriteLine("<td># of Games: " & iInnerCt)
                    .WriteLine("<br>High Game: " & iInnerMax)
                    .WriteLine("<br>Low Game: " & iInnerMin)
                    .WriteLine("<br>Money Spent: " & Format(lInnerMoneySpent, "Currency"))
                    .WriteLine("<br>Money Won: " & Format(lInnerMoneyWon, "Currency"))
                    ' Each percentage divides a count by the games in that column, and "00.0%"
                    ' scales by 100, so 3 of 12 games prints 25.0%.
                    .WriteLine("<br># at/over Start Avg: " & iInnerStartAvg & " - " & Format(clsUtilities.issSafeDivide(iInnerStartAvg, iInnerCt), "00.0%"))
                    .WriteLine("<br># at/over Set Goals: " & iInnerGoal & " - " & Format(clsUtilities.issSafeDivide(iInnerGoal, iInnerCt), "00.0%"))
                    .WriteLine("<br># at/over 200: " & iInnerHandicap & " - " & Format(clsUtilities.issSafeDivide(iInnerHandicap, iInnerCt), "00.0%"))
                    .WriteLine("<br>Overall Average: " & Format(clsUtilities.issSafeDivide(iInnerTotal, iInnerCt), "0.00"))
                    .WriteLine("</td>")
                Next

                ' Add overall column
                .WriteLine("<td># of Games: " & iOverallGameCt)
                .WriteLine("<br>High Game: " & iOverallMax)
                .WriteLine("<br>Low Game: " & iOverallMin)
                .WriteLine("<br>Money Spent: " & Format(lTotalMoneySpent, "Currency"))
                .WriteLine("<br>Money Won: " & Format(lTotalMoneyWon, "Currency"))
                .WriteLine("<br># at/over Start Avg: " & iOverallStartAvg & " - " & Format(clsUtilities.issSafeDivide(iOverallStartAvg, iOverallGameCt), "00.0%"))
                .WriteLine("<br># at/over Set Goals: " & iOverallGoal & " - " & Format(clsUtilities.issSafeDivide(iOverallGoal, iOverallGameCt), "00.0%"))
                .WriteLine("<br># at/over 200: " & iOverall200 & " - " & Format(clsUtilities.issSafeDivide(iOverall200, iOverallGameCt), "00.0%"))
                .WriteLine("<br>Overall Average: " & Format(clsUtilities.issSafeDivide(iOverallTotal, iOverallGameCt), "0.00"))
                .WriteLine("</td>")

                ' end third table
                .WriteLine("</table></center></p>")
                ' Get pin tracking 4 cells across
                .WriteLine("<p><center><font size=+2 color= #000000 >Pin Tracking</font>")
                .WriteLine("<center><table border= 0 cellspacing= 1 >")
                .WriteLine("<tr>")
                .WriteLine("<th><font color= #000000 >Tournament</font></th>")
                .WriteLine("<th><font color= #000000 >League</font></th>")
                .WriteLine("<th><font color= #000000 >Practice</font></th>")
                .WriteLine("<th><font color= #000000 >All</font></th>")
                .WriteLine("</tr>")
                .WriteLine("<tr>")
                ' add a table for pins missed products
                For j = 1 To 4
                    ' compute each pin separately
                    Select Case j
                        Case 1
                            ' fill data set with tourney data
                            chkL.Checked = False
                            chkP.Checked = False
                            chkT.Checked = True
                        Case 2
                            ' fill data set league data
                            chkL.Checked = True
                            chkP.Checked = False
                            chkT.Checked = False
                        Case 3
                            ' fill data set practice data
                            chkL.Checked = False
                            chkP.Checked = True
                            chkT.Checked = False
                        Case 4
                            ' fill data set all data
                            chkL.Checked = True
                            chkP.Checked = True
                            chkT.Checked = True
                    End Select

                    .WriteLine("<td>")
                    .WriteLine("<center><table border= 1 cellspacing= 1 >")
                    .WriteLine("<tr>")
                    .WriteLine("<th><font color= #000000 >Pin #</font></th>")
                    .WriteLine("<th><font color= #000000 ># Miss</font></th>")
                    .WriteLine("<th><font color= #000000 >% Miss</font></th>")
                    .WriteLine("</tr>")
                    ' Copies ListView1's rows as they stand after the reloads triggered above.
                    For Each li In ListView1.Items
                        .WriteLine("<tr>")
                        .WriteLine("<td><center>" & li.Text & "</center></td>")
                        .WriteLine("<td><center>" & li.SubItems(1).Text & "</center></td>")
                        .WriteLine("<td><center>" & li.SubItems(2).Text & "</center></td>")
                        .WriteLine("</tr>")
                    Next
                    .WriteLine(" </center></table>")
                    .WriteLine("</td>")
                Next
                .WriteLine("</tr>")
                .WriteLine("</table></center></p>")
                .WriteLine("<p></p><br><center><font size=-2>This Report Was Processed by Mirevan 2008 Software. Copyrighted")
                .WriteLine("<br>For More Information Visit <a href= http://www.bowlingstats.example >Mirevan</a></font></center>")
                .WriteLine("</body>")
                .WriteLine("</html>")
            End With
            ' Closing before launching flushes the file, so the page opened next is complete.
            dStream.Close()

            ' The path must match the one the writer used above.
            clsUtilities.issLaunchWebPage(Application.StartupPath & "\Report.htm")

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            ' Releases the file if an exception came before the Close above. Closing an already
            ' closed writer has no further effect.
            If dStream IsNot Nothing Then dStream.Close()
            ' Restoring the boxes fires their handlers again, so the form reloads for the user's
            ' original filter.
            chkP.Checked = fSaveP
            chkL.Checked = fSaveL
            chkT.Checked = fSaveT
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Paints the form background with a diagonal AliceBlue-to-CornflowerBlue gradient and a
    ''' 1-pixel border. The brush and pen are disposed on each call because Paint runs on every
    ''' repaint.
    ''' </summary>
    Private Sub frmBowlerStats_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles MyBase.Paint
        Dim dg As Graphics = e.Graphics
        Dim pen As New Pen(Color.CornflowerBlue, 1)
        Dim dGrad As Drawing2D.LinearGradientBrush
        Dim drect As Rectangle

        ' linear color combination for background
        drect = New Rectangle(0, 0, Me.Width, Me.Height)
        ' The brush takes its gradient span from DisplayRectangle, while the fill covers the full
        ' Width and Height, so the two areas can differ.
        dGrad = New Drawing2D.LinearGradientBrush(DisplayRectangle, Color.AliceBlue, Color.CornflowerBlue, Drawing2D.LinearGradientMode.ForwardDiagonal)
        'draw rectangle and fill with gradient
        dg.FillRectangle(dGrad, drect)
        dg.DrawRectangle(pen, drect)
        dGrad.Dispose()
        pen.Dispose()

    End Sub
End Class
