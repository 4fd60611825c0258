' Moves one game's record between a row of dt and the form's frame text boxes, and derives a
' per-pin percentage from each frame's pin text. issLoadGame resets myGame, calls issSetupGameDA,
' remembers the game style and copies the first row into the controls. issCalcPinPerc stores each
' pin's fraction in a label's Tag. issSaveGame copies the controls and those Tags back into the
' row, calls da.Update and, when the first ball is filled, hands the game to clsGameData. The
' saved percentages are whatever the last issCalcPinPerc run left in the Tags, so it should run
' before a save.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each pin 1 to 10, counts how many of the ten frame pin boxes contain the pin number
    ''' followed by a comma. A number with no comma after it is not counted. Searching for "1," does
    ''' not match inside "10,".
    ''' </summary>
    Public Sub issCalcPinPerc()
        Try
            For i As Integer = 1 To 10
                Dim total As Integer = 0

                If txtF1PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1
                If txtF2PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1
                If txtF3PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1
                If txtF4PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1
                If txtF5PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1
                If txtF6PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1
                If txtF7PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1
                If txtF8PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1
                If txtF9PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1
                If txtF10PC.Text.IndexOf(i.ToString & ",") >= 0 Then total += 1

                ' The label is found by the name "lbl" & i & "perc" inside pnlPerc, so each label
                ' must sit in that panel under that pattern.
                Dim lbl As System.Windows.Forms.Label = clsUtilities.issGetControlByName("lbl" & i.ToString & "perc", Me.pnlPerc)
                ' The denominator is always ten frames, however many are filled. For example, pin
                ' 7 found in 3 boxes shows "7 pin: 30%".
                lbl.Text = i.ToString & " pin: " & (total * 10).ToString & "%"
                ' The / operator gives a fraction, so the Tag holds 0.3 in that example;
                ' issSaveGame stores this value.
                lbl.Tag = total / 10
            Next
        Catch ex As Exception
            ' An exception stops the loop, so labels for the later pins keep their old text and
            ' Tag.
            MessageBox.Show(ex.ToString())
        End Try
    End Sub

    Public Sub issLoadGame(ByVal iGameID As Integer, ByVal myGameStyle As tGameStyle)
        Try
            myGame = New clsGame()

            ' dt is read right after this call, so it must leave dt holding the requested game's
            ' row.
            issSetupGameDA(iGameID)
            ' issSaveGame uses this style to choose the event column, but only when it inserts a
            ' new row.
            Me.gMyGameStyle = myGameStyle

            ' With no row, the controls keep the previous game's values, but myGame and the style
            ' have already been reset.
            If dt.Rows.Count > 0 Then

                Dim r As System.Data.DataRow = dt.Rows(0)

                txtGameID.Text = iGameID

                ' Only the column for the current style fills txtEventID. A style outside these
                ' three leaves the box unchanged.
                Select Case myGameStyle
                    Case tGameStyle.League
                        txtEventID.Text = clsUtilities.nz(r("LeagueID"), "0")
                    Case tGameStyle.Practice
                        txtEventID.Text = clsUtilities.nz(r("PracticeID"), "0")
                    Case tGameStyle.Tournament
                        txtEventID.Text = clsUtilities.nz(r("TournamentID"), "0")
                End Select

                ' The stored value is compared as text. Anything other than "1", "2" or "3" falls
                ' back to rb1.
                Dim sScoreStyle As String = clsUtilities.nz(r("ScoreStyle"), 1)
                If sScoreStyle = CStr(1) Then
                    rb1.Checked = True
                Else
                    If sScoreStyle = CStr(2) Then
                        rb2.Checked = True
                    Else
                        If sScoreStyle = CStr(3) Then
                            rb3.Checked = True
                        Else
                            rb1.Checked = True
                        End If
                    End If
                End If

                ' issSaveGame strips the "Game" prefix to recover the number, so this label format
                ' must stay in step with that code.
                lblGameNo.Text = "Game " & r("GameNo")
                txtScore.Text = clsUtilities.nz(r("Score"), "")
                txtF1PC.Text = clsUtilities.nz(r("Frame1Pins"), "")
                txtF1.Text = clsUtilities.nz(r("Frame1x1"), "")
                txtF1a.Text = clsUtilities.nz(r("Frame1x2"), "")
                txtF2PC.Text = clsUtilities.nz(r("Frame2Pins"), "")
                txtF2.Text = clsUtilities.nz(r("Frame2x1"), "")
                txtF2a.Text = clsUtilities.nz(r("Frame2x2"), "")
                txtF3PC.Text = clsUtilities.nz(r("Frame3Pins"), "")
                txtF3.Text = clsUtilities.nz(r("Frame3x1"), "")
                txtF3a.Text = clsUtilities.nz(r("Frame3x2"), "")
                txtF4PC.Text = clsUtilities.nz(r("Frame4Pins"), "")
                txtF4.Text = clsUtilities.nz(r("Frame4x1"), "")
                txtF4a.Text = clsUtilities.nz(r("Frame4x2"), "")
                txtF5PC.Text = clsUtilities.nz(r("Frame5Pins"), "")
                txtF5.Text = clsUtilities.nz(r("Frame5x1"), "")
                txtF5a.Text = clsUtilities.nz(r("Frame5x2"), "")
                txtF6PC.Text = clsUtilities.nz(r("Frame6Pins"), "")
                txtF6.Text = clsUtilities.nz(r("Frame6x1"), "")
                txtF6a.Text = clsUtilities.nz(r("Frame6x2"), "")
                txtF7PC.Text = clsUtilities.nz(r("Frame7Pins"), "")
                txtF7.Text = clsUtilities.nz(r("Frame7x1"), "")
                txtF7a.Text = clsUtilities.nz(r("Frame7x2"), "")
                txtF8PC.Text = clsUtilities.nz(r("Frame8Pins"), "")
                txtF8.Text = clsUtilities.nz(r("Frame8x1"), "")
                txtF8a.Text = clsUtilities.nz(r("Frame8x2"), "")
                txtF9PC.Text = clsUtilities.nz(r("Frame9Pins"), "")
                txtF9.Text = clsUtilities.nz(r("Frame9x1"), "")
                txtF9a.Text = clsUtilities.nz(r("Frame9x2"), "")
                txtF10PC.Text = clsUtilities.nz(r("Frame10Pins"), "")
                txtF10.Text = clsUtilities.nz(r("Frame10x1"), "")
                ' The tenth frame has a third ball. Its second and third balls use txtF11 and
                ' txtF12, not a txtF10a box.
                txtF11.Text = clsUtilities.nz(r("Frame10x2"), "")
                txtF12.Text = clsUtilities.nz(r("Frame10x3"), "")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Returns the saved row's GameID. After an exception it shows the message and falls through,
    ''' and the Integer result is 0.
    ''' </summary>
    Public Function issSaveGame() As Integer
        Try
            Dim r As System.Data.DataRow
            ' An empty game ID skips dt.Select and forces an insert. Otherwise the row is looked
            ' up in dt by ID.
            Dim myrows As System.Data.DataRow() = If(txtGameID.Text.Trim() = "", New System.Data.DataRow() {}, dt.Select("GameID=" & txtGameID.Text))
            Dim bInsert As Boolean

            ' An empty array has an upper bound of -1, so this test means at least one row
            ' matched.
            If myrows.GetUpperBound(0) >= 0 Then
                r = myrows(0)
                bInsert = False
            Else
                r = dt.NewRow()
                ' The event ID is written only for new rows. An existing row keeps the event it
                ' already had.
                Select Case gMyGameStyle
                    Case tGameStyle.League
                        r("LeagueID") = txtEventID.Text
                    Case tGameStyle.Practice
                        r("PracticeID") = txtEventID.Text
                    Case tGameStyle.Tournament
                        r("TournamentID") = txtEventID.Text
                End Select
                bInsert = True
            End If

            ' Select Case True takes the first checked button. If none is checked, Scorestyle is
            ' left as it was.
            Select Case True
                Case rb1.Checked : r("Scorestyle") = 1
                Case rb2.Checked : r("Scorestyle") = 2
                Case rb3.Checked : r("Scorestyle") = 3
            End Select

            ' "Game 3" becomes "3".
            r("GameNo") = lblGameNo.Text.Replace("Game", "").Trim()

            r("Frame1x1") = clsUtilities.ez(txtF1.Text, DBNull.Value)
            r("Frame1x2") = clsUtilities.ez(txtF1a.Text, DBNull.Value)
            r("Frame1Pins") = clsUtilities.ez(txtF1PC.Text, DBNull.Value)

            r("Frame2x1") = clsUtilities.ez(txtF2.Text, DBNull.Value)
            r("Frame2x2") = clsUtilities.ez(txtF2a.Text, DBNull.Value)
            r("Frame2Pins") = clsUtilities.ez(txtF2PC.Text, DBNull.Value)

            r("Frame3x1") = clsUtilities.ez(txtF3.Text, DBNull.Value)
            r("Frame3x2") = clsUtilities.ez(txtF3a.Text, DBNull.Value)
            r("Frame3Pins") = clsUtilities.ez(txtF3PC.Text, DBNull.Value)

            r("Frame4x1") = clsUtilities.ez(txtF4.Text, DBNull.Value)
            r("Frame4x2") = clsUtilities.ez(txtF4a.Text, DBNull.Value)
            r("Frame4Pins") = clsUtilities.ez(txtF4PC.Text, DBNull.Value)

            r("Frame5x1") = clsUtilities.ez(txtF5.Text, DBNull.Value)
            r("Frame5x2") = clsUtilities.ez(txtF5a.Text, DBNull.Value)
            r("Frame5Pins") = clsUtilities.ez(txtF5PC.Text, DBNull.Value)

            r("Frame6x1") = clsUtilities.ez(txtF6.Text, DBNull.Value)
            r("Frame6x2") = clsUtilities.ez(txtF6a.Text, DBNull.Value)
            r("Frame6Pins") = clsUtilities.ez(txtF6PC.Text, DBNull.Value)

            r("Frame7x1") = clsUtilities.ez(txtF7.Text, DBNull.Value)
            r("Frame7x2") = clsUtilities.ez(txtF7a.Text, DBNull.Value)
            r("Frame7Pins") = clsUtilities.ez(txtF7PC.Text, DBNull.Value)

            r("Frame8x1") = clsUtilities.ez(txtF8.Text, DBNull.Value)
            r("Frame8x2") = clsUtilities.ez(txtF8a.Text, DBNull.Value)
            r("Frame8Pins") = clsUtilities.ez(txtF8PC.Text, DBNull.Value)

            r("Frame9x1") = clsUtilities.ez(txtF9.Text, DBNull.Value)
            r("Frame9x2") = clsUtilities.ez(txtF9a.Text, DBNull.Value)
            r("Frame9Pins") = clsUtilities.ez(txtF9PC.Text, DBNull.Value)

            r("Frame10x1") = clsUtilities.ez(txtF10.Text, DBNull.Value)
            r("Frame10x2") = clsUtilities.ez(txtF11.Text, DBNull.Value)
            r("Frame10x3") = clsUtilities.ez(txtF12.Text, DBNull.Value)
            ' The pin text is saved as typed. The pin percentages below come from label Tags, not
            ' from this text.
            r("Frame10Pins") = clsUtilities.ez(txtF10PC.Text, DBNull.Value)

            r("Score") = clsUtilities.ez(txtScore.Text, "0")

            ' These Tags are set only by issCalcPinPerc. They are empty until it has run for this
            ' form.
            r("Pin1Perc") = clsUtilities.ez(lbl1Perc.Tag, 0)
            r("Pin2Perc") = clsUtilities.ez(lbl2Perc.Tag, 0)
            r("Pin3Perc") = clsUtilities.ez(lbl3Perc.Tag, 0)
            r("Pin4Perc") = clsUtilities.ez(lbl4Perc.Tag, 0)
            r("Pin5Perc") = clsUtilities.ez(lbl5Perc.Tag, 0)
            r("Pin6Perc") = clsUtilities.ez(lbl6Perc.Tag, 0)
            r("Pin7Perc") = clsUtilities.ez(lbl7Perc.Tag, 0)
            r("Pin8Perc") = clsUtilities.ez(lbl8Perc.Tag, 0)
            r("Pin9Perc") = clsUtilities.ez(lbl9Perc.Tag, 0)
            r("Pin10Perc") = clsUtilities.ez(lbl10Perc.Tag, 0)

            ' An existing row is edited in place. Only a new row is added to dt before the update.
            If bInsert Then
                dt.Rows.Add(r)
            End If

            da.Update(dt)
            ' GameID is read only after da.Update(dt). Writing it back to txtGameID means the next
            ' save finds the row through dt.Select instead of adding a second row.
            txtGameID.Text = r("GameID")
            ' The statistics read the frames from tblFrames: clsGameData carries the strip's balls there.
            If Not IsDBNull(r("Frame1x1")) Then
                ' Runs only when the first ball of frame 1 was saved. A game with no frames
                ' entered skips it.
                Dim myGameData As New clsGameData
                myGameData.issLoadData(r("GameID"))
            End If
            Return r("GameID")

        Catch ex As Exception
            ' The caller gets 0 in this case and cannot tell it apart from a real ID without
            ' checking for 0.
            MessageBox.Show(ex.ToString())
        End Try
    End Function
End Class
