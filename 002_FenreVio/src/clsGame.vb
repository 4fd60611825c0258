''' <summary>
''' Scores one bowling game held as a row in tblGames plus ten rows in tblFrames. issLoadData must
''' run first: it finds or creates the game row and its frames, and caches them in drGame and
''' drrFrames. The other methods work on those cached rows. issUpdateFrameScores writes a running
''' total into each frame's FrameScore and the final total into the game's Score. issSaveGameData
''' writes the game out through the practice, league or tournament save routine, picked by which ID
''' the game row carries. Each method catches its own exceptions and shows them in a message box
''' instead of passing them on.
''' </summary>
Public Class clsGame
    ''' <summary>
    ''' Frame rows for the current game, sorted by FrameNo, so index n-1 holds frame n.
    ''' </summary>
    Private drrFrames As DataRow()
    Private drGame As DataRow
    Private _iGameID As Integer

    Public Function issLoadData(ByVal ds As DataSet, ByVal iGameID As Integer) As DataRow
        Try

            _iGameID = iGameID
            ' Any existing row with this GameID is reused; otherwise a new game row is built
            ' below.
            Dim drr() As DataRow = ds.Tables("tblGames").Select("GameID=" & _iGameID)

            If drr.GetUpperBound(0) >= 0 Then
                drGame = drr(0)
            Else
                drGame = ds.Tables("tblGames").NewRow
                ' The new GameID is one more than the value issDlookup returns with GameID sorted
                ' descending, with "0" passed to nz as its fallback; if the lookup yields 7, the
                ' new game gets 8.
                drGame("GameID") = nz(issDlookup("GameID", "", "GameID Desc", ds.Tables("tblGames")), "0") + 1
                ' The ID held in the field is replaced by the generated one, so the frame lookups
                ' below match the new row.
                _iGameID = CInt(drGame("GameID"))
                ds.Tables("tblGames").Rows.Add(drGame)
            End If

            drrFrames = ds.Tables("tblFrames").Select("GameID=" & _iGameID, "FrameNo")

            ' A game with no frames gets exactly ten, numbered 1 to 10.
            If drrFrames.GetUpperBound(0) = -1 Then
                For X As Integer = 1 To 10
                    Dim drf As DataRow
                    drf = ds.Tables("tblFrames").NewRow
                    drf("GameID") = _iGameID
                    drf("FrameNo") = X
                    ' Each frame row is added before the next FrameID lookup runs against the same
                    ' table, so the ten new rows get successive IDs.
                    drf("FrameiD") = nz(issDlookup("FrameID", "", "FrameID DESC", ds.Tables("tblFrames")), "0") + 1
                    ds.Tables("tblFrames").Rows.Add(drf)

                Next
            End If
            ' The rows are selected again so the cache includes any frames just added, in FrameNo
            ' order, which issGetFrameRow's indexing depends on.
            drrFrames = ds.Tables("tblFrames").Select("GameID=" & _iGameID, "FrameNo")
            ' On an exception the function returns Nothing, because the return value is never
            ' assigned.
            issLoadData = drGame

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function


    Public Function issGetFrameRow(ByVal iFrame As Integer) As DataRow
        Try
            ' Frame numbers are 1-based. A number outside the cached range throws, shows a message
            ' and falls through to Nothing, which the scoring code checks for.
            Return drrFrames(iFrame - 1)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

        Return Nothing
    End Function


    Public Sub issSaveGameData()
        Try
            Dim iID As Integer
            Dim sBowler, sDate As String
            sDate = ""
            sBowler = ""
            iID = 0

            ' Select Case True takes the first nonzero ID in the order practice, league,
            ' tournament, so only one save routine runs.
            Select Case True

                Case nz(drGame("PracticeID"), CStr(0)) <> 0
                    ' This game is for a practice
                    sBowler = nz(issDlookup("BowlerName", "BowlerID=" & nz(issDlookup("BowlerID", "PracticeID=" & drGame("PracticeID"), "", dsPractice.Tables("tblPractices")), "0"), "", dsBowlers.Tables("tblBowlers")), "")
                    ' Practice games are saved under the bowler's name and a file named after the
                    ' practice date, such as 03-14-2021.xml.
                    sDate = Format(issDlookup("PracticeDate", "PracticeID=" & drGame("PracticeID"), "", dsPractice.Tables("tblPractices")), "MM-dd-yyyy")
                    issSavePracticeDS(sBowler, sDate & ".xml")

                Case nz(drGame("LeagueID"), CStr(0)) <> 0

                    ' The game's LeagueID column is matched against LeagueDayID in tblLeagueDays
                    ' to get the league's own LeagueID.
                    iID = issDlookup("LeagueID", "LeagueDayID=" & drGame("leagueID"), "", dsLeague.Tables("tblLeagueDays"))
                    sBowler = nz(issDlookup("BowlerName", "BowlerID=" & nz(issDlookup("BowlerID", "LeagueID=" & iID, "", dsLeague.Tables("tblLeagues")), "0"), "", dsBowlers.Tables("tblBowlers")), "")
                    ' The league name, not a date, becomes the file name.
                    sDate = issDlookup("LeagueName", "LeagueID=" & iID, "", dsLeague.Tables("tblLeagues"))
                    issSaveLeagueDS(sBowler, sDate & ".xml")


                Case nz(drGame("TournamentID"), CStr(0)) <> 0

                    ' The game's TournamentID is matched against TournamentDayID in the same way
                    ' as the league case.
                    iID = issDlookup("TournamentID", "TournamentDayID=" & drGame("TournamentID"), "", dsTournaments.Tables("tblTournamentDays"))
                    sBowler = nz(issDlookup("BowlerName", "BowlerID=" & nz(issDlookup("BowlerID", "TournamentID=" & iID, "", dsTournaments.Tables("tblTournaments")), "0"), "", dsBowlers.Tables("tblBowlers")), "")
                    sDate = issDlookup("TournamentName", "TournamentID=" & iID, "", dsTournaments.Tables("tblTournaments"))
                    issSaveTourneyDS(sBowler, sDate & ".xml")


            End Select


        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub


    Public Sub issUpdateFrameScores()
        Try
            Dim drf As DataRow
            Dim iScore As Integer
            Dim drn, drn2, drn9 As DataRow

            iScore = 0

            ' FrameScore is cumulative. Each frame starts from the previous frame's total and adds
            ' its own pins plus any strike or spare bonus.
            For Each drf In drrFrames
                iScore = 0
                If CInt(drf("FrameNo")) <> 1 Then
                    drn = issGetFrameRow(CInt(drf("FrameNo")) - 1)
                    ' Scoring stops at the first frame whose predecessor has no FrameScore yet.
                    If nz(drn("FrameScore"), "") = "" Then Exit For
                    iScore = nz(drn("FrameScore"), "0")
                End If

                Select Case nz(drf("Ball1"), "").ToUpper
                    Case "X"
                        iScore += 10
                        ' In frame 10 a strike's bonus comes from that frame's own Ball2 and
                        ' Ball3. For X, 7, / the frame adds 10+7+(10-7)=20.
                        If drf("FrameNo") = 10 Then
                            Select Case nz(drf("Ball2"), "")
                                Case "X"
                                    iScore += 10
                                Case "", "-"
                                    iScore += 0
                                Case Else
                                    iScore += CInt(drf("Ball2"))
                            End Select

                            Select Case nz(drf("Ball3"), "")
                                Case "X"
                                    iScore += 10
                                Case "/"
                                    iScore += 10 - CInt(Val(nz(drf("Ball2"), "")))
                                Case "", "-"
                                    iScore += 0
                                Case Else
                                    iScore += CInt(drf("Ball3"))
                            End Select
                        Else
                            ' For frames 1 to 9 a strike's bonus comes from the next one or two
                            ' balls bowled.
                            drn2 = issGetFrameRow(CInt(drf("FrameNo")) + 1)
                            If Not drn2 Is Nothing Then
                                Select Case nz(drn2("Ball1"), "")
                                    Case "X"
                                        iScore += 10
                                    Case "-", ""
                                        iScore += 0
                                    Case Else
                                        iScore += CInt(drn2("Ball1"))

                                End Select

                                ' Frame 10 holds both bonus balls after a strike in frame 9, so
                                ' its Ball2 supplies the second ball.
                                If drn2("FrameNo") = 10 Then
                                    ' Score from drn2 (frame 10)


                                    Select Case nz(drn2("Ball2"), "")
                                        Case "X"
                                            iScore += 10
                                        Case "/"
                                            iScore += 10 - CInt(drn2("Ball1"))
                                        Case "-", ""
                                            iScore += 0
                                        Case Else
                                            iScore += CInt(drn2("Ball2"))
                                    End Select
                                Else
                                    ' A strike in the next frame ends that frame, so the second
                                    ' bonus ball is the first ball of the frame after. For X, X, 6
                                    ' in frames 3 to 5, frame 3 adds 26.
                                    If nz(drn2("Ball1"), "") = "X" Then
                                        ' Need second value
                                        drn2 = issGetFrameRow(CInt(drf("FrameNo")) + 2)
                                        Select Case nz(drn2("Ball1"), "")
                                            Case "X"
                                                iScore += 10
                                            Case "-", ""
                                                iScore += 0
                                            Case Else
                                                iScore += CInt(drn2("Ball1"))
                                        End Select

                                    Else
                                        ' Otherwise the next frame's second ball counts, and a
                                        ' spare adds only the pins its first ball left. For X then
                                        ' 7, / frame 3 adds 10+7+3=20.
                                        Select Case nz(drn2("Ball2"), "")
                                            Case "/"
                                                iScore += 10 - CInt(Val(nz(drn2("Ball1"), "")))
                                            Case "-", ""
                                            Case Else
                                                iScore += CInt(drn2("Ball2"))
                                        End Select

                                    End If

                                End If
                            End If
                        End If

                    Case Else
                        ' An empty, "-" or "0" first ball scores nothing. Any other value is read
                        ' as a pin count.
                        If nz(drf("Ball1"), "") = "" Or nz(drf("Ball1"), "") = "-" Or nz(drf("Ball1"), "") = "0" Then
                            ' We have a bowler defined but no score
                            iScore += 0
                        Else
                            ' We have a bowler defined - there is just a number
                            iScore += CInt(nz(drf("Ball1"), CStr(0)))
                        End If

                        Select Case nz(drf("Ball2"), "").ToUpper
                            Case "/"
                                ' A spare makes the frame 10 in total, whatever the first ball
                                ' was, before its bonus is added.
                                iScore += 10 - CInt(Val(nz(drf("Ball1"), CStr(0))))
                                ' A spare in frame 10 takes its bonus from Ball3. In earlier
                                ' frames it comes from the next frame's first ball.
                                If drf("frameno") = 10 Then
                                    Select Case nz(drf("Ball3"), "")
                                        Case "X"
                                            iScore += 10
                                        Case "", "-"
                                            iScore += 0
                                        Case Else
                                            iScore += CInt(drf("Ball3"))
                                    End Select
                                Else
                                    drn9 = issGetFrameRow(CInt(drf("FrameNo")) + 1)
                                    If Not drn9 Is Nothing Then
                                        Select Case nz(drn9("Ball1"), "")
                                            Case "X"
                                                iScore += 10
                                            Case "-", ""
                                                iScore += 0
                                            Case Else
                                                iScore += CInt(drn9("Ball1"))
                                        End Select
                                    End If
                                End If

                            Case "", "-"
                                ' We have a bowler defined but no score
                                iScore += 0
                            Case Else
                                ' We have a bowler defined - there is just a number
                                iScore += CInt(drf("ball2"))

                        End Select

                End Select

                ' The running total is written back into the cached frame row and then carried
                ' forward as the next frame's starting value.
                drf("FrameScore") = iScore
            Next
            ' The game score is the last total computed in the loop.
            drGame("Score") = iScore
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
End Class
