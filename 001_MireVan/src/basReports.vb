' Builds and shows the bowler's reports by filling typed datasets and handing them to a Crystal
' report in the shared preview form. issPrintReport dispatches on a numeric report ID, and shows a
' selection form first where a report needs options. The all-scores report builds one header row
' and a Where clause, then runs the league, tournament and practice builders. Each builder appends
' one Games row per set and folds its games into a single stAllScores accumulator passed by
' reference; those totals then fill the header. The missed-spares report tallies pin leaves from
' frame data into a temporary table, drops leaves that were always converted, and trims the rest
' to a chosen share before printing.
Imports MireVan.clsUtilities
Imports System.Globalization

Module basReports

    ''' <summary>
    ''' Dispatches on iReportID: 1 is the score sheet, 2 all scores, 3 bowler stats, 4 profit and
    ''' loss, 5 the ball list and 6 missed spares. Any other ID does nothing. iBowlerID is passed
    ''' through unchanged, and report 1 does not use it.
    ''' </summary>
    Public Sub issPrintReport(ByVal iReportID As Integer, ByVal iBowlerID As Integer)
        ' ***************************************************
        ' * Procedure : issPrintReport
        ' * 
        ' * Created   : 10/04/04 8:36:13 AM
        ' * Comments  : Routine to fire Rpts
        ' ***************************************************
        Select Case iReportID
            Case 1
                issPrintScoreSheet()
            Case 2
                Dim sForm As New frmPrintSelect
                ' The AllGames mode sets up the selection form. fCancel is read only after the
                ' modal dialog closes, so a cancelled dialog prints nothing.
                sForm.issLoadReportSelection(frmPrintSelect.iReport.AllGames)
                sForm.ShowDialog()
                If sForm.fCancel = False Then
                    ' The radio choice maps onto the iType codes of issPrintAllScores: the date
                    ' range is 1, lane condition alone is 2, and any other choice is 3, which
                    ' filters by both.
                    If sForm.rbDateRange.Checked Then
                        issPrintAllScores(iBowlerID, 1, sForm.dtFrom.Value, sForm.dtTo.Value)
                    ElseIf sForm.rbLC.Checked Then
                        ' The lane-condition-only path passes DateTime.MinValue for both dates,
                        ' and type 2 never puts those dates into the Where clause. The combo's
                        ' text goes to the header and its selected value into the PatternID
                        ' filter.
                        issPrintAllScores(iBowlerID, 2, System.DateTime.MinValue, System.DateTime.MinValue, sForm.cboLaneCondition.Text, CType(sForm.cboLaneCondition.SelectedValue, Integer))
                    Else
                        issPrintAllScores(iBowlerID, 3, sForm.dtFrom.Value, sForm.dtTo.Value, sForm.cboLaneCondition.Text, CType(sForm.cboLaneCondition.SelectedValue, Integer))
                    End If
                End If
            Case 3
                Dim sForm As New frmBowlerStats
                sForm.issLoadBowlerInfo(iBowlerID)
                sForm.ShowDialog()
            Case 4
                Dim sForm As New frmPrintSelect
                ' ProfitLoss mode reuses the same selection form with the event-type radio buttons
                ' and the league and tournament combos.
                sForm.issLoadReportSelection(frmPrintSelect.iReport.ProfitLoss)
                sForm.ShowDialog()
                If sForm.fCancel = False Then
                    ' Select Case True runs the first branch whose radio button is checked.
                    ' Practice and ALL pass 0 as the event ID, while League and Tournament pass
                    ' the selected combo value.
                    Select Case True
                        Case sForm.rbPractice.Checked
                            Call issPrintProfitLossReport(iBowlerID, sForm.dtFrom.Value, sForm.dtTo.Value, "Practice", 0)
                        Case sForm.rbLeague.Checked
                            Call issPrintProfitLossReport(iBowlerID, sForm.dtFrom.Value, sForm.dtTo.Value, "League", CType(sForm.cboLeague.SelectedValue, Integer))
                        Case sForm.rbTournament.Checked
                            Call issPrintProfitLossReport(iBowlerID, sForm.dtFrom.Value, sForm.dtTo.Value, "Tournament", CType(sForm.cboTournament.SelectedValue, Integer))
                        Case sForm.rbAll.Checked
                            Call issPrintProfitLossReport(iBowlerID, sForm.dtFrom.Value, sForm.dtTo.Value, "ALL", 0)
                    End Select
                End If
            Case 5
                ' Reports 5 and 6 take no options here; issPrintMissedSpares shows its own
                ' selection form.
                issPrintBallInfo(iBowlerID)
            Case 6
                issPrintMissedSpares(iBowlerID)
        End Select
    End Sub

    ''' <summary>
    ''' Opens the score sheet type form modally and returns once it closes.
    ''' </summary>
    Public Sub issPrintScoreSheet()
        Dim sForm As New frmScoreSheetType
        sForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Holds the running totals shared by the three all-scores builders. iStrikes and iSingle are
    ''' two-element arrays, and the header divides element 0 by element 1 to form the printed
    ''' percentage. sGameIDs is a comma-separated GameID list used in an IN clause. iMaxGameCount is
    ''' the widest set seen, capped at 9.
    ''' </summary>
    Public Structure stAllScores
        Dim iHighGame As Integer
        Dim tHighGameDate As Date
        Dim iHighSeries As Integer
        Dim tHighSeriesDate As Date
        Dim iLowGame As Integer
        Dim tLowGameDate As Date
        Dim iLowSeries As Integer
        Dim tLowSeriesDate As Date
        Dim iHighBallID As Integer
        Dim iHighBallCount As Integer
        Dim sGameIDs As String
        Dim iStrikes() As Integer
        Dim iSingle() As Integer
        Dim iMaxGameCount As Integer
        Dim iTotalGames As Integer
    End Structure

    ''' <summary>
    ''' iType selects the filter (1 date range, 2 lane condition, 3 both). A non-empty sTag
    ''' restricts the report to one event. tFrom and tTo default to Nothing, which for Date is its
    ''' minimum value.
    ''' </summary>
    Public Sub issPrintAllScores(ByVal iBowlerID As Integer, ByVal iType As Integer, Optional ByVal tFrom As Date = Nothing, Optional ByVal tTo As Date = Nothing, Optional ByVal sLaneCondition As String = "", Optional ByVal iLaneCondition As Integer = 0, Optional ByVal sTag As String = "")
        '***********************************************************
        '10/5/04 - Totally reworked for Ver2.0 - some code from V1
        '* Procedure : issPrintAllScores
        '* 
        '* Created   : 9/15/2004 8:46:22 AM
        '* Comments  : Routine to print AllScores
        '***********************************************************
        Try

            'Initialize dataset
            Dim ds As New sollatraAllGames

            'Output date from & to
            Dim drHeader As DataRow
            Dim dtHeader As DataTable
            ' The header table is cleared so the report sees exactly one header row. That row is
            ' keyed by HeaderID 1, which every Games row also carries.
            dtHeader = ds.Tables("AllGameHeader")
            'only want one row in header - 
            dtHeader.Rows.Clear()
            'Populate Headers
            drHeader = dtHeader.NewRow
            drHeader("HeaderID") = 1
            ' The text is lower-cased before the comparison, so any capitalisation of {all} prints
            ' the friendly label.
            If sLaneCondition.ToLower = "{all}" Then
                drHeader("LaneCondition") = "All Lane Conditions"
            Else
                drHeader("LaneCondition") = sLaneCondition
            End If
            ' Only the date part is stored, so the header shows no time, even though the filter
            ' below compares full timestamps.
            drHeader("FromDate") = tFrom.Date
            drHeader("ToDate") = tTo.Date
            drHeader("BowlerName") = nz(issDlookup("tblBowlers", "BowlerName", "BowlerID=" & iBowlerID, myApp.myCn), "")


            'W Statement - also for Asc type - this makes syntax more consistent in functions
            Dim sW As String
            ' sW is written against PlayDate. The practice builder renames that column to
            ' PracticeDate before use, so the same clause serves all three tables.
            Select Case iType

                ' Dates go inside # delimiters and are formatted with the invariant culture. The
                ' query text is therefore always month, day, year with a 24-hour time, whatever
                ' the regional setting.
                Case 1 ' Date Range
                    drHeader("ByDate") = 1
                    drHeader("ShowLaneCondition") = 0
                    drHeader("ByLaneCondition") = 0
                    'Where and Order statements for group procedures
                    sW = "PlayDate>=#" & tFrom.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND PlayDate<=#" & tTo.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"

                ' The OR term turns the filter off when iLaneCondition is 0. With 7 the clause
                ' reads (PatternID=7 OR 7=0) and matches only pattern 7.
                Case 2 'Lane Condition
                    drHeader("ByLaneCondition") = 1
                    drHeader("ShowLaneCondition") = 0
                    drHeader("ByDate") = 0
                    'Where and Order statements for group procedures
                    ' {ALL} has ID 0 and keeps every lane condition.
                    sW = "(PatternID=" & iLaneCondition & " OR " & iLaneCondition & "=0)"

                ' Type 3 joins both filters with AND. Only ByDate is flagged as the grouping, and
                ' ShowLaneCondition asks the report to print the condition.
                Case 3 ' Date & Lane Condition
                    drHeader("ByDate") = 1
                    drHeader("ByLaneCondition") = 0 'Don't want Bycondition as a selection criteria, need only date auc always
                    drHeader("ShowLaneCondition") = 1 ' Want Condition to print on report
                    'Where and Order statements for group procedures
                    sW = "PlayDate>=#" & tFrom.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND PlayDate<=#" & tTo.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND (PatternID=" & iLaneCondition & " OR " & iLaneCondition & "=0)"

            End Select

            Dim strAll As New stAllScores
            ' stAllScores is a value type passed ByVal, so the initialised copy must be assigned
            ' back. The arrays it allocates then travel inside strAll into each builder by
            ' reference.
            strAll = issInitializeAllScoresStructure(strAll)
            ' With no tag all three builders run, appending league rows first, then tournament,
            ' then practice, all into the same dataset and the same totals.
            Select Case sTag
                Case ""
                    ds = issPrintAllScoresLeague(iBowlerID, ds, sW, strAll)
                    ds = issPrintAllScoresTournament(iBowlerID, ds, sW, strAll)
                    ds = issPrintAllScoresPractice(iBowlerID, ds, sW, strAll)
                Case Else
                    ' A tag is one letter followed by an ID: 'l12' prepends LeagueID=12 to the
                    ' filter and runs only the league builder. Only lower-case p, l and t are
                    ' matched; any other first letter adds no rows.
                    Select Case sTag.Substring(0, 1)
                        Case "p"
                            sW = "PracticeID=" & sTag.Substring(1) & " AND " & sW
                            ds = issPrintAllScoresPractice(iBowlerID, ds, sW, strAll)
                        Case "l"
                            sW = "LeagueID=" & sTag.Substring(1) & " AND " & sW
                            ds = issPrintAllScoresLeague(iBowlerID, ds, sW, strAll)
                        Case "t"
                            sW = "TournamentID=" & sTag.Substring(1) & " AND " & sW
                            ds = issPrintAllScoresTournament(iBowlerID, ds, sW, strAll)
                    End Select
            End Select

            With drHeader
                .Item("HighGame") = strAll.iHighGame
                .Item("HighGamedt") = strAll.tHighGameDate.Date
                .Item("LowGame") = strAll.iLowGame
                .Item("LowGameDt") = strAll.tLowGameDate.Date
                .Item("HighSeries") = strAll.iHighSeries
                .Item("HighSeriesDt") = strAll.tHighSeriesDate.Date
                .Item("LowSeries") = strAll.iLowSeries
                .Item("LowSeriesDt") = strAll.tLowSeriesDate.Date
                ' The ratio is formatted as a percentage with its raw counts. For example, 45 of
                ' 120 gives 0.375 and prints as 37.50% (45/120). issSafeDivide handles the case
                ' where the second count is 0.
                .Item("StrikePerc") = Format((issSafeDivide(strAll.iStrikes(0), strAll.iStrikes(1))), "Percent") & " (" & strAll.iStrikes(0) & "/" & strAll.iStrikes(1) & ")"
                .Item("SinglePinPerc") = Format((issSafeDivide(strAll.iSingle(0), strAll.iSingle(1))), "Percent") & " (" & strAll.iSingle(0) & "/" & strAll.iSingle(1) & ")"
                ' The inner lookup groups the collected games' frames by BallID, ignoring 0 and
                ' null, and orders the groups by how often each ball was used, most first. The top
                ' row therefore names the most-thrown ball, and its ID keys the model lookup in
                ' tblBowlerBalls.
                .Item("Ball") = nz(issDlookup("tblBowlerBalls", "Model", "BowlerBallID=" & nz(issDlookup("tblFrames", "BallID, Count(BallID)", "BallID <>0 AND not BallID is null AND GameID IN (" & strAll.sGameIDs & ") GROUP BY BallID ORDER BY Count(BallID) DESC ", myApp.myCn), "0"), myApp.myCn), "")
                .Item("NoGames") = strAll.iTotalGames
                .Item("MaxNoGames") = strAll.iMaxGameCount
            End With
            ' The header row is added only after all builders have run, because its totals come
            ' from strAll.
            dtHeader.Rows.Add(drHeader)
            Dim frmPrint As New frmPrintPreview
            Dim rpt As New rptAllScoresMULTI
            ' The dataset holds both the single header row and the Games rows, tied together by
            ' HeaderID 1.
            rpt.SetDataSource(ds)
            frmPrint.CrystalReportViewer1.ReportSource = rpt
            frmPrint.ShowDialog()

        Catch ex As Exception
            ' Any failure while building or showing the report is reported with the full exception
            ' text, and the routine then returns.
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    
    ''' <summary>
    ''' Sets the starting values the builders compare against. Highs start at 0, and lows start
    ''' above any real value: 300 for a game and 5000 for a series. The first game and the first set
    ''' therefore always replace them. If no game is found, the lows keep these values and their
    ''' dates stay at the Date default.
    ''' </summary>
    Public Function issInitializeAllScoresStructure(ByVal strAll As stAllScores) As stAllScores
        Try
            strAll.iHighGame = 0
            strAll.iHighSeries = 0
            strAll.iLowGame = 300
            strAll.iLowSeries = 5000
            strAll.iHighBallID = 0
            strAll.iHighBallCount = 0
            strAll.sGameIDs = ""
            ' Array.Resize allocates the two-element arrays when they are still Nothing, as they
            ' are in a fresh structure. Element 0 gathers the first count returned by the helpers
            ' and element 1 the second.
            Array.Resize(strAll.iStrikes, 2)
            strAll.iStrikes(0) = 0
            strAll.iStrikes(1) = 0
            Array.Resize(strAll.iSingle, 2)
            strAll.iSingle(0) = 0
            strAll.iSingle(1) = 0
            strAll.iMaxGameCount = 0
            strAll.iTotalGames = 0
            Return strAll
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            ' On error the message is shown and the function returns a default structure, with its
            ' arrays left as Nothing.
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Appends one Games row per practice set matching sW and folds each nonzero game into strAll.
    ''' It returns the dataset it was given, or Nothing after an error.
    ''' </summary>
    Public Function issPrintAllScoresPractice(ByVal iBowlerID As Integer, ByVal ds As sollatraAllGames, ByVal sW As String, ByRef strAll As stAllScores) As sollatraAllGames
        Try
            ' tblPractices names its date column PracticeDate, so every PlayDate in the shared
            ' clause is renamed before the query runs.
            sW = sW.Replace("PlayDate", "PracticeDate")
            Dim dt As DataTable = basDataAccess.csiGetDataTable("SELECT tblPractices.* FROM tblPractices WHERE BowlerID=" & iBowlerID & " AND " & sW, myApp.myCn)
            Dim drNewRow As DataRow
            Dim iGameCnt As Integer = 0
            Dim iTotalCnt As Integer = 0
            For Each dr As DataRow In dt.Rows
                'Loop through Games - Add Game Nos based on final game number
                iGameCnt = CInt(dr("NumberofGames"))
                ' The cap also keeps the written column names within Game1 to Game9.
                If iGameCnt > 9 Then iGameCnt = 9 ' No bowler in history of bowling ever bowled more than 9 games in 1 set.
                ' The widest set over all events goes to the header's MaxNoGames.
                If iGameCnt > strAll.iMaxGameCount Then strAll.iMaxGameCount = iGameCnt
                drNewRow = ds.Tables("Games").NewRow
                drNewRow("DateBowled") = dr("PracticeDate")
                drNewRow("Lanes") = nz(dr("LaneNos"), "")
                iTotalCnt = 0
                For i As Integer = 1 To iGameCnt
                    ' Each game is looked up by its number within the set. The fallback '0' makes
                    ' a missing game fail the test below, so it adds nothing to the totals.
                    drNewRow("Game" & i) = nz(issDlookup("tblGames", "Score", "GameNo=" & i & " AND PracticeID=" & dr("PracticeID"), myApp.myCn), "0")
                    If drNewRow("Game" & i) > 0 Then
                        strAll.iTotalGames += 1
                        'Get GameId for TL Report and perhaps others - E.G. - Analysis By Balls
                        Dim iGameID As Integer = CInt(nz(issDlookup("tblGames", "GameID", "GameNo=" & i & " AND PracticeID=" & dr("PracticeID"), myApp.myCn), "0"))
                        ' Zero IDs are left out of the list, and commas go only between entries:
                        ' IDs 17, 18 and 20 give 17,18,20.
                        If Not iGameID = 0 Then
                            If Not strAll.sGameIDs = "" Then
                                strAll.sGameIDs = strAll.sGameIDs & ","
                            End If
                            strAll.sGameIDs = strAll.sGameIDs & iGameID
                        End If

                        'Only want to increment series value for first 3 games
                        If i <= 3 Then
                            ' The series sums games 1 to 3 only. With scores 180, 200, 150 and 210
                            ' the series is 530, and the fourth game counts only toward high and
                            ' low game.
                            iTotalCnt += CInt(drNewRow("Game" & i))
                        End If
                        ' The comparison is strict, so on a tie the earlier date is kept.
                        If CInt(drNewRow("Game" & i)) > strAll.iHighGame Then
                            strAll.iHighGame = CInt(drNewRow("Game" & i))
                            strAll.tHighGameDate = CDate(dr("PracticeDate"))
                        End If
                        If CInt(drNewRow("Game" & i)) < strAll.iLowGame Then
                            strAll.iLowGame = CInt(drNewRow("Game" & i))
                            strAll.tLowGameDate = CDate(dr("PracticeDate"))
                        End If
                        'Strikes & Spares
                        Dim iResults() As Integer
                        'Strikes
                        iResults = issGetStrikeCount(CInt(nz(issDlookup("tblGames", "GameID", "GameNo=" & i & " AND PracticeID=" & dr("PracticeID"), myApp.myCn), "0")))
                        ' Both elements are added to the running totals, so the final ratio is
                        ' taken over all games together rather than averaged per game.
                        strAll.iStrikes(0) += iResults(0)
                        strAll.iStrikes(1) += iResults(1)
                        iResults = issGetSinglePinSpareCount(CInt(nz(issDlookup("tblGames", "GameID", "GameNo=" & i & " AND PracticeID=" & dr("PracticeID"), myApp.myCn), "0")))
                        strAll.iSingle(0) += iResults(0)
                        strAll.iSingle(1) += iResults(1)
                    End If
                Next
                ' NoGames records the capped set size, not the number of nonzero games.
                drNewRow("NoGames") = iGameCnt
                drNewRow("HeaderID") = 1
                ' The event label joins the word Practice with the set's date as text.
                drNewRow("Event") = "Practice " & dr("PracticeDate")
                ' Series high and low are compared once per set, after its games are summed, so
                ' the stored date is that set's date.
                If iTotalCnt > strAll.iHighSeries Then
                    strAll.iHighSeries = iTotalCnt
                    strAll.tHighSeriesDate = CDate(dr("PracticeDate"))
                End If
                If iTotalCnt < strAll.iLowSeries Then
                    strAll.iLowSeries = iTotalCnt
                    strAll.tLowSeriesDate = CDate(dr("PracticeDate"))
                End If
                ds.Tables("Games").Rows.Add(drNewRow)
            Next
            Return ds
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Follows the practice builder's flow for tournament days of events the bowler owns. The game
    ''' count comes from the tournament's GamesPerSet, falling back to 1.
    ''' </summary>
    Public Function issPrintAllScoresTournament(ByVal iBowlerID As Integer, ByVal ds As sollatraAllGames, ByVal sW As String, ByRef strAll As stAllScores) As sollatraAllGames
        Try
            Dim drNewRow As DataRow
            Dim dt As DataTable = basDataAccess.csiGetDataTable("SELECT tblTournamentDays.* FROM tblTournamentDays WHERE TournamentID IN (SELECT TournamentID FROM tblTournaments WHERE BowlerID=" & iBowlerID & ") AND " & sW, myApp.myCn)
            Dim iGameCnt As Integer = 0
            Dim iTotalCnt As Integer = 0
            For Each dr As DataRow In dt.Rows
                'Loop through Games - Add Game Nos based on final game number
                iGameCnt = CInt(nz(issDlookup("tblTournaments", "GamesPerSet", "TournamentID=" & dr("TournamentID"), myApp.myCn), CStr(1)))
                If iGameCnt > 9 Then iGameCnt = 9 ' No bowler in history of bowling ever bowled more than 9 games in 1 set.
                If iGameCnt > strAll.iMaxGameCount Then strAll.iMaxGameCount = iGameCnt
                drNewRow = ds.Tables("Games").NewRow
                drNewRow("DateBowled") = dr("PlayDate")
                drNewRow("Lanes") = nz(dr("Lanes"), "")
                iTotalCnt = 0
                For i As Integer = 1 To iGameCnt
                    ' In tblGames the TournamentID column holds the TournamentDayID, the same link
                    ' the missed-spares query joins on. Games are therefore matched to the day,
                    ' not to the tournament.
                    drNewRow("Game" & i) = nz(issDlookup("tblGames", "Score", "GameNo=" & i & " AND TournamentID=" & dr("TournamentDayID"), myApp.myCn), "0")
                    If drNewRow("Game" & i) > 0 Then
                        strAll.iTotalGames += 1
                        'Get GameId for TL Report and perhaps others - E.G. - Analysis By Balls
                        Dim iGameID As Integer = CInt(nz(issDlookup("tblGames", "GameID", "GameNo=" & i & " AND TournamentID=" & dr("TournamentDayID"), myApp.myCn), "0"))
                        If Not iGameID = 0 Then
                            If Not strAll.sGameIDs = "" Then
                                strAll.sGameIDs = strAll.sGameIDs & ","
                            End If
                            strAll.sGameIDs = strAll.sGameIDs & iGameID
                        End If
                        'Only want to increment series value for first 3 games
                        If i <= 3 Then
                            iTotalCnt += CInt(drNewRow("Game" & i))
                        End If
                        If CInt(drNewRow("Game" & i)) > strAll.iHighGame Then
                            strAll.iHighGame = CInt(drNewRow("Game" & i))
                            strAll.tHighGameDate = CDate(dr("PlayDate"))
                        End If
                        If CInt(drNewRow("Game" & i)) < strAll.iLowGame Then
                            strAll.iLowGame = CInt(drNewRow("Game" & i))
                            strAll.tLowGameDate = CDate(dr("PlayDate"))
                        End If
                        'Strikes & Spares
                        Dim iResults() As Integer
                        'Strikes
                        iResults = issGetStrikeCount(CInt(nz(issDlookup("tblGames", "GameID", "GameNo=" & i & " AND TournamentID=" & dr("TournamentDayID"), myApp.myCn), "0")))
                        strAll.iStrikes(0) += iResults(0)
                        strAll.iStrikes(1) += iResults(1)
                        iResults = issGetSinglePinSpareCount(CInt(nz(issDlookup("tblGames", "GameID", "GameNo=" & i & " AND TournamentID=" & dr("TournamentDayID"), myApp.myCn), "0")))
                        strAll.iSingle(0) += iResults(0)
                        strAll.iSingle(1) += iResults(1)
                    End If
                Next
                drNewRow("NoGames") = iGameCnt
                drNewRow("HeaderID") = 1
                ' The event label is the tournament name, looked up again for each day.
                drNewRow("Event") = nz(issDlookup("tblTournaments", "TournamentName", "TournamentID=" & dr("TournamentID"), myApp.myCn), "")
                If iTotalCnt > strAll.iHighSeries Then
                    strAll.iHighSeries = iTotalCnt
                    strAll.tHighSeriesDate = CDate(dr("PlayDate"))
                End If
                If iTotalCnt < strAll.iLowSeries Then
                    strAll.iLowSeries = iTotalCnt
                    strAll.tLowSeriesDate = CDate(dr("PlayDate"))
                End If
                ds.Tables("Games").Rows.Add(drNewRow)
            Next
            Return ds
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Follows the same flow for league days of leagues the bowler owns, taking the game count from
    ''' the league's GamesPerSet and falling back to 1.
    ''' </summary>
    Public Function issPrintAllScoresLeague(ByVal iBowlerID As Integer, ByVal ds As sollatraAllGames, ByVal sW As String, ByRef strAll As stAllScores) As sollatraAllGames
        Try
            Dim drNewRow As DataRow
            Dim dt As DataTable = basDataAccess.csiGetDataTable("SELECT tblLeagueDays.* FROM tblLeagueDays WHERE LeagueID IN (SELECT LeagueID FROM tblLeagues WHERE BowlerID=" & iBowlerID & ") AND " & sW, myApp.myCn)
            Dim iGameCnt As Integer = 0
            Dim iTotalCnt As Integer = 0
            For Each dr As DataRow In dt.Rows
                'Loop through Games - Add Game Nos based on final game number
                iGameCnt = CInt(nz(issDlookup("tblLeagues", "GamesPerSet", "LeagueID=" & dr("LeagueID"), myApp.myCn), CStr(1)))
                If iGameCnt > 9 Then iGameCnt = 9 ' No bowler in history of bowling ever bowled more than 9 games in 1 set.
                If iGameCnt > strAll.iMaxGameCount Then strAll.iMaxGameCount = iGameCnt
                drNewRow = ds.Tables("Games").NewRow
                drNewRow("DateBowled") = dr("PlayDate")
                drNewRow("Lanes") = nz(dr("Lanes"), "")
                iTotalCnt = 0
                For i As Integer = 1 To iGameCnt
                    ' As with tournaments, tblGames.LeagueID holds the LeagueDayID, so each game
                    ' is tied to one league day.
                    drNewRow("Game" & i) = nz(issDlookup("tblGames", "Score", "GameNo=" & i & " AND LeagueID=" & dr("LeagueDayID"), myApp.myCn), "0")

                    ' Here the score passes through nz once more before the comparison, which the
                    ' other two builders do not do.
                    If nz(drNewRow("Game" & i), "0") > 0 Then
                        strAll.iTotalGames += 1
                        'Get GameId for TL Report and perhaps others - E.G. - Analysis By Balls
                        Dim iGameID As Integer = CInt(nz(issDlookup("tblGames", "GameID", "GameNo=" & i & " AND LeagueID=" & dr("LeagueDayID"), myApp.myCn), "0"))
                        If Not iGameID = 0 Then
                            If Not strAll.sGameIDs = "" Then
                                strAll.sGameIDs = strAll.sGameIDs & ","
                            End If
                            strAll.sGameIDs = strAll.sGameIDs & iGameID
                        End If

                        'Only want to increment series value for first 3 games
                        If i <= 3 Then
                            iTotalCnt += CInt(drNewRow("Game" & i))
                        End If
                        If CInt(drNewRow("Game" & i)) > strAll.iHighGame Then
                            strAll.iHighGame = CInt(drNewRow("Game" & i))
                            strAll.tHighGameDate = CDate(dr("PlayDate"))
                        End If
                        If CInt(drNewRow("Game" & i)) < strAll.iLowGame Then
                            strAll.iLowGame = CInt(drNewRow("Game" & i))
                            strAll.tLowGameDate = CDate(dr("PlayDate"))
                        End If
                        'Strikes & Spares
                        Dim iResults() As Integer
                        'Strikes
                        iResults = issGetStrikeCount(CInt(nz(issDlookup("tblGames", "GameID", "GameNo=" & i & " AND LeagueID=" & dr("LeagueDayID"), myApp.myCn), "0")))
                        strAll.iStrikes(0) += iResults(0)
                        strAll.iStrikes(1) += iResults(1)
                        iResults = issGetSinglePinSpareCount(CInt(nz(issDlookup("tblGames", "GameID", "GameNo=" & i & " AND LeagueID=" & dr("LeagueDayID"), myApp.myCn), "0")))
                        strAll.iSingle(0) += iResults(0)
                        strAll.iSingle(1) += iResults(1)
                    End If
                Next
                drNewRow("NoGames") = iGameCnt
                drNewRow("HeaderID") = 1
                ' The event label is the league name, looked up again for each day.
                drNewRow("Event") = nz(issDlookup("tblLeagues", "LeagueName", "LeagueID=" & dr("LeagueID"), myApp.myCn), "")

                If iTotalCnt > strAll.iHighSeries Then
                    strAll.iHighSeries = iTotalCnt
                    strAll.tHighSeriesDate = CDate(dr("PlayDate"))
                End If
                If iTotalCnt < strAll.iLowSeries Then
                    strAll.iLowSeries = iTotalCnt
                    strAll.tLowSeriesDate = CDate(dr("PlayDate"))
                End If

                ds.Tables("Games").Rows.Add(drNewRow)
            Next
            Return ds
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Tallies how often each pin leave was faced and converted, then previews the most frequent
    ''' unconverted leaves. A nonzero iLeague wins over iTournament when the event type is
    ''' preselected; with neither, Practice is preselected. The queries follow the user's final
    ''' choices on the form, not these parameters.
    ''' </summary>
    Public Sub issPrintMissedSpares(ByVal iBowlerID As Integer, Optional ByVal iLeague As Integer = 0, Optional ByVal iPractice As Integer = 0, Optional ByVal iTournament As Integer = 0)
        Try
            'Set up Report
            Dim frmGrp As New frmPrintSelect
            ' The date, event and missed-spare panels are shown. The defaults are all spares and a
            ' range that ends today.
            frmGrp.pnlDateRange.Visible = True
            frmGrp.pnlEvent.Visible = True
            frmGrp.pnlMissedSpares.Visible = True
            frmGrp.rbTop100.Checked = True
            frmGrp.dtFrom.Value = "1/1/2000"
            frmGrp.dtTo.Value = Now.Date

            'Initialize strHeader
            Dim strHeader As String = ""
            Dim sngPerc As Double = 0.0

            'Set global search line 
            'Check from parameters for tournamentid
            If Not iLeague = 0 Then
                frmGrp.rbLeague.Checked = True
                frmGrp.cboLeague.SelectedValue = iLeague
            ElseIf Not iTournament = 0 Then
                frmGrp.rbTournament.Checked = True
                frmGrp.cboTournament.SelectedValue = iTournament
            Else
                frmGrp.rbPractice.Checked = True
            End If

            ' All is hidden because the queries below have no branch that covers every event type
            ' at once.
            frmGrp.rbAll.Visible = False
            frmGrp.ShowDialog()
            If frmGrp.fCancel Then Exit Sub

            ' sngPerc is the share of leave rows kept at the end, and Top 100 keeps all of them.
            Select Case True
                Case frmGrp.rbTop5.Checked
                    sngPerc = 0.05
                    strHeader = "Top 5% of spares missed for "
                Case frmGrp.rbTop10.Checked
                    sngPerc = 0.1
                    strHeader = "Top 10% of spares missed for "
                Case frmGrp.rbTop25.Checked
                    sngPerc = 0.25
                    strHeader = "Top 25% of spares missed for "
                Case frmGrp.rbTop50.Checked
                    sngPerc = 0.5
                    strHeader = "Top 50% of spares missed for "
                Case frmGrp.rbTop100.Checked
                    sngPerc = 1
                    strHeader = "All spares missed for "
                Case Else
                    strHeader = "All spares missed for "
            End Select

            Dim strAllGames As New sollatraWhatToPractice
            Dim dt As DataTable = strAllGames.Tables("tmpPractice")
            Dim dtTable As DataTable = Nothing

            'Create temp table
            'Start on ball 2 frames of  1-9
            'Rather than using the game date, I decided to go to lane condition date range- because this is what we are trying to find out.

            Dim i As Integer = 0
            ' Each branch selects the same eight frame columns. The Where clause keeps frames
            ' whose first ball was not a strike, plus tenth frames with a strike followed by a
            ' non-strike, since only those leave a spare to shoot. Ordering by Ball1PinsMissed
            ' fixes the order in which leaves are first met, and so decides which frame's Split
            ' value a new leave row takes.
            Select Case True
                Case frmGrp.rbPractice.Checked
                    dtTable = basDataAccess.csiGetDataTable("SELECT " & _
                                    "Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed, Ball1, Ball2, Ball3,Split, FrameNo " & _
                                    "FROM tblPractices INNER JOIN (tblFrames INNER JOIN tblGames ON tblFrames.GameID = tblGames.GameID) ON tblPractices.PracticeID= tblGames.PracticeID " & _
                                    "WHERE " & _
                                    "BowlerID=" & iBowlerID & " AND " & _
                                    "PracticeDate>=#" & frmGrp.dtFrom.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                                    "PracticeDate<=#" & frmGrp.dtTo.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                                    "(Ball1<>'X' or " & _
                                    "(FrameNo=10 AND Ball1='X' and Ball2<>'X')) " & _
                                    "ORDER BY Ball1PinsMissed", myApp.myCn)
                    strHeader &= " practices "


                Case frmGrp.rbLeague.Checked
                    ' A nonzero selected league narrows the query to that league and puts its name
                    ' in the header. A value of 0 covers all of the bowler's leagues.
                    If frmGrp.cboLeague.SelectedValue <> 0 Then
                        dtTable = basDataAccess.csiGetDataTable("SELECT " & _
                                  "Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed, Ball1, Ball2, Ball3,Split, FrameNo " & _
                                  "FROM tblLeagueDays INNER JOIN (tblFrames INNER JOIN tblGames ON tblFrames.GameID = tblGames.GameID) ON tblLeagueDays.LeagueDayID = tblGames.LeagueID " & _
                                  "WHERE " & _
                                  "tblLeagueDays.LeagueID IN (SELECT LeagueID FROM tblLeagues WHERE BowlerID=" & iBowlerID & ") AND " & _
                                  "PlayDate>=#" & frmGrp.dtFrom.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                                  "PlayDate<=#" & frmGrp.dtTo.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                                  "tblLeagueDays.LeagueID=" & frmGrp.cboLeague.SelectedValue & _
                                  " AND (Ball1<>'X' or " & _
                                  "(FrameNo=10 AND Ball1='X' and Ball2<>'X')) " & _
                                  "ORDER BY Ball1PinsMissed", myApp.myCn)
                        strHeader &= frmGrp.cboLeague.Text

                    Else
                        dtTable = basDataAccess.csiGetDataTable("SELECT " & _
                                  "Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed, Ball1, Ball2, Ball3,Split, FrameNo " & _
                                  "FROM tblLeagueDays INNER JOIN (tblFrames INNER JOIN tblGames ON tblFrames.GameID = tblGames.GameID) ON tblLeagueDays.LeagueDayID = tblGames.LeagueID " & _
                                  "WHERE " & _
                                  "tblLeagueDays.LeagueID IN (SELECT LeagueID FROM tblLeagues WHERE BowlerID=" & iBowlerID & ") AND " & _
                                  "PlayDate>=#" & frmGrp.dtFrom.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                                  "PlayDate<=#" & frmGrp.dtTo.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                                  "(Ball1<>'X' or " & _
                                  "(FrameNo=10 AND Ball1='X' and Ball2<>'X')) " & _
                                  "ORDER BY Ball1PinsMissed", myApp.myCn)
                        strHeader &= " all leagues "


                    End If
                Case frmGrp.rbTournament.Checked
                    ' A nonzero selected tournament narrows the query to that tournament and puts
                    ' its name in the header. A value of 0 covers all of the bowler's tournaments.
                    If frmGrp.cboTournament.SelectedValue <> 0 Then
                        dtTable = basDataAccess.csiGetDataTable("SELECT " & _
                                    "Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed, Ball1, Ball2, Ball3,Split, FrameNo " & _
                                    "FROM tblTournamentDays INNER JOIN (tblFrames INNER JOIN tblGames ON tblFrames.GameID = tblGames.GameID) ON tblTournamentDays.TournamentDayID = tblGames.TournamentID " & _
                                    "WHERE  " & _
                                    "tblTournamentDays.TournamentID IN (SELECT TournamentID FROM tblTournaments WHERE BowlerID=" & iBowlerID & ") AND " & _
                                    "PlayDate>=#" & frmGrp.dtFrom.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                                    "PlayDate<=#" & frmGrp.dtTo.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                                    "tblTournamentDays.TournamentID=" & frmGrp.cboTournament.SelectedValue & _
                                    " AND (Ball1<>'X' or " & _
                                    "(FrameNo=10 AND Ball1='X' and Ball2<>'X')) " & _
                                    "ORDER BY Ball1PinsMissed", myApp.myCn)
                        strHeader &= frmGrp.cboTournament.Text

                    Else
                        dtTable = basDataAccess.csiGetDataTable("SELECT " & _
                      "Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed, Ball1, Ball2, Ball3, Split, FrameNo " & _
                      "FROM tblTournamentDays INNER JOIN (tblFrames INNER JOIN tblGames ON tblFrames.GameID = tblGames.GameID) ON tblTournamentDays.TournamentDayID = tblGames.TournamentID " & _
                      "WHERE  " & _
                      "tblTournamentDays.TournamentID IN (SELECT TournamentID FROM tblTournaments WHERE BowlerID=" & iBowlerID & ") AND " & _
                      "PlayDate>=#" & frmGrp.dtFrom.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                      "PlayDate<=#" & frmGrp.dtTo.Value.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "# AND " & _
                      "(Ball1<>'X' or " & _
                      "(FrameNo=10 AND Ball1='X' and Ball2<>'X')) " & _
                      "ORDER BY Ball1PinsMissed", myApp.myCn)
                        strHeader &= " all tournaments "


                    End If
            End Select

            'Add date range to strHeader
            strHeader &= " between " & frmGrp.dtFrom.Value.ToShortDateString & " and " & frmGrp.dtTo.Value.ToShortDateString & "."


            'Initialize variables for counters and such.
            'Now place information into dataset
            Dim dr, dr2, tmpDR As DataRow
            Dim str As String
            Dim c As Integer
            For Each dr In dtTable.Rows
                str = ""
                c = 0
                'Calc for Ball 2 or ball3 for 10th Frame when strike thrown.
                Dim c4, c5 As String
                ' c4 names the column of pins left standing before the spare attempt, and c5 the
                ' column after it. In a tenth frame with a strike and then a non-strike, the leave
                ' comes from ball 2 and the attempt is ball 3.
                c4 = "Ball1PinsMissed"
                c5 = "Ball2PinsMissed"
                If dr("FrameNo") = 10 And _
                                    nz(dr("Ball1"), "") = "X" And _
                                    nz(dr("Ball2"), "") <> "X" Then
                    c4 = "Ball2PinsMissed"
                    c5 = "Ball3PinsMissed"
                End If

                'Business Rule - For FadeOut/Disclude non corrected balls.
                For c = 1 To 10
                    ' Each pin is one bit, pin c at 2^(c-1). A stored value of 5 has the bits for
                    ' pins 1 and 3 set and gives the key "1,3," with its trailing comma.
                    If dr(c4) And (2 ^ (c - 1)) Then str = str & c & "," '2^10 is maximum value of 1023 /Converting to BINARY Value!
                Next

                ' The key string identifies a leave in tmpPractice, so each distinct leave gets
                ' exactly one row.
                Dim arr() As DataRow = dt.Select("Spares='" & str & "'")
                If arr.Length > 0 Then
                    'We found a match - now increment the left figure.

                    arr(0)("QtyLeft") += 1
                    ' A leave counts as made when the after-attempt column is 0. A null there
                    ' falls back to 1 and counts as not made.
                    If nz(dr(c5), CStr(1)) = 0 Then
                        arr(0)("QtyMade") += 1

                    End If
                Else
                    'Add a new record
                    tmpDR = dt.NewRow
                    tmpDR("Spares") = str
                    ' Split is copied only from the first frame that shows this leave.
                    tmpDR("Split") = dr("Split")
                    tmpDR("QtyLeft") = 1
                    If nz(dr(c5), CStr(1)) = 0 Then
                        tmpDR("QtyMade") = 1
                    Else
                        tmpDR("QtyMade") = 0
                    End If
                    dt.Rows.Add(tmpDR)
                End If

            Next

            'Now Remove Extraneious Sets
            Dim iMaxRec As Integer
            Dim j As Integer = 0
            ' Walking backwards lets rows be deleted without skipping any. Leaves converted every
            ' time are dropped, since only misses are reported.
            For j = dt.Rows.Count - 1 To 0 Step -1
                If dt.Rows(j)("QtyLeft") = dt.Rows(j)("QtyMade") Then dt.Rows(j).Delete()
            Next

            ' The product is converted to Integer by rounding: 7 remaining leaves at 25% gives
            ' 1.75, which is kept as 2.
            iMaxRec = dt.Rows.Count * sngPerc
            ' Sorting by QtyLeft descending puts the most frequent leaves first. CurrentRows
            ' excludes anything deleted above.
            Dim drA() As DataRow = dt.Select("", "QtyLeft DESC", DataViewRowState.CurrentRows)
            For Each dr In drA
                ' j enters this loop at -1, left over from the countdown above, so the first
                ' sorted row gets 0 and exactly iMaxRec rows survive. With iMaxRec 2, rows 0 and 1
                ' stay.
                j += 1
                'Only display the top x percent of shots missed.
                If j >= iMaxRec Then
                    dr.Delete()
                End If
            Next
            ' AcceptChanges commits the deletions before the dataset is bound to the report.
            dt.AcceptChanges()

            'Initialize Report
            Dim rpt As New rptMissedSpares
            rpt.SetDataSource(strAllGames)
            ' Parameter 0 receives the kept-row count and parameter 1 the title built above. This
            ' order must match the report's parameter fields.
            rpt.ParameterFields(0).CurrentValues.AddValue(iMaxRec)
            rpt.ParameterFields(1).CurrentValues.AddValue(strHeader)
            Dim frmPrint As New frmPrintPreview
            frmPrint.CrystalReportViewer1.ReportSource = rpt
            frmPrint.ShowDialog()


        Catch Ex As Exception
            MessageBox.Show(Ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Copies the bowler's row and each of the bowler's balls into a typed dataset by column name,
    ''' then previews the ball list report. Every queried column must exist in the matching typed
    ''' table, otherwise the copy fails and the error is shown.
    ''' </summary>
    Public Sub issPrintBallInfo(ByVal iBowlerID As Integer)
        Try
            Dim strAllGames As New sollatraBowlers
            Dim dt As DataTable = basDataAccess.csiGetDataTable("SELECT * FROM tblBowlers WHERE BowlerID=" & iBowlerID, myApp.myCn)
            Dim bdr As DataRow = strAllGames.Tables("tblBowlers").NewRow
            ' Rows(0) requires the bowler to exist. With no matching row, the error is caught and
            ' shown, and no report opens.
            Dim dr As DataRow = dt.Rows(0)
            Dim df As DataColumn

            ' Columns are matched by name, so the copy follows the query's columns rather than the
            ' typed table's column order.
            For Each df In dt.Columns
                bdr(df.ColumnName) = dr(df.ColumnName)
            Next
            strAllGames.Tables("tblBowlers").Rows.Add(bdr)
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblBowlerBalls WHERE BowlerID=" & iBowlerID, myApp.myCn)
            For Each dr In dt.Rows
                bdr = strAllGames.Tables("tblBowlerballs").NewRow
                For Each df In dt.Columns
                    bdr(df.ColumnName) = dr(df.ColumnName)
                Next
                strAllGames.Tables("tblBowlerBalls").Rows.Add(bdr)
            Next
            Dim rpt As New rptBallList
            rpt.SetDataSource(strAllGames)
            Dim frmPrint As New frmPrintPreview
            frmPrint.CrystalReportViewer1.ReportSource = rpt
            frmPrint.ShowDialog()

        Catch Ex As Exception
            MessageBox.Show(Ex.ToString)

        End Try

    End Sub

End Module
