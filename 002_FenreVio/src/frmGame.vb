' Runs a scoring screen for one bowling game, one ball at a time, over the frame rows held by a
' clsGame built from the shared DataSet ds. _iFrame and _iBall mark the ball being entered. Each
' ball is scored by tapping pins, by the Strike button or by picking a mark in a quick score
' combo. The result is saved into the game's rows and the whole grid is repainted from them. fProc
' is raised while code itself fills controls, so their change handlers do nothing, and the game is
' saved on switching games and on closing.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Current ball of the frame, 1 to 2, or 1 to 3 in the 10th frame.
    ''' </summary>
    Dim _iBall As Integer = 1
    ''' <summary>
    ''' Current frame, 1 to 10.
    ''' </summary>
    Dim _iFrame As Integer = 1
    Dim _fLastPinClick As Boolean = False
    ''' <summary>
    ''' True while code sets controls, so TextChanged and SelectedIndexChanged handlers that would
    ''' rescore or reload bail out.
    ''' </summary>
    Dim fProc As Boolean = False

    Dim myGame As clsGame
    Public myMain As frmMain
    Public giBowlerID As Integer
    Public giGameID As Integer
    ''' <summary>
    ''' Set by btnYes_Click, with gsNewBowler, for the main form to read once this form has closed.
    ''' </summary>
    Public gfSwitch As Boolean = False
    Public gsNewBowler As String = ""
    ''' <summary>
    ''' A missed-pins value is a bit mask with one bit per pin, bit iPin worth 2^iPin as
    ''' issQuickScore tests it; 1023 has all ten bits set, so the whole rack stands.
    ''' </summary>
    Public DEFAULT_PIN_MISSED As Integer = 1023

    Dim _fClickDown As Boolean = False
    Public ds As DataSet

    ' The game's row in ds, as clsGame.issLoadData returns it.
    Dim _drGame As DataRow

    Private Sub frmGame_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The order matters: issLoadGame runs last and needs ds and giGameID, which the caller
            ' must set before the form loads.
            issAssignHandlers()
            issLoadBowlers()
            issLoadBallCombo()
            issLoadSettings()
            issLoadGame()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the game giGameID of ds: its lanes, its frames as saved, the games of the same day, and
    ''' the first ball of frame 1.
    ''' </summary>
    Public Sub issLoadGame()
        basData.issLoadLanes(ds.Tables("tblGames"), giGameID, cboLane)
        ' A new clsGame for each game loaded, so no rows of an earlier game are carried over.
        myGame = New clsGame
        _drGame = myGame.issLoadData(ds, giGameID)
        _iFrame = 1
        _iBall = 1
        ' Clearing the frames fires change events on the boxes and combos, which fProc silences.
        fProc = True
        issClearFrames()
        fProc = False
        issDisplayFrames()
        issLoadFrameData(_iFrame, _iBall)
    End Sub

    ''' <summary>
    ''' Paints every frame box from the game's rows: the marks, the missed pins in the Tags (for the
    ''' split colours) and the running score of each frame bowled; then the day's games and series.
    ''' </summary>
    Public Sub issDisplayFrames()
        Try
            fProc = True
            For iFrame As Integer = 1 To 10
                Dim row As DataRow = myGame.issGetFrameRow(iFrame)
                ' The 10th frame has a third box, btnF103.
                For iBall As Integer = 1 To IIf(iFrame = 10, 3, 2)
                    Dim b As Button = issGetBallButton(iFrame, iBall)
                    b.Text = nz(row("Ball" & iBall), "")
                    ' The Tag keeps the ball's missed-pins mask, for issSetFrameColors to colour
                    ' splits.
                    b.Tag = row("Ball" & iBall & "PinsMissed")
                Next
                Dim bScore As Button = issGetBallButton(iFrame, "s")
                ' A frame with no first ball shows no score, even if FrameScore holds a value.
                If nz(row("Ball1"), "") = "" Then
                    bScore.Text = ""
                Else
                    bScore.Text = nz(row("FrameScore"), "")
                End If
            Next
            ' The quick score boxes show the current frame's marks.
            cboBall1.Text = issGetBallButton(_iFrame, 1).Text
            issLoadBall2Combo()
            cboBall2.Text = issGetBallButton(_iFrame, 2).Text
            issLoadBall3Combo()
            cboBall3.Text = btnF103.Text

            cboGame.Items.Clear()
            Dim iSeries As Integer = 0
            ' Series sums Score over the day's games, ordered by GameNo, with a null score counted
            ' as 0.
            For Each drw As DataRow In ds.Tables("tblGames").Select(issGetDayFilter(), "GameNo")
                cboGame.Items.Add(nz(drw("GameNo"), ""))
                iSeries += CInt(nz(drw("Score"), "0"))
            Next
            ' Selecting the current game here raises SelectedIndexChanged, which fProc stops from
            ' reloading.
            cboGame.SelectedIndex = cboGame.Items.IndexOf(nz(_drGame("GameNo"), ""))
            lblSeries.Text = "Series: " & iSeries
            ' Which table ds carries decides whether the label shows a league, a tournament or a
            ' practice date.
            If ds.Tables.Contains("tblLeagues") Then
                lblEvent.Text = nz(issDlookup("LeagueName", "LeagueID=" & issGetEventID(), "", ds.Tables("tblLeagues")), "")
            ElseIf ds.Tables.Contains("tblTournaments") Then
                lblEvent.Text = nz(issDlookup("TournamentName", "TournamentID=" & issGetEventID(), "", ds.Tables("tblTournaments")), "")
            Else
                lblEvent.Text = Format(issDlookup("PracticeDate", "PracticeID=" & issGetEventID(), "", ds.Tables("tblPractices")), "Short Date")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            fProc = False
        End Try
    End Sub

    ' The box of ball iBall ("s" for the frame's score) of frame iFrame.
    Private Function issGetBallButton(ByVal iFrame As Integer, ByVal vBall As Object) As Button
        ' The box is found by name inside its frame's panel, for example frame 10 and "s" give
        ' btnF10s in pnlF10, and ball 3 of frame 10 gives btnF103.
        Return CType(issGetControlByName("btnF" & iFrame & vBall, issGetControlByName("pnlF" & iFrame, pnlGameGrid)), Button)
    End Function

    ' The games of the same practice, league night or tournament day (as frmGameSummary's Next Game).
    Private Function issGetDayFilter() As String
        ' A nonzero PracticeID wins over LeagueID, and TournamentID is the fallback.
        If nz(_drGame("PracticeID"), "0") <> 0 Then Return "PracticeID=" & _drGame("PracticeID")
        If nz(_drGame("LeagueID"), "0") <> 0 Then Return "LeagueID=" & _drGame("LeagueID")
        Return "TournamentID=" & nz(_drGame("TournamentID"), "0")
    End Function

    ' The practice, league or tournament the game belongs to.
    Private Function issGetEventID() As Integer
        ' The game's LeagueID is matched against LeagueDayID, and TournamentID against
        ' TournamentDayID, so those columns hold a day's key; the lookup climbs to the league or
        ' tournament.
        If ds.Tables.Contains("tblLeagueDays") Then Return CInt(nz(issDlookup("LeagueID", "LeagueDayID=" & nz(_drGame("LeagueID"), "0"), "", ds.Tables("tblLeagueDays")), "0"))
        If ds.Tables.Contains("tblTournamentDays") Then Return CInt(nz(issDlookup("TournamentID", "TournamentDayID=" & nz(_drGame("TournamentID"), "0"), "", ds.Tables("tblTournamentDays")), "0"))
        Return CInt(nz(_drGame("PracticeID"), "0"))
    End Function

    ' The current ball meets a full rack: ball one, or the 10th's later balls after an X or a spare.
    Private Function issIsFreshRack() As Boolean
        ' Only the 10th frame sets _iBall to 3, so the ball-3 clauses need no frame test. For
        ' example, a 10th frame of X then X gives ball 3 a fresh rack, while X then 7 does not.
        Return _iBall = 1 Or (_iFrame = 10 And btnF101.Text = "X" And _iBall = 2) Or _
              (_iBall = 3 And btnF102.Text = "X") Or (_iBall = 3 And btnF102.Text = "/")
    End Function

    Private Sub issSaveGame()
        ' The current ball is written before the scores are recomputed and saved, or its mark
        ' would be lost.
        issSaveFrameData(_iFrame, _iBall)
        myGame.issUpdateFrameScores()
        myGame.issSaveGameData()
    End Sub

    Private Sub frmGame_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Any way the form closes, including btnYes_Click, saves the game first.
            issSaveGame()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            ' A ball with no pin tapped is scored as the rack shows it (a miss).
            If issGetBallButton(_iFrame, _iBall).Text = "" Then
                Dim iMissed, iDown As Integer
                issGetPinDownTotal(iMissed, iDown)
                issDisplayFrameScore(iDown)
            End If
            issSaveFrameData(_iFrame, _iBall)
            ' Read after saving, so the row holds the ball just entered.
            Dim row As DataRow = myGame.issGetFrameRow(_iFrame)
            If _iFrame < 10 Then
                ' In frames 1 to 9 a strike or a second ball moves to the next frame's first ball.
                If _iBall = 1 And Not issIsFrameAStrike(_iFrame) Then
                    _iBall = 2
                Else
                    _iFrame += 1
                    _iBall = 1
                End If
            ElseIf _iBall = 1 Then
                _iBall = 2
            ElseIf _iBall = 2 And (nz(row("Ball1"), "") = "X" Or nz(row("Ball2"), "") = "/") Then
                _iBall = 3
            End If
            issDisplayFrames()
            issLoadFrameData(_iFrame, _iBall)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Try
            ' An empty ball is not saved, so stepping back never writes a blank ball over the row.
            If issGetBallButton(_iFrame, _iBall).Text <> "" Then issSaveFrameData(_iFrame, _iBall)
            If _iBall > 1 Then
                _iBall -= 1
            ElseIf _iFrame > 1 Then
                _iFrame -= 1
                ' Going back into a frame lands on its last ball: ball 1 after a strike, otherwise
                ' ball 2.
                If issIsFrameAStrike(_iFrame) Then _iBall = 1 Else _iBall = 2
            End If
            issDisplayFrames()
            issLoadFrameData(_iFrame, _iBall)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnStrike_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStrike.Click
        ' A mask of 0 leaves no pin standing, and the 10 is shown before btnNext_Click saves and
        ' moves on.
        issDisplayPinsMissed(0)
        pSplit.Visible = False
        issDisplayFrameScore(10)
        btnNext_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Stands the rack up again as it was before the current ball, and clears that ball's mark.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Try
            Dim row As DataRow = myGame.issGetFrameRow(_iFrame)
            ' A fresh rack returns to all pins standing, and a later ball to the leave of the ball
            ' before it, or a full rack if that was never saved.
            If issIsFreshRack() Then
                issDisplayPinsMissed(DEFAULT_PIN_MISSED)
            Else
                issDisplayPinsMissed(nz(row("Ball" & (_iBall - 1) & "PinsMissed"), DEFAULT_PIN_MISSED))
            End If
            pSplit.Visible = False
            Dim iMissed, iDown As Integer
            issGetPinDownTotal(iMissed, iDown)
            issDisplayFrameScore(iDown, True)
            ' Clearing the ball's columns before issUpdateFrameScores drops its pins from every
            ' running total.
            row("Ball" & _iBall) = DBNull.Value
            row("Ball" & _iBall & "PinsMissed") = DBNull.Value
            myGame.issUpdateFrameScores()
            issDisplayFrames()
            issSetFrameColors()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnRestartGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestartGame.Click
        Try
            For iFrame As Integer = 1 To 10
                Dim row As DataRow = myGame.issGetFrameRow(iFrame)
                ' Every scored column of all ten frames is emptied, but the rows stay.
                For Each sCol As String In New String() {"Ball1", "Ball2", "Ball3", "Ball1PinsMissed", "Ball2PinsMissed", "Ball3PinsMissed", "FrameScore", "Split", "PocketHit"}
                    row(sCol) = DBNull.Value
                Next
            Next
            myGame.issUpdateFrameScores()
            _iFrame = 1
            _iBall = 1
            issDisplayFrames()
            issClearFrameColors()
            issLoadFrameData(_iFrame, _iBall)
            TabControl1.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnEventSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEventSummary.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The current ball is saved first so the summary includes it.
            issSaveFrameData(_iFrame, _iBall)
            Dim frm As New frmEventSummary
            frm.issLoadEventSummary(ds, issGetEventID(), 30)
            Cursor.Current = Cursors.Default
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnNewball_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewball.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmBall
            frm.issLoadBall(0, giBowlerID)
            Cursor.Current = Cursors.Default
            frm.ShowDialog()
            ' Reloading the list with fProc raised keeps cboBall_SelectedIndexChanged from opening
            ' the new-ball form again.
            fProc = True
            issLoadBallCombo()
            fProc = False
            ' Selects the ball just entered by its model name.
            cboBall.Text = frm.txtModel.Text
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub cboBall_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBall.SelectedIndexChanged
        ' Picking the {NEW BALL} entry opens the new-ball form.
        If Not fProc And cboBall.Text = "{NEW BALL}" Then btnNewball_Click(sender, e)
    End Sub

    Private Sub cboBall1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBall1.TextChanged
        issQuickScore(1, cboBall1.Text)
    End Sub

    Private Sub cboBall2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBall2.TextChanged
        issQuickScore(2, cboBall2.Text)
    End Sub

    Private Sub cboBall3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBall3.TextChanged
        issQuickScore(3, cboBall3.Text)
    End Sub

    ''' <summary>
    ''' Quick score: the mark picked for ball iBall of the current frame knocks that many pins off the
    ''' rack it meets, which is then scored as taps are. The pins fall from the back row forward, so
    ''' the head pin is the last to go and the leave never counts as a split. A mark that the ball's
    ''' box already shows (the box mirrored into the combo) changes nothing.
    ''' </summary>
    Private Sub issQuickScore(ByVal iBall As Integer, ByVal sMark As String)
        Try
            ' A third mark is taken only in the 10th frame.
            If fProc Or sMark = "" Or (iBall = 3 And _iFrame <> 10) Then Exit Sub
            If issGetBallButton(_iFrame, iBall).Text = sMark Then Exit Sub
            ' A later ball cannot be scored before the ball ahead of it.
            If iBall > 1 AndAlso issGetBallButton(_iFrame, iBall - 1).Text = "" Then Exit Sub
            ' Scoring another ball of the frame moves there first, saving the ball that was
            ' current.
            If _iBall <> iBall Then
                issSaveFrameData(_iFrame, _iBall)
                _iBall = iBall
                issLoadFrameData(_iFrame, _iBall)
            End If
            Dim iMissed As Integer = 1023
            ' Otherwise the ball meets the leave saved for the ball before it.
            If Not issIsFreshRack() Then iMissed = nz(myGame.issGetFrameRow(_iFrame)("Ball" & (_iBall - 1) & "PinsMissed"), "1023")
            Dim iDown As Integer = 10
            ' X and / knock down everything still standing. Any other mark must be a digit, or
            ' CInt throws and only the message is shown.
            If sMark <> "X" And sMark <> "/" Then iDown = CInt(sMark)
            ' For example, a mark of 7 on a fresh rack clears bits 9 to 3 and leaves mask 7, pins
            ' 0 to 2 standing. A spare then clears bits 2 to 0, giving 0.
            For iPin As Integer = 9 To 0 Step -1
                ' iDown also stops the clearing when the mark is more than the pins standing, so
                ' no bit goes below zero.
                If iDown > 0 And (iMissed And (2 ^ iPin)) <> 0 Then
                    iMissed -= 2 ^ iPin
                    iDown -= 1
                End If
            Next
            issDisplayPinsMissed(iMissed)
            pSplit.Visible = False
            Dim iScore As Integer
            issGetPinDownTotal(iMissed, iScore)
            issDisplayFrameScore(iScore)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cboBowlerSwitch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBowlerSwitch.SelectedIndexChanged
        If fProc OrElse cboBowlerSwitch.SelectedValue Is Nothing Then Exit Sub
        ' The confirm panel appears only when a different bowler is picked.
        pnlBowler.Visible = (CInt(cboBowlerSwitch.SelectedValue) <> giBowlerID)
    End Sub

    ' The main form switches to the bowler picked once this game is saved and closed.
    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        ' The switch is left to the main form, which reads these fields after closing.
        gfSwitch = True
        gsNewBowler = cboBowlerSwitch.Text
        Me.Close()
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        pnlBowler.Visible = False
        ' Putting the current bowler back under fProc keeps the handler from showing the panel
        ' again.
        fProc = True
        cboBowlerSwitch.SelectedValue = giBowlerID
        fProc = False
    End Sub

    Private Sub cboGame_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGame.SelectedIndexChanged
        If fProc Then Exit Sub
        Try
            ' The game is found by its GameNo among the same day's games.
            Dim drws As DataRow() = ds.Tables("tblGames").Select(issGetDayFilter() & " AND GameNo=" & cboGame.Text)
            ' No match, or the game already shown, does nothing.
            If drws.GetUpperBound(0) < 0 OrElse CInt(drws(0)("GameID")) = giGameID Then Exit Sub
            ' The current game is saved before giGameID changes, since issSaveGame works on the
            ' loaded game.
            issSaveGame()
            giGameID = drws(0)("GameID")
            issLoadGame()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub tbTarget_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTarget.ValueChanged
        ' Each pair only writes when the values differ, so the two ValueChanged handlers stop
        ' after one round instead of feeding each other.
        If txtTargetBoard.Value <> tbTarget.Value Then txtTargetBoard.Value = tbTarget.Value
    End Sub

    Private Sub txtTargetBoard_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTargetBoard.ValueChanged
        ' CInt converts the box's value for the bar.
        If tbTarget.Value <> txtTargetBoard.Value Then tbTarget.Value = CInt(txtTargetBoard.Value)
    End Sub

    Private Sub tbFeetStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFeetStart.ValueChanged
        If txtFeetBoard.Value <> tbFeetStart.Value Then txtFeetBoard.Value = tbFeetStart.Value
    End Sub

    Private Sub txtFeetBoard_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFeetBoard.ValueChanged
        ' Same two-way sync as the target board pair, for the feet start position.
        If tbFeetStart.Value <> txtFeetBoard.Value Then tbFeetStart.Value = CInt(txtFeetBoard.Value)
    End Sub

    Private Sub chkSplit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSplit.CheckedChanged
        pSplit.Visible = chkSplit.Checked
    End Sub

    ''' <summary>
    ''' The options (on the Options tab, and in pairs on the score tabs) are stored as settings;
    ''' issLoadSettings then sets both boxes of a pair and shows or hides the panels they switch.
    ''' </summary>
    Private Sub chkOption_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBallSelection.CheckedChanged, chkBallSelection2.CheckedChanged, chkShowFeetStart.CheckedChanged, chkShowFeetStart2.CheckedChanged, chkTargetArea.CheckedChanged, chkShowTargetArea2.CheckedChanged, chkStartPinsDown.CheckedChanged
        If fProc Then Exit Sub
        Dim chk As CheckBox = CType(sender, CheckBox)
        ' Each pair of boxes shares one setting name, and chkStartPinsDown, the only box left,
        ' falls through to StartPinsDown.
        Dim sName As String = "StartPinsDown"
        If chk Is chkBallSelection Or chk Is chkBallSelection2 Then sName = "ShowBallSelection"
        If chk Is chkShowFeetStart Or chk Is chkShowFeetStart2 Then sName = "ShowFeetStart"
        If chk Is chkTargetArea Or chk Is chkShowTargetArea2 Then sName = "ShowTargetArea"
        ' Stored as the text "True" or "False".
        issSetSetting(sName, chk.Checked.ToString)
        issLoadSettings()
    End Sub

End Class
