Imports System.Data.OleDb

''' <summary>
''' Holds one game row and its ten frame rows, and recomputes frame scores before each save.
''' </summary>
Public Class clsGameData
   Private daGame, daFrames As OleDbDataAdapter
   Private dtGame, dtFrames As DataTable
   Private drGame As DataRow
   Private _iGameID As Integer
   Public Sub issLoadData(ByVal iGameID As Integer)
      Try
         'get game and frames data for a given game

         Dim dRows() As DataRow
         Dim drNew As DataRow
         Dim i As Integer

         _iGameID = iGameID

         daGame = basDataAccess.csiGetDataAdapter("tblGames", myApp.myCn, "GameID", "GameID=" & _iGameID, "", True)
         dtGame = New DataTable
         daGame.Fill(dtGame)
         If dtGame.Rows.Count > 0 Then
            drGame = dtGame.Rows(0)
         Else
            drGame = dtGame.NewRow
            dtGame.Rows.Add(drGame)
            daGame.Update(dtGame)
            ' When no game matches the given ID, a new game row is saved, _iGameID becomes the
            ' largest GameID found, which is that row's, and both tables below are loaded for it.
            _iGameID = clsUtilities.issDlookup("tblGames", "GameID", "1=1 ORDER BY GameID Desc", myApp.myCn)
            daGame = basDataAccess.csiGetDataAdapter("tblGames", myApp.myCn, "GameID", "GameID=" & _iGameID, "", True)
            dtGame = New DataTable
            daGame.Fill(dtGame)
         End If

         daFrames = basDataAccess.csiGetDataAdapter("tblFrames", myApp.myCn, "FrameID", "GameID=" & _iGameID, "", True)
         dtFrames = New DataTable
         daFrames.Fill(dtFrames)
         'need to make sure frames are in DB, if there are none for a frame, create them
         For i = 1 To 10
            dRows = dtFrames.Select("FrameNo=" & i)
            ' An empty Select result has an upper bound of -1, which means the frame is missing.
            If dRows.GetUpperBound(0) < 0 Then
               drNew = dtFrames.NewRow
               drNew("GameID") = _iGameID
               drNew("FrameNo") = i
               dtFrames.Rows.Add(drNew)
            Else
               drNew = dRows(0)
            End If
            ' A game entered on the game strip (frmGame) keeps its balls and the pins left by
            ' ball 1 ("7,10,") in tblGames; they are carried over to the frame, the pins as a mask.
            If Not IsDBNull(drGame("Frame" & i & "x1")) Then
               drNew("Ball1") = drGame("Frame" & i & "x1")
               drNew("Ball2") = drGame("Frame" & i & "x2")
               If i = 10 Then drNew("Ball3") = drGame("Frame10x3")
               drNew("Ball1PinsMissed") = 0
               For Each sPin As String In clsUtilities.nz(drGame("Frame" & i & "Pins"), "").Split(","c)
                  If IsNumeric(sPin) Then drNew("Ball1PinsMissed") += 2 ^ (CInt(sPin) - 1)
               Next
               ' A spare leaves no pin after its ball; the pins left after an open ball weren't
               ' recorded, and null counts as missed. In the tenth after a strike the pins marked are
               ' the leave that ball 3 faced.
               drNew("Ball2PinsMissed") = IIf(clsUtilities.nz(drNew("Ball2"), "") = "/", 0, DBNull.Value)
               If i = 10 AndAlso drNew("Ball1") = "X" AndAlso clsUtilities.nz(drNew("Ball2"), "") <> "X" Then drNew("Ball2PinsMissed") = drNew("Ball1PinsMissed")
               If i = 10 Then drNew("Ball3PinsMissed") = IIf(clsUtilities.nz(drNew("Ball3"), "") = "/", 0, DBNull.Value)
               drNew("Split") = basMain.issIsSplit(drNew("Ball1PinsMissed"))
            End If
         Next
         ' The added frames are scored and written before the table is refilled.
         issSaveGameData()

         ' Refill from the database so dtFrames holds the stored rows rather than the ones added
         ' above.
         daFrames = basDataAccess.csiGetDataAdapter("tblFrames", myApp.myCn, "FrameID", "GameID=" & _iGameID, "", True)
         dtFrames = New DataTable
         daFrames.Fill(dtFrames)
      Catch ex As Exception
         MessageBox.Show(ex.ToString)
      End Try
   End Sub
   ''' <summary>
   ''' Adds the frame to dtFrames when it is missing; it is written only by issSaveGameData. Nothing
   ''' is returned only after an exception.
   ''' </summary>
   Public Function issGetFrameRow(ByVal iFrame As Integer) As DataRow
      Try
         Dim dRows() As DataRow
         dRows = dtFrames.Select("FrameNo=" & iFrame)
         If dRows.GetUpperBound(0) >= 0 Then
            Return dRows(0)
         Else
            'frame record doesn't exist, so we'll create one
            Dim drNew As DataRow
            drNew = dtFrames.NewRow
            drNew("FrameNo") = iFrame
            drNew("GameID") = _iGameID
            dtFrames.Rows.Add(drNew)
            Return drNew
         End If
      Catch ex As Exception
         MessageBox.Show(ex.ToString)
      End Try
      Return Nothing
   End Function
   Public Sub issSaveGameData()
      Try
         'before we do an update here, we need to go thru and recompute the scores
         'for each frame. This will serve as a way to validate the score even though
         'the user can change values at will to try to cheat
         issUpdateFrameScores()
         'save to database
         daGame.Update(dtGame)
         daFrames.Update(dtFrames)
      Catch ex As Exception
         MessageBox.Show(ex.ToString)
      End Try
   End Sub
   Public Sub issUpdateFrameScores()
      Try
         Dim iScore As Integer
         Dim dr1, dr2, dr As DataRow


         iScore = 0
         'loop thru each frame and add her up!
         Dim drFrame As DataRow
         ' Frames are walked by FrameNo, and each running total builds on the previous frame's
         ' FrameScore.
         For Each drFrame In dtFrames.Select("", "FrameNo")
            iScore = 0
            If CInt(drFrame("FrameNo")) <> 1 Then
               'we need to take what we know about the last frame score and add to it
               dr = issGetFrameRow(CInt(drFrame("FrameNo")) - 1)
               ' The previous frame was scored earlier in this pass, so a blank score means its
               ' row was only just added by issGetFrameRow. At that point iScore is 0, so the game
               ' Score becomes 0.
               If clsUtilities.nz(dr("FrameScore"), "") = "" Then
                  Exit For
               Else
                  iScore = clsUtilities.nz(dr("FrameScore"), "0")
               End If
            End If
            ' "X" is a strike, "/" a spare, and "-" or blank counts 0; anything else must be a pin
            ' count.
            Select Case clsUtilities.nz(drFrame("Ball1"), "").ToUpper
               Case "X"
                  iScore += 10

                  ' In the tenth frame the bonus balls are Ball2 and Ball3 of the same row, so
                  ' X,X,X adds 30.
                  If drFrame("FrameNo") = 10 Then
                     'special case if frame 10
                     'we need to get data from the same frame record
                     Select Case clsUtilities.nz(drFrame("Ball2"), "").ToUpper
                        Case "X"
                           iScore += 10
                        Case "", "-"
                           'blank or dash, so we'll just add nothing
                           iScore += 0
                        Case Else
                           iScore += CInt(drFrame("Ball2"))
                     End Select

                     Select Case clsUtilities.nz(drFrame("Ball3"), "")
                        Case "X"
                           iScore += 10
                        Case "/"
                           ' Here Ball3 makes up 10 with Ball2, so X,7,/ adds 10+7+3 = 20.
                           iScore += (10 - CInt(Val(clsUtilities.nz(drFrame("Ball2"), 0))))
                        Case "", "-"
                           iScore += 0
                        Case Else
                           iScore += CInt(drFrame("Ball3"))
                     End Select
                  Else
                     ' A strike in frames 1 to 9 earns the next two balls.
                     dr1 = issGetFrameRow(CInt(drFrame("FrameNo")) + 1)
                     If Not dr1 Is Nothing Then

                        Select Case clsUtilities.nz(dr1("Ball1"), "")
                           Case "X"
                              iScore += 10
                           Case "-", ""
                              iScore += 0
                           Case Else
                              iScore += CInt(dr1("Ball1"))
                        End Select

                        ' All of the tenth frame's balls are in its own row, so both bonus balls
                        ' come from it.
                        If dr1("FrameNo") = 10 Then
                           Select Case clsUtilities.nz(dr1("Ball2"), "")
                              Case "X"
                                 iScore += 10
                              Case "/"
                                 iScore += (10 - CInt(Val(clsUtilities.nz(dr1("Ball1"), 0))))
                              Case "-", ""
                                 iScore += 0
                              Case Else
                                 iScore += CInt(dr1("Ball2"))
                           End Select
                        Else
                           ' After a strike the next frame has no second ball, so the bonus comes
                           ' from the first ball of the frame after, e.g. X, X, 7 gives 27.
                           If clsUtilities.nz(dr1("Ball1"), "") = "X" Then
                              'pull first ball of the frame after next
                              dr1 = issGetFrameRow(CInt(drFrame("FrameNo")) + 2)
                              Select Case clsUtilities.nz(dr1("Ball1"), "")
                                 Case "X"
                                    iScore += 10
                                 Case "-", ""
                                    iScore += 0
                                 Case Else
                                    iScore += CInt(dr1("Ball1"))
                              End Select
                           Else
                              ' A spare in the next frame adds 10 minus its Ball1, so X then 6,/
                              ' gives 20.
                              Select Case clsUtilities.nz(dr1("Ball2"), "")
                                 Case "/"
                                    iScore += (10 - CInt(Val(clsUtilities.nz(dr1("Ball1"), 0))))
                                 Case "-", ""
                                 Case Else
                                    iScore += CInt(dr1("Ball2"))
                              End Select
                           End If
                        End If
                     End If
                  End If
               Case Else
                  ' Values other than these go through CInt, and a non-numeric entry ends the
                  ' whole pass in the catch, leaving later frames unscored.
                  If clsUtilities.nz(drFrame("Ball1"), "") = "" Or clsUtilities.nz(drFrame("Ball1"), "") = "-" Or clsUtilities.nz(drFrame("Ball1"), "") = "0" Then
                     iScore += 0
                  Else
                     iScore += CInt(clsUtilities.nz(drFrame("Ball1"), 0))
                  End If
                  Select Case clsUtilities.nz(drFrame("Ball2"), "").ToUpper
                     Case "/"
                        ' This brings the frame to 10 before the bonus, e.g. 7,/ adds 7+3.
                        iScore += (10 - Val(clsUtilities.nz(drFrame("Ball1"), 0)))

                        If drFrame("FrameNo") = 10 Then
                           'need to add one more data entry
                           Select Case clsUtilities.nz(drFrame("Ball3"), "")
                              Case "X"
                                 iScore += 10
                              Case "", "-"
                                 iScore += 0
                              Case Else
                                 iScore += CInt(drFrame("Ball3"))
                           End Select
                        Else
                           'retrieve ball1 from next frame
                           dr2 = issGetFrameRow(CInt(drFrame("FrameNo")) + 1)
                           If Not dr2 Is Nothing Then
                              Select Case clsUtilities.nz(dr2("Ball1"), "")
                                 Case "X"
                                    iScore += 10
                                 Case "-", ""
                                    iScore += 0
                                 Case Else
                                    iScore += CInt(dr2("Ball1"))
                              End Select
                           End If
                        End If
                     Case "", "-"
                        iScore += 0
                     Case Else
                        iScore += CInt(drFrame("ball2"))
                  End Select
            End Select
            'update score
            drFrame("FrameScore") = iScore
         Next
         'finally, update overall game score; a game typed as a score only has no ball in its frames
         If dtFrames.Select("IsNull(Ball1, '') <> ''").Length > 0 Then dtGame.Rows(0)("Score") = iScore
      Catch ex As Exception
         MessageBox.Show(ex.ToString)
      End Try
   End Sub
End Class
