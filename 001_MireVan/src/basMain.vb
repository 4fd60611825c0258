''' <summary>
''' Computes and displays bowling statistics from frame rows, where each row holds ball marks (X for
''' a strike, / for a spare, otherwise a digit) and bitmask columns of the pins left standing. The
''' per-game counters each query tblFrames for one GameID and return a {made, attempts} pair or a
''' single count. The issGetEvent functions sum those pairs over every game of one practice, league
''' day or tournament day, choosing the first nonzero ID in that order, and add a formatted
''' percentage. issLoadGameList and issLoadSpares fill ListViews, and issLoadGameList also inserts
''' any missing game rows. issGetConsecutiveMarks scans a bowler's whole history in date order for
''' the longest run of strikes and the longest run of marks, and every query depends on the shared
''' myApp connection.
''' </summary>
Module basMain
    ''' <summary>
    ''' Shared application object used by every routine here: its myCn connection serves each query,
    ''' OpenMycn and CloseMyCn bracket the insert in issLoadGameList, and mySplits is the table
    ''' issIsSplit searches.
    ''' </summary>
    Public myApp As clsApplication
    ''' <summary>
    ''' Result of issGetConsecutiveMarks: the x fields describe the longest strike run and the s
    ''' fields the longest run of marks (strikes or spares). Start and End hold text of the form
    ''' "&lt;date&gt; Game: n Frame: n", and End names the frame that broke the run, or the tenth
    ''' frame when the run closes there.
    ''' </summary>
    Public Structure Consecutive_Score
        Dim xStart As String
        Dim xEnd As String
        Dim xNum As Integer
        Dim sStart As String
        Dim sEnd As String
        Dim sNum As Integer
    End Structure
#Region "Graphic Constants"
    ''' <summary>
    ''' Single-bit pin masks, with pin n at bit n-1; this is the layout the PinsMissed columns are
    ''' tested against with 2 ^ (i - 1) below. For example, pins 7 and 10 left standing is 64 + 512
    ''' = 576.
    ''' </summary>
    Const cPin_1 As Integer = 1
    Const cPin_2 As Integer = 2
    Const cPin_3 As Integer = 4
    Const cPin_4 As Integer = 8
    Const cPin_5 As Integer = 16
    Const cPin_6 As Integer = 32
    Const cPin_7 As Integer = 64
    Const cPin_8 As Integer = 128
    Const cPin_9 As Integer = 256
    Const cPin_10 As Integer = 512
#End Region
    ''' <summary>
    ''' Walks every frame the bowler has rolled, oldest date first. Two open-run flags and a current
    ''' tally are carried from row to row, and the best tally so far is copied into cHighest after
    ''' each row, so a run can continue across frames, games and events.
    ''' </summary>
    Public Function issGetConsecutiveMarks(ByVal iBowlerID As Integer) As Consecutive_Score
        Try
            Dim r As DataRow
            Dim dt As DataTable
            Dim bSpareStarted As Boolean
            Dim strSQL As String
            Dim bMadeEnd As Boolean
            Dim cHighest As New Consecutive_Score
            Dim cCurrent As New Consecutive_Score
            cHighest.sNum = 0
            cHighest.xNum = 0
            strSQL = ""
            ' The three UNION ALL branches return the same columns for league, tournament and
            ' practice games. DD is the display date and SD is a yyyymmdd key, which sorts as text
            ' in date order.
            strSQL &= " SELECT tblLeagues.BowlerID, format(tblLeagueDays.PlayDate,'mm/dd/yyyy') AS DD, format(tblLeagueDays.PlayDate,'yyyymmdd') AS SD, tblGames.GameNo, tblFrames.FrameNo, tblFrames.Ball1, tblFrames.Ball2, tblFrames.Ball3"
            strSQL &= " FROM ((tblLeagues INNER JOIN tblLeagueDays ON tblLeagues.LeagueID = tblLeagueDays.LeagueID) INNER JOIN tblGames ON tblLeagueDays.LeagueDayID = tblGames.LeagueID) INNER JOIN tblFrames ON tblGames.GameID = tblFrames.GameID"
            strSQL &= " WHERE BowlerID=" & iBowlerID
            strSQL &= " UNION ALL SELECT  tblTournaments.BowlerID, format(tblTournamentDays.PlayDate,'mm/dd/yyyy') as DD, format(tblTournamentDays.PlayDate,'yyyymmdd') AS SD, tblGames.GameNo, tblFrames.FrameNo, tblFrames.Ball1, tblFrames.Ball2, tblFrames.Ball3"
            strSQL &= " FROM ((tblTournaments INNER JOIN tblTournamentDays ON tblTournaments.TournamentID = tblTournamentDays.TournamentID) INNER JOIN tblGames ON tblTournamentDays.TournamentDayID = tblGames.TournamentID) INNER JOIN tblFrames ON tblGames.GameID = tblFrames.GameID"
            strSQL &= " WHERE BowlerID=" & iBowlerID
            strSQL &= " UNION ALL SELECT tblPractices.BowlerID, format(tblPractices.PracticeDate,'mm/dd/yyyy') AS DD, format(tblPractices.PracticeDate,'yyyymmdd') AS SD, tblGames.GameNo, tblFrames.FrameNo, tblFrames.Ball1, tblFrames.Ball2, tblFrames.Ball3"
            strSQL &= " FROM (tblPractices INNER JOIN tblGames ON tblPractices.PracticeID = tblGames.PracticeID) INNER JOIN tblFrames ON tblGames.GameID = tblFrames.GameID"
            strSQL &= " WHERE BowlerID=" & iBowlerID
            ' The result holds one row per frame across all three kinds of event for this bowler.
            dt = basDataAccess.csiGetDataTable(strSQL, myApp.myCn)
            ' These flags are set once, outside the loop, so a run left open by a tenth frame
            ' carries into the first frame of the next game read.
            bMadeEnd = False
            bSpareStarted = False
            ' Rows are ordered only by the SD date key, and any rows that share a date keep
            ' whatever relative order Select gives them.
            For Each r In dt.Select("", "SD")
                With cCurrent
                    If r("FrameNo") < 10 Then
                        '.Strike check
                        Select Case True
                            ' Frames 1-9: a strike either opens a run (and records its start) or
                            ' extends it. For example, X X 7 gives xNum 1, then 2, and the third
                            ' frame closes the run.
                            Case (Not bMadeEnd) And nz(r("Ball1"), "") = "X"
                                bMadeEnd = True
                                .xNum += 1
                                .xStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            Case bMadeEnd And nz(r("Ball1"), "") = "X"
                                .xNum += 1
                                'added to highest once you stop
                            Case bMadeEnd And nz(r("Ball1"), "") <> "X"
                                bMadeEnd = False
                                .xEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                        End Select
                    Else
                        '10th frame check
                        Select Case True
                            ' Tenth frame: the first matching Case wins, so the order matters.
                            ' Three strikes add 3 and leave the run open for the next game.
                            Case (Not bMadeEnd) And nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") = "X" And nz(r("Ball3"), "") = "X"
                                bMadeEnd = True
                                .xNum += 3
                                .xStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            ' X X followed by a non-strike fill ball: the run starts and closes
                            ' within this frame with 2 strikes, so start and end are the same
                            ' frame.
                            Case (Not bMadeEnd) And nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") = "X"
                                bMadeEnd = True
                                .xNum += 2
                                .xStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                .xEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                bMadeEnd = False
                            ' Only the first ball is a strike, so a run of one is opened and
                            ' closed here.
                            Case (Not bMadeEnd) And nz(r("Ball1"), "") = "X"
                                bMadeEnd = True
                                .xNum += 1
                                .xStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                .xEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                bMadeEnd = False

                            ' Ball1 cannot be X here, because the earlier Cases take every Ball1
                            ' strike when no run is open. This matches a spare followed by a
                            ' strike fill ball, which opens a run of one that stays open.
                            Case (Not bMadeEnd) And nz(r("Ball3"), "") = "X"
                                bMadeEnd = True
                                .xNum += 1
                                .xStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            ' An open run that reaches X X X grows by 3 and stays open into the
                            ' next game.
                            Case bMadeEnd And nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") = "X" And nz(r("Ball3"), "") = "X"
                                .xNum += 3
                            ' An open run extended by two tenth-frame strikes ends at the
                            ' non-strike fill ball, so it closes here.
                            Case bMadeEnd And nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") = "X"
                                .xNum += 2
                                bMadeEnd = False
                                .xEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")

                            Case bMadeEnd And nz(r("Ball1"), "") = "X"
                                .xNum += 1
                                bMadeEnd = False
                                .xEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            ' The open run broke on ball 1, but the fill ball is a strike. The
                            ' finished run is offered to cHighest first, and only if it is
                            ' strictly longer. Then a new run of one is started here. For example,
                            ' a run of 4 ending on 8 / X leaves cHighest at 4 or more and restarts
                            ' xNum at 1.
                            Case bMadeEnd And Not (nz(r("Ball1"), "") = "X") And nz(r("Ball3"), "") = "X"
                                bMadeEnd = False
                                .xEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                If .xNum > cHighest.xNum Then
                                    cHighest.xNum = .xNum
                                    cHighest.xStart = .xStart
                                    cHighest.xEnd = .xEnd
                                End If
                                .xNum = 0
                                .xStart = ""
                                .xEnd = ""
                                bMadeEnd = True
                                .xNum += 1
                                .xStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            ' Any other tenth frame without a first-ball strike closes the open
                            ' run.
                            Case bMadeEnd And nz(r("Ball1"), "") <> "X"
                                bMadeEnd = False
                                .xEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                        End Select

                    End If
                    'Spare check
                    If r("FrameNo") < 10 Then
                        Select Case True
                            ' Frames 1-9 mark run: each strike or spare adds 1 to sNum, and a
                            ' frame with neither closes the run.
                            Case (Not bSpareStarted) And (nz(r("Ball1"), "") = "X" Or nz(r("Ball2"), "") = "/")
                                bSpareStarted = True
                                .sNum += 1
                                .sStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            Case bSpareStarted And (nz(r("Ball1"), "") = "X" Or nz(r("Ball2"), "") = "/")
                                .sNum += 1
                            Case bSpareStarted And Not (nz(r("Ball1"), "") = "X") And Not (nz(r("Ball2"), "") = "/")
                                bSpareStarted = False
                                .sEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                        End Select
                    Else
                        Select Case True
                            ' In the tenth frame, marks are counted per ball, so one frame can add
                            ' up to 3. Runs that end with a strike or spare on the last ball stay
                            ' open.
                            Case (Not bSpareStarted) And nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") = "X" And nz(r("Ball3"), "") = "X"
                                bSpareStarted = True
                                .sNum += 3
                                .sStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            Case (Not bSpareStarted) And nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") = "X"
                                bSpareStarted = True
                                .sNum += 2
                                .sStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            ' A strike followed by a spare on balls 2-3 adds 2 and leaves the run
                            ' open.
                            Case (Not bSpareStarted) And nz(r("Ball1"), "") = "X" And nz(r("Ball3"), "") = "/"
                                bSpareStarted = True
                                .sNum += 2
                                .sStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            Case (Not bSpareStarted) And nz(r("Ball2"), "") = "/" And nz(r("Ball3"), "") = "X"
                                bSpareStarted = True
                                .sNum += 2
                                .sStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                            ' A spare with a non-strike fill adds 1, and the run opens and closes
                            ' in this same frame.
                            Case (Not bSpareStarted) And nz(r("Ball2"), "") = "/"
                                bSpareStarted = True
                                .sNum += 1
                                .sStart = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                .sEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                bSpareStarted = False
                            Case bSpareStarted And nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") = "X" And nz(r("Ball3"), "") = "X"
                                .sNum += 3
                            Case bSpareStarted And nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") = "X"
                                .sNum += 2
                            Case bSpareStarted And nz(r("Ball1"), "") = "X" And nz(r("Ball3"), "") = "/"
                                .sNum += 2
                            ' Reached only when the strike is not followed by X X or by a spare on
                            ' ball 3. The strike counts, and the run closes here.
                            Case bSpareStarted And nz(r("Ball1"), "") = "X"
                                .sNum += 1
                                .sEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                bSpareStarted = False
                            Case bSpareStarted And nz(r("Ball2"), "") = "/" And nz(r("Ball3"), "") = "X"
                                .sNum += 2
                            Case bSpareStarted And nz(r("Ball2"), "") = "/"
                                .sNum += 1
                                .sEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                bSpareStarted = False
                            ' Any tenth frame that matches none of the above closes the mark run
                            ' and sets sEnd, whether or not a run was open.
                            Case Else
                                .sEnd = r("DD") & " Game: " & r("GameNo") & " Frame: " & r("FrameNo")
                                bSpareStarted = False
                        End Select
                    End If
                End With

                ' The comparison uses >=, so a tie replaces the earlier run with the later one.
                ' While the run is still open, xEnd is usually blank, so a history that ends
                ' mid-run returns an empty end.
                If cCurrent.xNum >= cHighest.xNum Then
                    cHighest.xNum = cCurrent.xNum
                    cHighest.xStart = cCurrent.xStart
                    cHighest.xEnd = cCurrent.xEnd
                End If
                ' The current tally is cleared only once the run has closed, so an open run keeps
                ' growing on the next row.
                If Not bMadeEnd Then
                    cCurrent.xNum = 0
                    cCurrent.xStart = ""
                    cCurrent.xEnd = ""
                End If
                If cCurrent.sNum >= cHighest.sNum Then
                    cHighest.sNum = cCurrent.sNum
                    cHighest.sStart = cCurrent.sStart
                    cHighest.sEnd = cCurrent.sEnd
                End If
                If Not bSpareStarted Then
                    cCurrent.sNum = 0
                    cCurrent.sStart = ""
                    cCurrent.sEnd = ""
                End If
            Next
            ' If an exception is caught, the message is shown and the function returns a default
            ' Consecutive_Score with zero counts.
            Return cHighest
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Lists every non-strike frame from 1 to 9 of one event as: game, frame, pins left after ball
    ''' 1, then "Yes" if the leave was spared, or "No" plus the pins still standing after ball 2.
    ''' </summary>
    Public Sub issLoadSpares(ByVal myLst As ListView, Optional ByVal iPracticeID As Integer = 0, Optional ByVal iLeagueDayID As Integer = 0, Optional ByVal iTournamentDayID As Integer = 0)
        Try
            Dim r As DataRow
            Dim dt As DataTable
            Dim i As Integer
            Dim li As ListViewItem
            Dim strTmp As String
            Dim strTmp2 As String
            ' The first nonzero ID chooses the query. If all three IDs are zero, the tournament
            ' query runs with ID 0.
            If iPracticeID <> 0 Then
                dt = basDataAccess.csiGetDataTable("SELECT GameNo, tblFrames.* FROM tblGames INNER JOIN tblFrames ON tblGames.GameID=tblFrames.GameID WHERE PracticeID=" & iPracticeID & " ORDER BY GameNo, FrameNo", myApp.myCn)
            ElseIf iLeagueDayID <> 0 Then
                dt = basDataAccess.csiGetDataTable("SELECT GameNo, tblFrames.* FROM tblGames INNER JOIN tblFrames ON tblGames.GameID=tblFrames.GameID WHERE LeagueID=" & iLeagueDayID & " ORDER BY GameNo, FrameNo", myApp.myCn)
            Else
                dt = basDataAccess.csiGetDataTable("SELECT GameNo, tblFrames.* FROM tblGames INNER JOIN tblFrames ON tblGames.GameID=tblFrames.GameID WHERE TournamentID=" & iTournamentDayID & " ORDER BY GameNo, FrameNo", myApp.myCn)
            End If
            ' Painting is suspended while items are added, and EndUpdate in Finally resumes it
            ' even if a query or a row fails.
            myLst.BeginUpdate()
            myLst.Items.Clear()
            i = 0
            For Each r In dt.Rows
                ' Tenth frames and first-ball strikes are skipped, so only frames 1-9 with a leave
                ' appear.
                If r("FrameNo") < 10 Then
                    If nz(r("Ball1"), "") <> "X" Then
                        li = myLst.Items.Add(r("GameNo"))
                        li.SubItems.Add(r("FrameNo"))
                        strTmp = ""
                        ' Decodes the missed-pin bitmask into pin numbers joined by dashes. For
                        ' example, a mask of 5 has bits 0 and 2 set, which gives "1-3".
                        For i = 1 To 10
                            If (2 ^ (i - 1)) And nz(r("Ball1PinsMissed"), "0") Then
                                If strTmp <> "" Then strTmp &= "-"
                                strTmp &= i
                            End If
                        Next
                        li.SubItems.Add(strTmp)
                        ' A spared leave gets only "Yes". An unconverted leave gets "No" and one
                        ' extra column with the pins still standing after ball 2.
                        If (nz(r("Ball2"), "") = "/") Then
                            li.SubItems.Add("Yes")
                        Else
                            li.SubItems.Add("No")
                            strTmp2 = ""
                            For i = 1 To 10
                                If (2 ^ (i - 1)) And nz(r("Ball2pinsmissed"), "0") Then
                                    If strTmp2 <> "" Then strTmp2 &= "-"
                                    strTmp2 &= i
                                End If
                            Next
                            li.SubItems.Add(strTmp2)
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            myLst.EndUpdate()
        End Try
    End Sub
    ''' <summary>
    ''' Builds one row per game number from 1 to iGameCount for the chosen event and returns the sum
    ''' of their scores. Games missing from tblGames are created as a side effect, so calling this
    ''' can change the database.
    ''' </summary>
    Public Function issLoadGameList(ByVal mylst As ListView, ByVal iGameCount As Integer, Optional ByVal iPracticeID As Integer = 0, Optional ByVal iLeagueID As Integer = 0, Optional ByVal iTournamentID As Integer = 0) As Integer
        Try
            Dim myCmd As OleDb.OleDbCommand
            Dim dt As DataTable
            Dim i As Integer
            Dim iPrev As Integer
            Dim iTotal As Integer
            Dim sGames() As DataRow
            Dim li As ListViewItem
            Dim iTmp() As Integer
            Dim r As DataRow
            Dim iNewID As Integer
            ' The list is cleared and refilled on every call. The event ID is chosen in the same
            ' order as the other loaders: practice, then league, then tournament.
            mylst.Items.Clear()
            iPrev = 0
            iTotal = 0
            If iPracticeID <> 0 Then
                dt = basDataAccess.csiGetDataTable("SELECT * FROM tblGames WHERE PracticeID=" & iPracticeID & " ORDER BY GameNo", myApp.myCn)
            ElseIf iLeagueID <> 0 Then
                dt = basDataAccess.csiGetDataTable("SELECT * FROM tblGames WHERE LeagueID=" & iLeagueID & " ORDER BY GameNo", myApp.myCn)
            Else
                dt = basDataAccess.csiGetDataTable("SELECT * FROM tblGames WHERE TournamentID=" & iTournamentID & " ORDER BY GameNo", myApp.myCn)
            End If
            ' Only game numbers 1 to iGameCount get a row. Stored games with a higher GameNo are
            ' neither shown nor counted in the total.
            For i = 1 To iGameCount

                li = mylst.Items.Add(i)
                sGames = dt.Select("GameNo=" & i)

                ' GetUpperBound(0) is -1 for an empty match array, so this branch means the game
                ' exists. Only the first match is used.
                If sGames.GetUpperBound(0) >= 0 Then
                    r = sGames(0)
                    ' The GameID stored in the Tag lets callers find the game behind a row.
                    li.Tag = r("GameID")
                    li.SubItems.Add(nz(r("Score"), ""))
                    ' A blank score adds 0 to the running total.
                    iTotal += nz(r("Score"), "0")
                    iTmp = issGetStrikeCount(CInt(r("GameID")))
                    ' Each statistic shows two columns, "made/attempts" and a percentage formatted
                    ' "0.0%". For example, 6 made of 12 shows "6/12" and "50.0%".
                    li.SubItems.Add(iTmp(0) & "/" & iTmp(1))
                    li.SubItems.Add(Format((issSafeDivide(iTmp(0), iTmp(1))), "0.0%"))
                    iTmp = issGetSpareCount(CInt(r("GameiD")))
                    li.SubItems.Add(iTmp(0) & "/" & iTmp(1))
                    li.SubItems.Add(Format(issSafeDivide(iTmp(0), iTmp(1)), "0.0%"))
                    iTmp = issGetPocketHitCount(CInt(r("GameID")))
                    li.SubItems.Add(iTmp(0) & "/" & iTmp(1))
                    li.SubItems.Add(Format(issSafeDivide(iTmp(0), iTmp(1)), "0.0%"))
                    iTmp = issGetSinglePinSpareCount(CInt(r("GameID")))
                    li.SubItems.Add(iTmp(0) & "/" & iTmp(1))
                    li.SubItems.Add(Format(issSafeDivide(iTmp(0), iTmp(1)), "0.0%"))
                    ' Rows with a score of 290 or higher are highlighted in yellow.
                    If nz(r("Score"), "0") >= 290 Then
                        li.BackColor = Color.Yellow
                    End If
                Else
                    ' Inserts the missing game with this GameNo under the event's ID and
                    ' ScoreStyle 1.
                    myCmd = New OleDb.OleDbCommand()
                    If iPracticeID <> 0 Then
                        myCmd.CommandText = "INSERT INTO tblGames (GameNo, PracticeID, ScoreStyle) VALUES(" & i & ", " & iPracticeID & ", 1)"
                    ElseIf iLeagueID <> 0 Then
                        myCmd.CommandText = "INSERT INTO tblGames (GameNo, LeagueID, ScoreStyle) VALUES(" & i & ", " & iLeagueID & ", 1)"
                    Else
                        myCmd.CommandText = "INSERT INTO tblGames (GameNo, TournamentID, ScoreStyle) VALUES(" & i & ", " & iTournamentID & ", 1)"
                    End If
                    myCmd.Connection = myApp.myCn
                    ' The shared connection is opened only for the insert and then closed.
                    myApp.OpenMycn()
                    myCmd.ExecuteNonQuery()
                    myApp.CloseMyCn()
                    ' The new game's ID is taken as the highest GameID in the whole table, found
                    ' by sorting descending in the lookup criteria.
                    iNewID = issDlookup("tblGames", "GameID", "1=1 ORDER BY GameID Desc", myApp.myCn)
                    li.Tag = iNewID
                    ' Nine blank cells match the nine columns filled for an existing game: score
                    ' plus four made/percentage pairs.
                    li.SubItems.Add("")
                    li.SubItems.Add("")
                    li.SubItems.Add("")
                    li.SubItems.Add("")
                    li.SubItems.Add("")
                    li.SubItems.Add("")
                    li.SubItems.Add("")
                    li.SubItems.Add("")
                    li.SubItems.Add("")
                End If
            Next
            ' If an exception is caught, the function returns 0 after showing the message.
            Return iTotal
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' A leave is a split when its missed-pin bitmask appears in the Split column of
    ''' myApp.mySplits. The match is on the exact mask value, so extra pins left standing make a
    ''' different mask.
    ''' </summary>
    Public Function issIsSplit(ByVal iPinMissed As Integer) As Boolean
        If myApp.mySplits.Select("Split=" & iPinMissed).GetUpperBound(0) >= 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns the GameIDs of one event, chosen by the first nonzero ID. If all three IDs are zero,
    ''' dt is never assigned and Nothing is returned, so callers then fail on dt.Rows and show that
    ''' exception.
    ''' </summary>
    Public Function issGetEventStatDT(ByVal iPracticeID As Integer, ByVal iLeagueDayID As Integer, ByVal iTournamentDayID As Integer) As DataTable
        Try
            Dim dt As DataTable
            If iPracticeID <> 0 Then
                dt = basDataAccess.csiGetDataTable("SELECT GameID FROM tblGames WHERE PracticeID=" & iPracticeID, myApp.myCn)
            ElseIf iLeagueDayID <> 0 Then
                dt = basDataAccess.csiGetDataTable("SELECT GameID FROM tblGames WHERE LeagueID=" & iLeagueDayID, myApp.myCn)
            ElseIf iTournamentDayID <> 0 Then
                dt = basDataAccess.csiGetDataTable("SELECT GameID FROM tblGames WHERE TournamentID=" & iTournamentDayID, myApp.myCn)
            End If
            Return dt
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Sums issGetStrikeCount over every game of the event and returns text {strikes, attempts,
    ''' percentage}.
    ''' </summary>
    Public Function issGetEventStrikeCount(Optional ByVal iPracticeID As Integer = 0, Optional ByVal iLeagueDayID As Integer = 0, Optional ByVal iTournamentDayID As Integer = 0) As String()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnValue() As String
            Dim s() As Integer
            dt = issGetEventStatDT(iPracticeID, iLeagueDayID, iTournamentDayID)
            i = 0
            j = 0
            For Each r In dt.Rows
                s = issGetStrikeCount(r("GameID"))
                i += s(0)
                j += s(1)
            Next
            ' ReDim with an upper bound of 2 gives three elements. Each integer is converted to
            ' text when it is stored.
            ReDim returnValue(2)
            returnValue(0) = ""
            returnValue(1) = ""
            returnValue(2) = ""
            returnValue(0) = i
            returnValue(1) = j
            ' The ratio from issSafeDivide is formatted with "0.0%", which multiplies by 100. For
            ' example, 12 of 40 gives "30.0%".
            returnValue(2) = Format(issSafeDivide(i, j), "0.0%")
            Return returnValue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Same aggregation as the strike version, using the {spared, attempts} pairs from
    ''' issGetSpareCount.
    ''' </summary>
    Public Function issGetEventSpareCount(Optional ByVal iPracticeID As Integer = 0, Optional ByVal iLeagueDayID As Integer = 0, Optional ByVal iTournamentDayID As Integer = 0) As String()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnValue() As String
            Dim s() As Integer
            dt = issGetEventStatDT(iPracticeID, iLeagueDayID, iTournamentDayID)
            i = 0
            j = 0
            For Each r In dt.Rows
                s = issGetSpareCount(r("GameID"))
                i += s(0)
                j += s(1)
            Next
            ReDim returnValue(2)
            returnValue(0) = ""
            returnValue(1) = ""
            returnValue(2) = ""
            returnValue(0) = i
            returnValue(1) = j
            returnValue(2) = Format(issSafeDivide(i, j), "0.0%")
            Return returnValue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Sums pocket hits and the frames counted for them across the event's games.
    ''' </summary>
    Public Function issGetEventPocketCount(Optional ByVal iPracticeID As Integer = 0, Optional ByVal iLeagueDayID As Integer = 0, Optional ByVal iTournamentDayID As Integer = 0) As String()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnValue() As String
            Dim s() As Integer
            dt = issGetEventStatDT(iPracticeID, iLeagueDayID, iTournamentDayID)
            i = 0
            j = 0
            For Each r In dt.Rows
                s = issGetPocketHitCount(r("GameID"))
                i += s(0)
                j += s(1)
            Next
            ReDim returnValue(2)
            returnValue(0) = ""
            returnValue(1) = ""
            returnValue(2) = ""
            returnValue(0) = i
            returnValue(1) = j
            returnValue(2) = Format(issSafeDivide(i, j), "0.0%")
            Return returnValue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Sums converted splits and split leaves across the event's games.
    ''' </summary>
    Public Function issGetEventSplitCount(Optional ByVal iPracticeID As Integer = 0, Optional ByVal iLeagueDayID As Integer = 0, Optional ByVal iTournamentDayID As Integer = 0) As String()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnValue() As String
            Dim s() As Integer
            dt = issGetEventStatDT(iPracticeID, iLeagueDayID, iTournamentDayID)
            i = 0
            j = 0
            For Each r In dt.Rows
                s = issGetSplitCount(r("GameID"))
                i += s(0)
                j += s(1)
            Next
            ReDim returnValue(2)
            returnValue(0) = ""
            returnValue(1) = ""
            returnValue(2) = ""
            returnValue(0) = i
            returnValue(1) = j
            returnValue(2) = Format(issSafeDivide(i, j), "0.0%")
            Return returnValue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' issGetOpenCount returns a single count rather than a pair, so only element 0 is filled and
    ''' the other two elements are empty.
    ''' </summary>
    Public Function issGetEventOpenCount(Optional ByVal iPracticeID As Integer = 0, Optional ByVal iLeagueDayID As Integer = 0, Optional ByVal iTournamentDayID As Integer = 0) As String()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim returnValue() As String
            dt = issGetEventStatDT(iPracticeID, iLeagueDayID, iTournamentDayID)
            i = 0
            For Each r In dt.Rows
                i += issGetOpenCount(r("GameID"))
            Next
            ReDim returnValue(2)
            returnValue(0) = i
            returnValue(1) = ""
            returnValue(2) = ""
            Return returnValue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Sums single-pin conversions and attempts from issGetSinglePinSpareCount across the event's
    ''' games.
    ''' </summary>
    Public Function issGetEventSinglePinCount(Optional ByVal iPracticeID As Integer = 0, Optional ByVal iLeagueDayID As Integer = 0, Optional ByVal iTournamentDayID As Integer = 0) As String()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnValue() As String
            Dim s() As Integer
            dt = issGetEventStatDT(iPracticeID, iLeagueDayID, iTournamentDayID)
            i = 0
            j = 0
            For Each r In dt.Rows
                s = issGetSinglePinSpareCount(r("GameID"))
                i += s(0)
                j += s(1)
            Next
            ReDim returnValue(2)
            returnValue(0) = ""
            returnValue(1) = ""
            returnValue(2) = ""
            returnValue(0) = i
            returnValue(1) = j
            returnValue(2) = Format(issSafeDivide(i, j), "0.0%")
            Return returnValue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Returns {strikes, strike chances} for one game. Each frame is one chance, and the tenth
    ''' frame adds a chance for each extra ball that faces a full rack. For example, a tenth of X X
    ''' X is 3 of 3, X 7 2 is 1 of 2, and 7 / X is 1 of 2, which makes a perfect game 12 of 12.
    ''' </summary>
    Public Function issGetStrikeCount(ByVal iGameID As Integer) As Integer()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnvalue() As Integer
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblFrames WHERE GameID=" & iGameID, myApp.myCn)
            j = 0 'strikes
            i = 0 'Attempts
            For Each r In dt.Rows
                i += 1
                If nz(r("Ball1"), "") = "X" Then j += 1
                ' A first-ball strike in the tenth gives ball 2 a fresh rack, so it counts as
                ' another chance.
                If nz(r("FrameNo"), "0") = 10 Then
                    If nz(r("Ball1"), "") = "X" Then
                        i += 1
                        If nz(r("Ball2"), "") = "X" Then j += 1
                    End If
                    ' Ball 3 faces a fresh rack only after ball 2 is a strike or a spare. After X
                    ' X this runs together with the check above, for 3 chances in total.
                    If nz(r("Ball2"), "") = "X" Or nz(r("Ball2"), "") = "/" Then i += 1
                    If nz(r("Ball3"), "") = "X" Then j += 1
                End If
            Next
            ReDim returnvalue(1)
            returnvalue(0) = j
            returnvalue(1) = i
            Return returnvalue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Returns {spares made, spare chances}. Each frame whose first ball is not a strike is one
    ''' chance, made when ball 2 is "/". In the tenth frame, a strike followed by a non-strike gives
    ''' a second chance on ball 3. For example, X 8 / counts 1 of 1.
    ''' </summary>
    Public Function issGetSpareCount(ByVal iGameID As Integer) As Integer()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnvalue() As Integer
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblFrames WHERE GameID=" & iGameID, myApp.myCn)
            j = 0 'sucessfully spared
            i = 0 'Attempts
            For Each r In dt.Rows
                If nz(r("Ball1"), "") <> "X" Then i += 1
                If nz(r("Ball2"), "") = "/" Then j += 1
                If r("FrameNo") = 10 Then
                    If (nz(r("Ball1"), "") = "X" And nz(r("ball2"), "") <> "X") Then i += 1
                    If nz(r("Ball3"), "") = "/" Then j += 1
                End If
            Next
            ReDim returnvalue(1)
            returnvalue(0) = j
            returnvalue(1) = i
            Return returnvalue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Returns {converted, chances} for one-pin leaves. A first ball of 9 leaves one pin, and so
    ''' does a 9 on ball 2 after a strike on ball 1, which is converted by a spare on ball 3.
    ''' </summary>
    Public Function issGetSinglePinSpareCount(ByVal iGameID As Integer) As Integer()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnvalue() As Integer
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblFrames WHERE GameID=" & iGameID, myApp.myCn)
            j = 0
            i = 0
            For Each r In dt.Rows
                If nz(r("Ball1"), "") = "9" Then
                    i += 1
                    If nz(r("Ball2"), "") = "/" Then j += 1
                End If
                ' This check does not look at FrameNo, so it applies to any row where a strike is
                ' followed by a 9 on ball 2.
                If nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") = "9" Then
                    i += 1
                    If nz(r("ball3"), "") = "/" Then j += 1
                End If
            Next
            ReDim returnvalue(1)
            returnvalue(0) = j
            returnvalue(1) = i
            Return returnvalue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Returns {frames flagged PocketHit, frames counted}, so a complete game has 10 chances.
    ''' </summary>
    Public Function issGetPocketHitCount(ByVal iGameId As Integer) As Integer()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnvalue() As Integer
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblFrames WHERE GameID=" & iGameId, myApp.myCn)
            j = 0
            i = 0
            For Each r In dt.Rows
                If nz(r("PocketHit"), False) Then j += 1
                i += 1
            Next
            ReDim returnvalue(1)
            returnvalue(0) = j
            returnvalue(1) = i
            Return returnvalue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Counts frames with neither a strike nor a spare. In the tenth frame at most one of the two
    ''' checks can match, because they require opposite results on ball 1.
    ''' </summary>
    Public Function issGetOpenCount(ByVal iGameID As Integer) As Integer
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblFrames WHERE GameID=" & iGameID, myApp.myCn)
            i = 0
            For Each r In dt.Rows
                If r("FrameNo") <> 10 Then
                    If nz(r("Ball1"), "") <> "X" And nz(r("Ball2"), "") <> "/" Then i += 1
                Else
                    ' After a tenth-frame strike, a leave on ball 2 that ball 3 does not spare
                    ' counts as an open. For example, X 7 2 counts 1.
                    If nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") <> "X" And nz(r("Ball3"), "") <> "/" Then i += 1
                    If nz(r("Ball1"), "") <> "X" And nz(r("Ball2"), "") <> "/" Then i += 1
                End If
            Next
            Return i
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Returns {splits converted, split leaves}. A leave is a split when issIsSplit accepts its
    ''' missed-pin mask, and it is converted when the next ball leaves a missed-pin mask of 0.
    ''' </summary>
    Public Function issGetSplitCount(ByVal iGameID As Integer) As Integer()
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim returnvalue() As Integer
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblFrames WHERE GameID=" & iGameID, myApp.myCn)
            j = 0
            i = 0
            For Each r In dt.Rows
                If r("FrameNo") <> 10 Then
                    If issIsSplit(nz(r("Ball1PinsMissed"), 0)) Then
                        i += 1
                        If nz(r("Ball2PinsMissed"), "0") = 0 Then j += 1
                    End If
                Else
                    ' In the tenth frame, a strike followed by a non-strike makes ball 2's leave
                    ' the one checked, and ball 3 is the conversion attempt.
                    If nz(r("Ball1"), "") = "X" And Not (nz(r("Ball2"), "") = "X") Then
                        If issIsSplit(nz(r("Ball2PinsMissed"), 0)) Then
                            i += 1
                            If nz(r("Ball3PinsMissed"), "0") = 0 Then j += 1
                        End If
                    End If
                    ' Without a first-ball strike, the tenth frame is checked like frames 1-9.
                    If nz(r("Ball1"), "") <> "X" Then
                        If issIsSplit(nz(r("Ball1PinsMissed"), 0)) Then
                            i += 1
                            If nz(r("Ball2PinsMissed"), "0") = 0 Then j += 1
                        End If
                    End If
                End If
            Next
            ReDim returnvalue(1)
            returnvalue(0) = j
            returnvalue(1) = i
            Return returnvalue
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Returns the percentage of frames in one game in which the given pin was still standing after
    ''' the first ball on a full rack. In the tenth frame, a leave on ball 2 after a strike also
    ''' counts.
    ''' </summary>
    Public Function issCalcMissPinPercentage(ByVal iPin As Integer, ByVal iGameID As Integer) As Double
        Try
            Dim dt As DataTable
            Dim r As DataRow
            Dim i As Integer
            Dim j As Integer
            Dim k As Integer
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblFrames WHERE GameID=" & iGameID, myApp.myCn)
            i = 0
            ' The denominator starts at 10 frames. It becomes 11 only when the tenth-frame ball-2
            ' leave includes this pin.
            j = 10
            ' k is the bit for the pin. For example, pin 5 gives 2 ^ 4 = 16, tested against each
            ' missed-pin mask.
            k = 2 ^ (iPin - 1)
            For Each r In dt.Rows
                If r("FrameNo") <> 10 Then
                    If k And nz(r("Ball1PinsMissed"), 0) Then i += 1
                Else
                    If nz(r("Ball1"), "") = "X" And nz(r("Ball2"), "") <> "X" Then
                        If k And nz(r("Ball2PinsMissed"), 0) Then
                            i += 1
                            j = 11
                        End If
                    End If
                    If nz(r("Ball1"), "") <> "X" Then
                        If k And nz(r("Ball1PinsMissed"), 0) Then i += 1
                    End If
                End If
            Next
            ' For example, pin 7 left standing in 3 frames of a game without the tenth-frame extra
            ' gives 3 / 10 * 100 = 30.
            Return (issSafeDivide(i, j) * 100)

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Returns the house name for an ID, but only the "LeagueID" type is handled. Any other sIDType
    ''' leaves the result unset, so the function returns Nothing.
    ''' </summary>
    Public Function csiGetCenterName(ByVal iID As Integer, ByVal sIDType As String) As String
        Try
            Dim i As Integer
            i = 0
            Select Case sIDType
                Case "LeagueID"
                    ' A league with no HouseID becomes 0, and the house lookup then uses
                    ' HouseID=0.
                    i = nz(issDlookup("tblLeagues", "HouseID", "LeagueID=" & iID, myApp.myCn), "0")
                    csiGetCenterName = nz(issDlookup("tblHouses", "HouseName", "HouseID=" & i, myApp.myCn), "")
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function


End Module
