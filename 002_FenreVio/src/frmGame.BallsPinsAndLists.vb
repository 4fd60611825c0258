Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    'private global attribues accessed by other procedures in this class

    Public Sub issAssignHandlers()
        'assign all ten pins to our click routine
        AddHandler pPin1.MouseDown, AddressOf issPinClick
        AddHandler pPin2.MouseDown, AddressOf issPinClick
        AddHandler pPin3.MouseDown, AddressOf issPinClick
        AddHandler pPin4.MouseDown, AddressOf issPinClick
        AddHandler pPin5.MouseDown, AddressOf issPinClick
        AddHandler pPin6.MouseDown, AddressOf issPinClick
        AddHandler pPin7.MouseDown, AddressOf issPinClick
        AddHandler pPin8.MouseDown, AddressOf issPinClick
        AddHandler pPin9.MouseDown, AddressOf issPinClick
        AddHandler pPin10.MouseDown, AddressOf issPinClick

        'add mouse move events too, as we are implementing drag and drop for all the pins
        AddHandler pPin1.MouseMove, AddressOf issPinDrag
        AddHandler pPin2.MouseMove, AddressOf issPinDrag
        AddHandler pPin3.MouseMove, AddressOf issPinDrag
        AddHandler pPin4.MouseMove, AddressOf issPinDrag
        AddHandler pPin5.MouseMove, AddressOf issPinDrag
        AddHandler pPin6.MouseMove, AddressOf issPinDrag
        AddHandler pPin7.MouseMove, AddressOf issPinDrag
        AddHandler pPin8.MouseMove, AddressOf issPinDrag
        AddHandler pPin9.MouseMove, AddressOf issPinDrag
        AddHandler pPin10.MouseMove, AddressOf issPinDrag

        'ball one click events
        AddHandler btnF1.Click, AddressOf issBallOnePick
        AddHandler btnF11.Click, AddressOf issBallOnePick
        AddHandler btnF1s.Click, AddressOf issBallOnePick
        AddHandler btnF12.Click, AddressOf issBallTwoPick
        AddHandler btnF2.Click, AddressOf issBallOnePick
        AddHandler btnF21.Click, AddressOf issBallOnePick
        AddHandler btnF2s.Click, AddressOf issBallOnePick
        AddHandler btnF22.Click, AddressOf issBallTwoPick
        AddHandler btnF3.Click, AddressOf issBallOnePick
        AddHandler btnF31.Click, AddressOf issBallOnePick
        AddHandler btnF3s.Click, AddressOf issBallOnePick
        AddHandler btnF32.Click, AddressOf issBallTwoPick
        AddHandler btnF4.Click, AddressOf issBallOnePick
        AddHandler btnF41.Click, AddressOf issBallOnePick
        AddHandler btnF4s.Click, AddressOf issBallOnePick
        AddHandler btnF42.Click, AddressOf issBallTwoPick
        AddHandler btnF5.Click, AddressOf issBallOnePick
        AddHandler btnF51.Click, AddressOf issBallOnePick
        AddHandler btnF5s.Click, AddressOf issBallOnePick
        AddHandler btnF52.Click, AddressOf issBallTwoPick
        AddHandler btnF6.Click, AddressOf issBallOnePick
        AddHandler btnF61.Click, AddressOf issBallOnePick
        AddHandler btnF6s.Click, AddressOf issBallOnePick
        AddHandler btnF62.Click, AddressOf issBallTwoPick
        AddHandler btnF7.Click, AddressOf issBallOnePick
        AddHandler btnF71.Click, AddressOf issBallOnePick
        AddHandler btnF7s.Click, AddressOf issBallOnePick
        AddHandler btnF72.Click, AddressOf issBallTwoPick
        AddHandler btnF8.Click, AddressOf issBallOnePick
        AddHandler btnF81.Click, AddressOf issBallOnePick
        AddHandler btnF8s.Click, AddressOf issBallOnePick
        AddHandler btnF82.Click, AddressOf issBallTwoPick
        AddHandler btnF9.Click, AddressOf issBallOnePick
        AddHandler btnF91.Click, AddressOf issBallOnePick
        AddHandler btnF9s.Click, AddressOf issBallOnePick
        AddHandler btnF92.Click, AddressOf issBallTwoPick
        AddHandler btnF10.Click, AddressOf issBallOnePick
        AddHandler btnF101.Click, AddressOf issBallOnePick
        AddHandler btnF10s.Click, AddressOf issBallOnePick
        AddHandler btnF102.Click, AddressOf issBallTwoPick
        AddHandler btnF103.Click, AddressOf issBallThreePick


        ' When a ball button's text is set, it is mirrored into the matching quick score combo.
        ' The next ball's choices are then rebuilt from it.
        AddHandler btnF11.TextChanged, AddressOf issBallOneChange
        AddHandler btnF12.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF21.TextChanged, AddressOf issBallOneChange
        AddHandler btnF22.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF31.TextChanged, AddressOf issBallOneChange
        AddHandler btnF32.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF41.TextChanged, AddressOf issBallOneChange
        AddHandler btnF42.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF51.TextChanged, AddressOf issBallOneChange
        AddHandler btnF52.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF61.TextChanged, AddressOf issBallOneChange
        AddHandler btnF62.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF71.TextChanged, AddressOf issBallOneChange
        AddHandler btnF72.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF81.TextChanged, AddressOf issBallOneChange
        AddHandler btnF82.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF91.TextChanged, AddressOf issBallOneChange
        AddHandler btnF92.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF101.TextChanged, AddressOf issBallOneChange
        AddHandler btnF102.TextChanged, AddressOf issBallTwoChange
        AddHandler btnF103.TextChanged, AddressOf issBallThreeChange


    End Sub

    Public Sub issBallOneChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '-------------------------------------------------------------------------------------
        'updates change by code to our quick score ball one combo box

        If Not fProc Then
            Dim b As Button = CType(sender, Button)
            cboBall1.Text = b.Text
            ' Must follow the cboBall1 assignment, because the ball two choices are built from
            ' cboBall1.Text.
            issLoadBall2Combo()
        End If
    End Sub
    Public Sub issBallTwoChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '-----------------------------------------------------------------------------------
        'updates change by code to our quick score ball two combo box

        If Not fProc Then
            Dim b As Button = CType(sender, Button)
            cboBall2.Text = b.Text
            issLoadBall3Combo()
        End If
    End Sub
    Public Sub issBallThreeChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '-------------------------------------------------------------------------------------
        'updates change by code to our quick score ball three combo box

        If Not fProc Then
            Dim b As Button = CType(sender, Button)
            cboBall3.Text = b.Text
        End If
    End Sub

    ''' <summary>
    ''' Selects ball one of the frame encoded in the clicked button's name. The frame's main button,
    ''' its ball-one button and its "s" button all arrive here.
    ''' </summary>
    Public Sub issBallOnePick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim b As Button = CType(sender, Button)

            'save any dirty data
            issSaveFrameData(_iFrame, _iBall)

            _iBall = 1

            ' Frames 1 to 9 are a single digit followed by an optional ball digit, so "btnF72"
            ' gives "72" and frame 7. Frame 10 buttons all start with "10", for example "btnF10s"
            ' gives "10" and "btnF103" gives "103".
            Dim sFrame As String = b.Name.ToString.Replace("btnF", "").Replace("s", "")
            If sFrame.StartsWith("10", StringComparison.Ordinal) Then
                _iFrame = 10
            Else
                _iFrame = CInt(sFrame.Substring(0, 1))
            End If

            issLoadFrameData(_iFrame, _iBall)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Selects ball two of the frame encoded in the clicked button's name, saving the current ball
    ''' first.
    ''' </summary>
    Public Sub issBallTwoPick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim b As Button = CType(sender, Button)

            'save any dirty data
            issSaveFrameData(_iFrame, _iBall)

            _iBall = 2

            Dim sFrame As String = b.Name.ToString.Replace("btnF", "").Replace("s", "")
            ' Every ball-two button name carries a ball digit, so sFrame always has at least two
            ' characters here.
            If sFrame.Substring(0, 2) = "10" Then
                _iFrame = 10
            Else
                _iFrame = CInt(sFrame.Substring(0, 1))
            End If

            If _iFrame >= 10 Then
                _iFrame = 10
            End If
            issLoadFrameData(_iFrame, _iBall)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Public Sub issBallThreePick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            'save any dirty data
            issSaveFrameData(_iFrame, _iBall)
            _iBall = 3
            ' Only btnF103 is wired here, so ball three is always in frame 10.
            _iFrame = 10

            issLoadFrameData(_iFrame, _iBall)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' For example, only pin 1 standing gives iPinMissed = 1 and iPinScore = 9. All ten standing
    ''' gives 1023 and 0.
    ''' </summary>
    Public Sub issGetPinDownTotal(ByRef iPinMissed As Integer, ByRef iPinScore As Integer)
        '-----------------------------------------------------------------------------
        'given all the pins, calculate the missed pin flags (1, 2, 4 ... 512 per standing pin)
        'and the pin score (number of pins down)

        Try
            iPinMissed = 0
            iPinScore = 0
            ' The form caption is reused to list the standing pins, for example "7-10".
            Me.Text = ""
            ' A pin counts as standing only when its Image is the same object as pPinUp.Image. Any
            ' other image, including none, counts as down. Pin n adds 2^(n-1). For example, with
            ' pins 7 and 10 standing, iPinMissed = 64 + 512 = 576 and iPinScore = 8.
            If pPin1.Image Is pPinUp.Image Then
                iPinMissed += 1
                Me.Text = Me.Text + "1-"
            Else
                iPinScore = iPinScore + 1
            End If
            If pPin2.Image Is pPinUp.Image Then
                iPinMissed += 2
                Me.Text = Me.Text + "2-"
            Else
                iPinScore = iPinScore + 1
            End If

            If pPin3.Image Is pPinUp.Image Then
                iPinMissed += 4
                Me.Text = Me.Text + "3-"
            Else
                iPinScore = iPinScore + 1
            End If

            If pPin4.Image Is pPinUp.Image Then
                iPinMissed += 8
                Me.Text = Me.Text + "4-"
            Else
                iPinScore = iPinScore + 1
            End If


            If pPin5.Image Is pPinUp.Image Then
                iPinMissed += 16
                Me.Text = Me.Text + "5-"
            Else
                iPinScore = iPinScore + 1
            End If


            If pPin6.Image Is pPinUp.Image Then
                iPinMissed += 32
                Me.Text = Me.Text + "6-"
            Else
                iPinScore = iPinScore + 1
            End If


            If pPin7.Image Is pPinUp.Image Then
                iPinMissed += 64
                Me.Text = Me.Text + "7-"
            Else
                iPinScore = iPinScore + 1
            End If


            If pPin8.Image Is pPinUp.Image Then
                iPinMissed += 128
                Me.Text = Me.Text + "8-"
            Else
                iPinScore = iPinScore + 1
            End If


            If pPin9.Image Is pPinUp.Image Then
                iPinMissed += 256
                Me.Text = Me.Text + "9-"
            Else
                iPinScore = iPinScore + 1
            End If


            If pPin10.Image Is pPinUp.Image Then
                iPinMissed += 512
                Me.Text = Me.Text + "10"
            Else
                iPinScore = iPinScore + 1
            End If



        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Wired to MouseDown on all ten pins. After the toggle it recounts the pins, updates the split
    ''' marker and rewrites the current ball's mark.
    ''' </summary>
    Public Sub issPinClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        '-----------------------------------------------------------------------------------------------
        'toggle the pushed pin between down and up (missed pin)
        ''-----------------------------------------------------------------------------------------''

        Try
            Dim pP As PictureBox = CType(sender, PictureBox)
            ' Toggles between the two states. A pin showing anything other than the down image is
            ' set down.
            If pP.Image Is pPinDown.Image Then
                pP.Image = pPinUp.Image
                _fLastPinClick = True
            Else
                pP.Image = pPinDown.Image
                _fLastPinClick = False
            End If
            ' Lets the new pin image paint before the totals are worked out.
            Application.DoEvents()

            Dim _iPinMissed As Integer
            Dim _iPinScore As Integer

            issGetPinDownTotal(_iPinMissed, _iPinScore)
            ' A split can only happen on a full rack: ball one, ball two of the 10th after a
            ' strike, or ball three after an X or a spare. On any other ball the split marker
            ' keeps its last state.
            If _iBall = 1 Or _
              (_iFrame = 10 And btnF101.Text = "X" And _iBall = 2) Or _
              (_iBall = 3 And btnF102.Text = "X") Or (_iBall = 3 And btnF102.Text = "/") Then
                pSplit.Visible = issIsSplit(_iPinMissed)
            End If

            issDisplayFrameScore(_iPinScore)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Public Sub pnlPins_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlPins.MouseMove
        '-----------------------------------------------------------------------------------------------
        'dragging across the rack: every pin passed over is set as the tapped pin was (up or down)

        Try
            If e.Button <> MouseButtons.Left Then Exit Sub

            ' The control pressed keeps the mouse, so the point comes in its own coordinates.
            Dim pt As Point = pnlPins.PointToClient(CType(sender, Control).PointToScreen(New Point(e.X, e.Y)))
            Dim imgDrag As Image = pPinDown.Image
            If _fLastPinClick Then imgDrag = pPinUp.Image

            Dim fChanged As Boolean = False
            For iPin As Integer = 1 To 10
                Dim pP As PictureBox = CType(issGetControlByName("pPin" & iPin, pnlPins), PictureBox)
                If pP.Bounds.Contains(pt) AndAlso pP.Image IsNot imgDrag Then
                    pP.Image = imgDrag
                    fChanged = True
                End If
            Next
            If Not fChanged Then Exit Sub

            Dim _iPinMissed As Integer
            Dim _iPinScore As Integer

            issGetPinDownTotal(_iPinMissed, _iPinScore)
            If _iBall = 1 Or _
              (_iFrame = 10 And btnF101.Text = "X" And _iBall = 2) Or _
              (_iBall = 3 And btnF102.Text = "X") Or (_iBall = 3 And btnF102.Text = "/") Then
                pSplit.Visible = issIsSplit(_iPinMissed)
            End If

            issDisplayFrameScore(_iPinScore)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Public Sub issPinDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        'easy enough zip right into pin move, pass the sender
        Try
            ' The sender is passed on so the move handler knows which pin is being dragged.
            pnlPins_MouseMove(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Writes the current ball's mark from the count of pins down. With fReset, a short count
    ''' clears the mark instead of writing a number.
    ''' </summary>
    Public Sub issDisplayFrameScore(ByVal iPinScore As Integer, Optional ByVal fReset As Boolean = False)
        Try
            ' Frame 10's ball-one button resolves to "btnF101", the same control used directly in
            ' the frame-10 branches.
            Dim pnlFrame As Panel = CType(issGetControlByName("pnlF" & _iFrame, pnlGameGrid), Panel)
            Dim btnFrameBall1 As Button = CType(issGetControlByName("btnF" & _iFrame & "1", pnlFrame), Button)

            Select Case _iBall
                Case 3
                    If iPinScore = 10 Then
                        ' Ten down after an X or spare on ball two is a fresh-rack strike. Ten
                        ' down after a count on ball two finishes the rack, so it is a spare.
                        If btnF102.Text = "X" Or btnF102.Text = "/" Then
                            btnF103.Text = "X"
                        Else
                            btnF103.Text = "/"
                        End If
                    Else
                        If Not fReset Then
                            If btnF102.Text = "/" Or btnF102.Text = "X" Then
                                btnF103.Text = iPinScore
                            Else
                                If btnF101.Text = "X" Then
                                    ' iPinScore counts every pin down on the rack, so ball two's
                                    ' count is subtracted. For example, after X then 3, nine pins
                                    ' down gives 9 - 3 = 6. When ball one was not a strike, ball
                                    ' three's text is left unchanged.
                                    btnF103.Text = iPinScore - btnF102.Text
                                End If
                            End If
                        Else
                            btnF103.Text = ""
                        End If
                    End If

                Case 2
                    If _iFrame <> 10 Then
                        Dim btnFrameBall2 As Button = CType(issGetControlByName("btnF" & _iFrame & "2", pnlFrame), Button)
                        If iPinScore = 10 Then
                            btnFrameBall2.Text = "/"
                        Else
                            ' The rack still holds ball one's pins, so ball two is total down
                            ' minus ball one. For example, ball one "7" with nine down gives "2".
                            btnFrameBall2.Text = iPinScore - btnFrameBall1.Text
                        End If
                    Else
                        If iPinScore = 10 Then
                            If btnF101.Text = "X" Then
                                btnF102.Text = "X"
                            Else
                                btnF102.Text = "/"
                            End If
                        Else
                            If btnF101.Text = "X" Then
                                ' After a 10th-frame strike the rack is reset, so the pins down
                                ' are ball two's own count.
                                btnF102.Text = iPinScore
                            Else
                                btnF102.Text = iPinScore - btnFrameBall1.Text
                            End If
                        End If
                    End If
                Case 1
                    ' Runs before ball one's mark is written.
                    issCleanUpFrame(_iFrame)
                    If iPinScore = 10 Then
                        btnFrameBall1.Text = "X"
                    Else
                        If Not fReset Then
                            ' The Integer is converted to text when assigned.
                            btnFrameBall1.Text = iPinScore
                        Else
                            btnFrameBall1.Text = ""
                        End If
                    End If

            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub issLoadBowlers()
        '---------------------------------------------------------------------------------------

        Try
            fProc = True
            cboBowlerSwitch.DataSource = basData.dsBowlers.Tables("tblBowlers")
            cboBowlerSwitch.DisplayMember = "BowlerName"
            cboBowlerSwitch.ValueMember = "BowlerID"
            ' fProc stays True through the binding and selection, so handlers that check it ignore
            ' the changes made here.
            cboBowlerSwitch.SelectedValue = giBowlerID
            fProc = False

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub


    Public Sub issLoadBallCombo()
        'load bowler specific ball combo
        '------------------------------------------------------------------
        Dim dr As DataRow
        Dim dt As DataTable

        Try
            dt = basData.dsBowlers.Tables("tblBowlerBalls")
            cboBall.Items.Clear()

            For Each dr In dt.Select("BowlerID=" & giBowlerID)
                cboBall.Items.Add(dr("Model"))
            Next
            ' "{NEW BALL}" is always the last item, after every saved ball model.
            cboBall.Items.Add("{NEW BALL}")
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Public Sub issLoadBall1Combo()
        'loads our quick score combos
        'first ball includes (X) strike and 9 - 0 pins
        '------------------------------------------------------------------------------------

        Try
            cboBall1.Items.Clear()
            cboBall1.Items.Add("X") 'our strike
            ' The pin counts go in as Integers, while "X" is a string.
            For iCtr As Integer = 9 To 0 Step -1
                cboBall1.Items.Add(iCtr)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Public Sub issLoadBall2Combo()
        'loads our quick score combos
        'second ball must be either (/) if a strike in frame is not selected
        'otherwise include (x) and the rest of the pins (9 - 0)
        '-----------------------------------------------------------------------

        Try
            cboBall2.Items.Clear()
            If cboBall1.Text <> "X" Then
                cboBall2.Items.Add("/")
                ' Only the pins left after ball one are offered. For example, ball one "7" gives
                ' "/", 2, 1 and 0.
                For iCtr As Integer = (9 - ez(cboBall1.Text, 0)) To 0 Step -1
                    cboBall2.Items.Add(iCtr)
                Next
            Else
                ' After a strike in frames 1 to 9 the ball two list is left empty, because there
                ' is no second ball.
                If _iFrame = 10 Then
                    cboBall2.Items.Add("X")
                    For iCtr As Integer = 9 To 0 Step -1
                        cboBall2.Items.Add(iCtr)
                    Next
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the ball three choices from the ball one and ball two combo texts.
    ''' </summary>
    Public Sub issLoadBall3Combo()
        'only the 10th frame can have a third ball
        '----------------------------------------------------------------------------------------

        Try
            cboBall3.Items.Clear()
            ' After an X or spare on ball two the rack is full again, so the whole range is
            ' offered. An open 10th frame leaves the list empty.
            If cboBall2.Text = "X" Or cboBall2.Text = "/" Then
                cboBall3.Items.Add("X")
                For iCtr As Integer = 9 To 0 Step -1
                    cboBall3.Items.Add(iCtr)
                Next
            Else
                If cboBall1.Text = "X" Then
                    cboBall3.Items.Add("/")
                    ' For example, X then "3" offers "/", 6 down to 0.
                    For iCtr As Integer = (9 - ez(cboBall2.Text, 0)) To 0 Step -1
                        cboBall3.Items.Add(iCtr)
                    Next
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Public Sub issLoadSettings()
        '---------------------------------------------------------------------
        fProc = True
        chkBallSelection.Checked = ez(issGetSetting("ShowBallSelection"), False)
        ' The second checkbox of each pair always mirrors the first.
        chkBallSelection2.Checked = chkBallSelection.Checked

        chkShowFeetStart.Checked = ez(issGetSetting("ShowFeetStart"), False)
        chkShowFeetStart2.Checked = chkShowFeetStart.Checked

        chkTargetArea.Checked = ez(issGetSetting("ShowTargetArea"), False)
        chkShowTargetArea2.Checked = chkTargetArea.Checked

        chkStartPinsDown.Checked = ez(issGetSetting("StartPinsDown"), False)
        If chkStartPinsDown.Checked Then
            ' StartPinsDown means no pins are flagged standing by default.
            DEFAULT_PIN_MISSED = 0
        Else
            ' 1023 = 1 + 2 + ... + 512, every pin's flag set, so all ten pins start standing.
            DEFAULT_PIN_MISSED = 1023
        End If

        pnlBallSelection.Visible = chkBallSelection.Checked
        pnlTarget.Visible = chkTargetArea.Checked
        pnlResults.Visible = chkTargetArea.Checked
        pnlFeet.Visible = chkShowFeetStart.Checked
        ' Repaints after the panel visibility changes.
        Me.Refresh()

        'default have the first tab in focus for the quickest scoring
        Dim sScoreStyle As String = issGetSetting("ScoreStyle")
        ' ScoreStyle is compared as text "2" or "3". Any other value leaves the tab order as it
        ' is. The ball one choices are loaded only for style 2.
        If sScoreStyle = CStr(2) Then
            TabControl1.TabPages(1).BringToFront()
            issLoadBall1Combo()
        ElseIf sScoreStyle = CStr(3) Then
            TabControl1.TabPages(0).BringToFront()
        End If

        ' Runs while fProc is still True.
        issloadNotes()

        fProc = False

    End Sub
    Public Sub issloadNotes()
        '------------------------------------------------------------------------------------------------- 
        Dim dr As DataRow
        Dim sLastNote As String

        Try
            ' Because sLastNote starts as "", a note equal to "" is never added.
            sLastNote = ""
            cboNotes.Items.Clear()
            ' Sorting by Notes puts equal notes next to each other, so comparing with the previous
            ' note alone is enough to drop duplicates.
            For Each dr In ds.Tables("tblFrames").Select("1=1", "Notes")
                'make sure we do not add duplicate notes
                If nz(dr("Notes"), "") <> sLastNote Then
                    cboNotes.Items.Add(dr("Notes"))
                    sLastNote = dr("Notes")
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
