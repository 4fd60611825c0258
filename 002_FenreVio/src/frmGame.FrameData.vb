' Keeps the frame grid, the pin pictures and each frame's DataRow in step on the scoring form. The
' grid's buttons follow a naming pattern: btnF, then the frame number, then the ball number, with
' btnFns holding the frame score. Some methods build those names to find a button.
' issLoadFrameData copies a frame's saved row into the pin pictures and the shot-detail controls.
' issSaveFrameData writes those controls and the current pin counts back into the row, then has
' myGame recompute the scores. The current position lives in the fields _iFrame and _iBall, which
' issSetFrameColors reads to redraw the highlight after issClearFrameColors has reset every
' button.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Puts every frame button back to its base color: WhiteSmoke for the frame header and
    ''' Gainsboro for the ball and score buttons. It then colors each first-ball button Tomato when
    ''' its Tag counts as a split for issIsSplit.
    ''' </summary>
    Public Sub issClearFrameColors()
        Try

            btnF1.BackColor = Color.WhiteSmoke
            btnF1s.BackColor = Color.Gainsboro
            btnF11.BackColor = Color.Gainsboro
            btnF12.BackColor = Color.Gainsboro
            btnF2.BackColor = Color.WhiteSmoke
            btnF2s.BackColor = Color.Gainsboro
            btnF21.BackColor = Color.Gainsboro
            btnF22.BackColor = Color.Gainsboro
            btnF3.BackColor = Color.WhiteSmoke
            btnF3s.BackColor = Color.Gainsboro
            btnF31.BackColor = Color.Gainsboro
            btnF32.BackColor = Color.Gainsboro
            btnF4.BackColor = Color.WhiteSmoke
            btnF4s.BackColor = Color.Gainsboro
            btnF41.BackColor = Color.Gainsboro
            btnF42.BackColor = Color.Gainsboro
            btnF5.BackColor = Color.WhiteSmoke
            btnF5s.BackColor = Color.Gainsboro
            btnF51.BackColor = Color.Gainsboro
            btnF52.BackColor = Color.Gainsboro
            btnF6.BackColor = Color.WhiteSmoke
            btnF6s.BackColor = Color.Gainsboro
            btnF61.BackColor = Color.Gainsboro
            btnF62.BackColor = Color.Gainsboro
            btnF7.BackColor = Color.WhiteSmoke
            btnF7s.BackColor = Color.Gainsboro
            btnF71.BackColor = Color.Gainsboro
            btnF72.BackColor = Color.Gainsboro
            btnF8.BackColor = Color.WhiteSmoke
            btnF8s.BackColor = Color.Gainsboro
            btnF81.BackColor = Color.Gainsboro
            btnF82.BackColor = Color.Gainsboro
            btnF9.BackColor = Color.WhiteSmoke
            btnF9s.BackColor = Color.Gainsboro
            btnF91.BackColor = Color.Gainsboro
            btnF92.BackColor = Color.Gainsboro
            btnF10.BackColor = Color.WhiteSmoke
            btnF10s.BackColor = Color.Gainsboro
            btnF101.BackColor = Color.Gainsboro
            btnF102.BackColor = Color.Gainsboro
            btnF103.BackColor = Color.Gainsboro

            ' The split check goes by the Tag stored on the button, not by its text, so only a
            ' button whose Tag was set when the ball was marked turns Tomato.
            If issIsSplit(ez(btnF11.Tag, "0")) Then btnF11.BackColor = Color.Tomato
            If issIsSplit(ez(btnF21.Tag, "0")) Then btnF21.BackColor = Color.Tomato
            If issIsSplit(ez(btnF31.Tag, "0")) Then btnF31.BackColor = Color.Tomato
            If issIsSplit(ez(btnF41.Tag, "0")) Then btnF41.BackColor = Color.Tomato
            If issIsSplit(ez(btnF51.Tag, "0")) Then btnF51.BackColor = Color.Tomato
            If issIsSplit(ez(btnF61.Tag, "0")) Then btnF61.BackColor = Color.Tomato
            If issIsSplit(ez(btnF71.Tag, "0")) Then btnF71.BackColor = Color.Tomato
            If issIsSplit(ez(btnF81.Tag, "0")) Then btnF81.BackColor = Color.Tomato
            If issIsSplit(ez(btnF91.Tag, "0")) Then btnF91.BackColor = Color.Tomato
            If issIsSplit(ez(btnF101.Tag, "0")) Then btnF101.BackColor = Color.Tomato
            ' In the 10th frame, balls two and three are checked for a split only when the ball
            ' before them shows "X", because only then do they face a new rack.
            If btnF101.Text = "X" Then
                If issIsSplit(ez(btnF102.Tag, "0")) Then btnF102.BackColor = Color.Tomato
            End If
            If btnF102.Text = "X" Then
                If issIsSplit(ez(btnF103.Tag, "0")) Then btnF103.BackColor = Color.Tomato
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Redraws the grid for the current position: it resets all colors, then paints the button of
    ''' ball _iBall in frame _iFrame Yellow and sets the strike button's label for that ball.
    ''' </summary>
    Public Sub issSetFrameColors()

        Try

            ' Resetting first removes the Yellow left on the previously selected frame. Without
            ' it, two frames would stay highlighted.
            issClearFrameColors()

            Select Case _iFrame
                Case 1
                    btnF1.BackColor = Color.WhiteSmoke
                    btnF1s.BackColor = Color.Gainsboro

                    ' The other ball button of the frame is set back to Gainsboro. While ball two
                    ' is selected, this replaces any Tomato split color that the reset gave ball
                    ' one.
                    If _iBall = 1 Then
                        btnF11.BackColor = Color.Yellow
                        btnF12.BackColor = Color.Gainsboro
                    Else
                        btnF12.BackColor = Color.Yellow
                        btnF11.BackColor = Color.Gainsboro
                    End If

                Case 2
                    btnF2.BackColor = Color.WhiteSmoke
                    btnF2s.BackColor = Color.Gainsboro
                    If _iBall = 1 Then
                        btnF21.BackColor = Color.Yellow
                        btnF22.BackColor = Color.Gainsboro
                    Else
                        btnF22.BackColor = Color.Yellow
                        btnF21.BackColor = Color.Gainsboro
                    End If
                Case 3
                    btnF3.BackColor = Color.WhiteSmoke
                    btnF3s.BackColor = Color.Gainsboro
                    If _iBall = 1 Then
                        btnF31.BackColor = Color.Yellow
                        btnF32.BackColor = Color.Gainsboro
                    Else
                        btnF32.BackColor = Color.Yellow
                        btnF31.BackColor = Color.Gainsboro
                    End If
                Case 4
                    btnF4.BackColor = Color.WhiteSmoke
                    btnF4s.BackColor = Color.Gainsboro
                    If _iBall = 1 Then
                        btnF41.BackColor = Color.Yellow
                        btnF42.BackColor = Color.Gainsboro
                    Else
                        btnF42.BackColor = Color.Yellow
                        btnF41.BackColor = Color.Gainsboro
                    End If
                Case 5
                    btnF5.BackColor = Color.WhiteSmoke
                    btnF5s.BackColor = Color.Gainsboro
                    If _iBall = 1 Then
                        btnF51.BackColor = Color.Yellow
                        btnF52.BackColor = Color.Gainsboro
                    Else
                        btnF52.BackColor = Color.Yellow
                        btnF51.BackColor = Color.Gainsboro
                    End If
                Case 6
                    btnF6.BackColor = Color.WhiteSmoke
                    btnF6s.BackColor = Color.Gainsboro
                    If _iBall = 1 Then
                        btnF61.BackColor = Color.Yellow
                        btnF62.BackColor = Color.Gainsboro
                    Else
                        btnF62.BackColor = Color.Yellow
                        btnF61.BackColor = Color.Gainsboro
                    End If
                Case 7
                    btnF7.BackColor = Color.WhiteSmoke
                    btnF7s.BackColor = Color.Gainsboro
                    If _iBall = 1 Then
                        btnF71.BackColor = Color.Yellow
                        btnF72.BackColor = Color.Gainsboro
                    Else
                        btnF72.BackColor = Color.Yellow
                        btnF71.BackColor = Color.Gainsboro
                    End If
                Case 8
                    btnF8.BackColor = Color.WhiteSmoke
                    btnF8s.BackColor = Color.Gainsboro
                    If _iBall = 1 Then
                        btnF81.BackColor = Color.Yellow
                        btnF82.BackColor = Color.Gainsboro
                    Else
                        btnF82.BackColor = Color.Yellow
                        btnF81.BackColor = Color.Gainsboro
                    End If
                Case 9
                    btnF9.BackColor = Color.WhiteSmoke
                    btnF9s.BackColor = Color.Gainsboro
                    If _iBall = 1 Then
                        btnF91.BackColor = Color.Yellow
                        btnF92.BackColor = Color.Gainsboro
                    Else
                        btnF92.BackColor = Color.Yellow
                        btnF91.BackColor = Color.Gainsboro
                    End If
                Case 10
                    btnF10.BackColor = Color.WhiteSmoke
                    btnF10s.BackColor = Color.Gainsboro
                    ' The 10th frame has three ball buttons. Any _iBall other than 1 or 2
                    ' highlights the third.
                    If _iBall = 1 Then
                        btnF101.BackColor = Color.Yellow
                        btnF102.BackColor = Color.Gainsboro
                        btnF103.BackColor = Color.Gainsboro
                    Else
                        If _iBall = 2 Then
                            btnF102.BackColor = Color.Yellow
                            btnF101.BackColor = Color.Gainsboro
                            btnF103.BackColor = Color.Gainsboro
                        Else
                            btnF102.BackColor = Color.Gainsboro
                            btnF101.BackColor = Color.Gainsboro
                            btnF103.BackColor = Color.Yellow
                        End If
                    End If
            End Select

            'set the ball strike button according to frame ball
            Select Case _iBall
                Case 1
                    btnStrike.Text = "X"
                Case 2
                    ' Ball two normally offers a spare "/". In the 10th after a first-ball "X",
                    ' the rack is full again, so it offers "X".
                    If _iFrame <> 10 Then
                        btnStrike.Text = "/"
                    Else
                        If btnF101.Text = "X" Then
                            btnStrike.Text = "X"
                        Else
                            btnStrike.Text = "/"
                        End If
                    End If
                ' Ball three offers "X" when ball two left a full rack ("X" or "/"), and "/"
                ' otherwise. For example, X then 3 gives "/". An _iBall outside 1 to 3 leaves the
                ' label unchanged.
                Case 3
                    If btnF102.Text = "X" Then
                        btnStrike.Text = "X"
                    Else
                        If btnF102.Text = "/" Then
                            btnStrike.Text = "X"
                        Else
                            btnStrike.Text = "/"
                        End If
                    End If
            End Select

            ' Lets the form repaint the new colors and label right away, before the caller goes
            ' on.
            Application.DoEvents()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the rack from a bitmask. The bit worth 2^(n-1) controls pin n: when it is set, pPinN
    ''' shows the standing image pPinUp, and when it is clear, the fallen image pPinDown. For
    ''' example, 3 shows pins 1 and 2 standing, and 0 shows all ten down.
    ''' </summary>
    Public Sub issDisplayPinsMissed(ByVal iPinsMissed As Integer)
        '32   64    128
        '16   8     256
        '4    2     512
        Try

            ' The And result is an Integer used as the condition; any nonzero value counts as
            ' True.
            If (iPinsMissed And 1) Then
                pPin1.Image = pPinUp.Image
            Else
                pPin1.Image = pPinDown.Image
            End If

            If (iPinsMissed And 2) Then
                pPin2.Image = pPinUp.Image
            Else
                pPin2.Image = pPinDown.Image
            End If

            If (iPinsMissed And 4) Then
                pPin3.Image = pPinUp.Image
            Else
                pPin3.Image = pPinDown.Image
            End If

            If (iPinsMissed And 8) Then
                pPin4.Image = pPinUp.Image
            Else
                pPin4.Image = pPinDown.Image
            End If

            If (iPinsMissed And 16) Then
                pPin5.Image = pPinUp.Image
            Else
                pPin5.Image = pPinDown.Image
            End If

            If (iPinsMissed And 32) Then
                pPin6.Image = pPinUp.Image
            Else
                pPin6.Image = pPinDown.Image
            End If

            If (iPinsMissed And 64) Then
                pPin7.Image = pPinUp.Image
            Else
                pPin7.Image = pPinDown.Image
            End If

            If (iPinsMissed And 128) Then
                pPin8.Image = pPinUp.Image
            Else
                pPin8.Image = pPinDown.Image
            End If

            If (iPinsMissed And 256) Then
                pPin9.Image = pPinUp.Image
            Else
                pPin9.Image = pPinDown.Image
            End If

            If (iPinsMissed And 512) Then
                pPin10.Image = pPinUp.Image
            Else
                pPin10.Image = pPinDown.Image
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' The parameter has the same name as the field _iFrame and hides it here, so the frame checked
    ''' is the one passed in.
    ''' </summary>
    Public Function issIsFrameAStrike(ByVal _iFrame As Integer) As Boolean


        Try

            Dim row As DataRow

            row = myGame.issGetFrameRow(_iFrame)

            ' Only the exact mark "X" in Ball1 counts; a stored 10 or an empty value returns
            ' False.
            If nz(row("Ball1"), "") = "X" Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ' After the message, the function ends without a Return, so it yields False.
            MessageBox.Show(ex.ToString)
        End Try


    End Function
    ''' <summary>
    ''' Blanks the ball and score texts of all ten frames. Header buttons, Tags and colors are left
    ''' as they are.
    ''' </summary>
    Public Sub issClearFrames()
        Try

            btnF11.Text = ""
            btnF12.Text = ""
            btnF1s.Text = ""

            btnF21.Text = ""
            btnF22.Text = ""
            btnF2s.Text = ""

            btnF31.Text = ""
            btnF32.Text = ""
            btnF3s.Text = ""

            btnF41.Text = ""
            btnF42.Text = ""
            btnF4s.Text = ""

            btnF51.Text = ""
            btnF52.Text = ""
            btnF5s.Text = ""

            btnF61.Text = ""
            btnF62.Text = ""
            btnF6s.Text = ""


            btnF71.Text = ""
            btnF72.Text = ""
            btnF7s.Text = ""

            btnF81.Text = ""
            btnF82.Text = ""
            btnF8s.Text = ""

            btnF91.Text = ""
            btnF92.Text = ""
            btnF9s.Text = ""

            btnF101.Text = ""
            btnF102.Text = ""
            btnF103.Text = ""
            btnF10s.Text = ""

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Stores ball iBall of frame iFrame into its row from the pin counts and the shot-detail
    ''' controls, then recomputes the game's scores. The row's pins-missed columns keep the mask,
    ''' and the Ball columns keep either a mark or the pins knocked by that ball alone.
    ''' </summary>
    Public Sub issSaveFrameData(ByVal iFrame As Integer, ByVal iBall As Integer)

        Try

            Dim row As DataRow
            Dim pinsDown As Integer
            Dim pinsMissed As Integer
            Dim b As Button
            Dim p As Panel

            row = myGame.issGetFrameRow(iFrame)

            pinsDown = 0
            pinsMissed = 0

            'if this has not been bowled there is nothing to save
            If iBall = 1 Then
                ' Finds the frame's panel, then its first-ball button, by building the names, e.g.
                ' pnlF4 and btnF41.
                p = issGetControlByName("pnlF" & iFrame, Me.pnlGameGrid)
                b = issGetControlByName("btnF" & iFrame.ToString & "1", p)
                If b.Text = "" Then Exit Sub
            End If


            ' issGetPinDownTotal supplies pinsMissed and pinsDown. The code below treats pinsDown
            ' as the total down on the rack, so it subtracts earlier balls to get this ball's
            ' count.
            issGetPinDownTotal(pinsMissed, pinsDown)

            Select Case iBall
                ' The third ball exists only in the 10th. Example: X, 6, and then 9 down on that
                ' rack gives Ball3 = 9 - 6 = 3. After X or "/" on ball two the rack is new, so
                ' pinsDown is stored as is.
                Case 3

                    row("Ball3PinsMissed") = pinsMissed
                    If pinsMissed = 0 Then
                        If row("Ball2") = "X" Or row("Ball2") = "/" Then
                            row("Ball3") = "X"
                        Else
                            row("ball3") = "/"
                        End If
                    Else
                        If row("Ball2") = "X" Or row("Ball2") = "/" Then
                            row("ball3") = pinsDown
                        Else
                            row("Ball3") = pinsDown - row("Ball2")
                        End If

                    End If


                ' Example for frames 1 to 9: Ball1 = 7 and 9 down give Ball2 = 2, and no pins left
                ' gives "/". In the 10th after a first-ball "X", a new rack gives "X" or the plain
                ' pinsDown.
                Case 2

                    row("Ball2PinsMissed") = pinsMissed

                    If pinsMissed = 0 Then
                        If _iFrame < 10 Then
                            row("Ball2") = "/"
                        Else
                            If row("Ball1") = "X" Then
                                row("Ball2") = "X"
                            Else
                                row("Ball2") = "/"
                            End If
                        End If
                    Else
                        If _iFrame < 10 Then
                            row("Ball2") = pinsDown - row("Ball1")
                        Else
                            ' The 10th-frame strike test here reads btnF101's text, not the row.
                            If btnF101.Text = "X" Then
                                row("Ball2") = pinsDown
                            Else
                                row("Ball2") = pinsDown - row("Ball1")
                            End If
                        End If
                    End If

                ' Ten down on the first ball is stored as "X"; any other total is stored as the
                ' number.
                Case 1
                    row("Ball1PinsMissed") = pinsMissed
                    If pinsDown = 10 Then
                        row("ball1") = "X"
                    Else
                        row("ball1") = pinsDown
                    End If


            End Select

            ' The shot details below are written for every ball saved, so the row keeps whatever
            ' was on the form for its latest save.
            row("LaneNo") = ez(cboLane.Text, DBNull.Value)
            row("TargetBoard") = txtTargetBoard.Value

            If Me.rbArrows.Checked = True Then
                ' TargetArea is 2 for arrows and 1 otherwise; issLoadFrameData reads 1 as
                ' breakpoint and anything else as arrows.
                row("TargetArea") = 2
            Else
                row("TargetArea") = 1
            End If
            row("PocketHit") = chkPocketHit.Checked
            row("FeetBoard") = txtFeetBoard.Value
            row("Notes") = ez(cboNotes.Text, DBNull.Value)
            ' Looks up the ball's id by its model name. Single quotes are doubled so a name
            ' containing an apostrophe still forms a valid filter string.
            row("BallID") = ez(nz(issDlookup("BowlerBallID", "Model='" & cboBall.Text.Replace("'", "''") & "'", "", dsBowlers.Tables("tblBowlerBalls")), ""), DBNull.Value)
            row("Split") = pSplit.Visible
            row("UseTargetArea") = ez(basData.issGetSetting("ShowTargetArea"), False)
            row("UseFeetStart") = ez(basData.issGetSetting("ShowFeetStart"), False)
            row("UseBallSelection") = ez(basData.issGetSetting("ShowBallSelection"), False)

            ' Select Case True takes the first radio button that is checked. When none is checked,
            ' TargetResult keeps its old value.
            Select Case True
                Case rbPulled.Checked
                    row("TargetResult") = 1

                Case rbHit.Checked
                    row("TargetResult") = 2

                Case rbPushed.Checked
                    row("TargetResult") = 3

            End Select


            ' Scores are recomputed after every save, so the totals always follow the marks just
            ' stored.
            Me.myGame.issUpdateFrameScores()
            issloadNotes()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Returns the missed-pins mask from issGetPinDownTotal. After an error it returns 0, the
    ''' Integer default.
    ''' </summary>
    Public Function issGetMissedPins() As Integer

        Try

            Dim pinsDown As Integer
            Dim pinsMissed As Integer

            pinsMissed = 0
            pinsDown = 0

            issGetPinDownTotal(pinsMissed, pinsDown)
            Return pinsMissed

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Shows frame iFrame at ball iBall: redraws the colors, sets the pin display, and fills the
    ''' shot-detail controls from the frame's row.
    ''' </summary>
    Public Sub issLoadFrameData(ByVal iFrame As Integer, ByVal iBall As Integer)

        Try

            Dim row As DataRow

            ' The colors come from the fields _iFrame and _iBall, not from the arguments, so
            ' callers set those fields first.
            issSetFrameColors()
            ' Both slider ranges are set to 1 to 40 before any saved board value is assigned.
            tbTarget.Maximum = 40
            tbTarget.Minimum = 1
            tbFeetStart.Maximum = 40
            tbFeetStart.Minimum = 1

            row = myGame.issGetFrameRow(iFrame)

            Select Case iBall
                Case 1
                    ' Ball one shows its own saved mask, or DEFAULT_PIN_MISSED when nothing is
                    ' saved yet.
                    issDisplayPinsMissed(nz(row("Ball1PinsMissed"), DEFAULT_PIN_MISSED))
                Case 2
                    ' Until a ball is recorded, the display shows the rack it faces: the pins left
                    ' by the ball before, or a full rack after an X or a spare in the 10th. Ball 3
                    ' falls back to ball 2 the same way.
                    If nz(row("Ball2"), "0") = "0" Then
                        issDisplayPinsMissed(IIf(issIsFreshRack(), DEFAULT_PIN_MISSED, nz(row("Ball1PinsMissed"), DEFAULT_PIN_MISSED)))
                    Else
                        issDisplayPinsMissed(nz(row("Ball2PinsMissed"), DEFAULT_PIN_MISSED))
                    End If

                Case 3
                    If nz(row("Ball3"), "0") = "0" Then
                        issDisplayPinsMissed(IIf(issIsFreshRack(), DEFAULT_PIN_MISSED, nz(row("Ball2PinsMissed"), DEFAULT_PIN_MISSED)))
                    Else
                        issDisplayPinsMissed(nz(row("Ball3PinsMissed"), DEFAULT_PIN_MISSED))
                    End If
            End Select

            ' A frame with no lane gets one proposed by issGetNextLaneNo.
            If Not row.Item("LaneNo") Is System.DBNull.Value Then
                cboLane.Text = nz(row("LaneNo"), "")
            Else
                cboLane.Text = issGetNextLaneNo()
            End If

            ' When a column is null, the matching control is left alone, so the value shown for
            ' the previous frame carries over to this one.
            If Not row.Item("TargetBoard") Is System.DBNull.Value Then
                txtTargetBoard.Value = row.Item("TargetBoard")
            End If

            If Not row.Item("TargetArea") Is System.DBNull.Value Then
                ' A stored 1 selects breakpoint; any other value selects arrows, the same mapping
                ' issSaveFrameData writes.
                If nz(row("TargetArea"), 2) = 1 Then
                    rbBrkpt.Checked = True
                Else
                    rbArrows.Checked = True
                End If
            End If

            If Not row.Item("FeetBoard") Is System.DBNull.Value Then
                txtFeetBoard.Value = row.Item("FeetBoard")
            End If

            cboNotes.Text = nz(row("Notes"), "")
            ' The ball is found in reverse, model by id. A null BallID is looked up as 0.
            cboBall.Text = nz(issDlookup("Model", "BowlerBallID=" & nz(row("BallID"), "0"), "", dsBowlers.Tables("tblBowlerBalls")), "")


            If Not row.Item("PocketHit") Is System.DBNull.Value Then
                chkPocketHit.Checked = nz(row("PocketHit"), False)
            End If

            ' The split panel and its checkbox are both driven by the stored Split flag;
            ' issSaveFrameData stores the panel's visibility.
            pSplit.Visible = nz(row("Split"), False)
            chkSplit.Checked = pSplit.Visible

            cboNotes.Text = nz(row("Notes"), "")

            ' TargetResult is compared as text. The values 1, 2 and 3 select pulled, hit and
            ' pushed; other values leave the radio buttons as they were.
            If Not row.Item("TargetResult") Is System.DBNull.Value Then
                Dim sTargetResult As String
                sTargetResult = nz(row("TargetResult"), "2")

                Select Case sTargetResult
                    Case "1"
                        rbPulled.Checked = True
                    Case "2"
                        rbHit.Checked = True
                    Case "3"
                        rbPushed.Checked = True
                End Select
            End If
            Me.lblFrameNumber.Text = "Frame " & iFrame.ToString
            ' Only the 10th frame shows the third-ball controls.
            If iFrame = 10 Then
                cboBall3.Visible = True
                lblBall3.Visible = True
            Else
                cboBall3.Visible = False
                lblBall3.Visible = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Ball one of iFrame is being marked again, so the balls after it in that frame no longer
    ''' follow from it: their marks and their saved counts are cleared.
    ''' </summary>
    Public Sub issCleanUpFrame(ByVal iFrame As Integer)
        Try
            ' The row and the button names come from the same frame number. Frames 1 to 9 clear
            ' ball two only, while the 10th clears balls two and three.
            Dim row As DataRow = myGame.issGetFrameRow(iFrame)
            Dim pnlFrame As Panel = CType(issGetControlByName("pnlF" & iFrame, pnlGameGrid), Panel)
            Dim iLastBall As Integer = 2
            If iFrame = 10 Then iLastBall = 3

            For iBall As Integer = 2 To iLastBall
                ' Builds the button name from frame and ball, e.g. btnF12, or btnF103 for the
                ' 10th's third ball.
                Dim b As Button = CType(issGetControlByName("btnF" & iFrame & iBall, pnlFrame), Button)
                b.Text = ""
                ' Clearing the Tag also removes what issClearFrameColors reads when it decides the
                ' split color.
                b.Tag = Nothing
                row("Ball" & iBall) = DBNull.Value
                row("Ball" & iBall & "PinsMissed") = DBNull.Value
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The lane for a frame that has none yet. Frames alternate between the two lanes of a pair
    ''' (1-2, 3-4 ...), so it is the other lane of the frame before, when cboLane offers it.
    ''' </summary>
    Public Function issGetNextLaneNo() As String
        Try
            Dim sLast As String = ""
            ' Only a frame after the first has a previous lane to pair with.
            If _iFrame > 1 Then sLast = nz(myGame.issGetFrameRow(_iFrame - 1)("LaneNo"), "")

            If sLast = "" Then
                ' With no previous lane, the current text is kept, or the first listed lane is
                ' used when the text is empty.
                If cboLane.Text = "" And cboLane.Items.Count > 0 Then Return cboLane.Items(0).ToString
                Return cboLane.Text
            End If

            ' If the stored lane is not a number, CInt throws, and the catch below falls back to
            ' cboLane.Text.
            Dim iLane As Integer = CInt(sLast)
            ' An odd lane moves up and an even lane moves down, e.g. 7 becomes 8 and 8 becomes 7.
            If iLane Mod 2 = 1 Then iLane += 1 Else iLane -= 1
            ' The paired lane is used only when cboLane lists it; otherwise the frame stays on the
            ' previous lane.
            If cboLane.Items.Contains(iLane) Then Return iLane.ToString
            Return sLast
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        ' Reached only after an error, and returns whatever lane the combo shows.
        Return cboLane.Text
    End Function
End Class
