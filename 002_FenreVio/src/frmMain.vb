Imports System.IO
Imports System.Data
''' <summary>
''' The handheld's main window: a bowler, the event files kept for that bowler (Practices\,
''' Leagues\, Tournaments\), the days of the loaded event and their games. The editors and the
''' game screen are opened from here.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' ID of the bowler chosen in cboBowler, looked up by name through issGetBowlerID. It filters
    ''' the Balls menu and is passed to the editors and the game screen; while it is 0,
    ''' mnuNewEvent_Click refuses to start an event.
    ''' </summary>
    Dim _iBowlerID As Integer = 0
    ''' <summary>
    ''' True while code refills the bowler or event lists. cboBowler_SelectedIndexChanged and
    ''' cboEvent_SelectedIndexChanged return at once while it is set, so clearing and re-adding
    ''' items does not load anything halfway.
    ''' </summary>
    Dim _fProc As Boolean = False
    ' IDs shown in lstDays, lstGames and the Balls menu, in the same order as their items.
    Dim _alDays As New ArrayList
    Dim _alGames As New ArrayList
    Dim _alBalls As New ArrayList

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Bowlers are listed first with no name to select, so the first bowler is chosen. Setting
        ' the kind afterwards raises cboType_SelectedIndexChanged when the index actually changes,
        ' which lists that bowler's event files.
        issLoadBowlers("")
        cboType.SelectedIndex = 0
    End Sub

    Public Sub issLoadBowlers(ByVal sSelect As String)
        Try
            _fProc = True
            cboBowler.Items.Clear()
            For Each drw As DataRow In dsBowlers.Tables("tblBowlers").Select("", "BowlerName")
                cboBowler.Items.Add(nz(drw("BowlerName"), ""))
            Next
            ' Always last; choosing it asks for the new bowler's name.
            cboBowler.Items.Add("{NEW BOWLER}")
            _fProc = False
            ' Falls back to the first bowler only when more than the {NEW BOWLER} item exists, so
            ' an empty table never opens the name prompt by itself. _fProc is already False here,
            ' so this selection runs cboBowler_SelectedIndexChanged.
            If cboBowler.Items.IndexOf(sSelect) >= 0 Then
                cboBowler.SelectedIndex = cboBowler.Items.IndexOf(sSelect)
            ElseIf cboBowler.Items.Count > 1 Then
                cboBowler.SelectedIndex = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            ' Also clears the flag when an exception skips the reset inside the Try.
            _fProc = False
        End Try
    End Sub

    Private Sub issNewBowler()
        Try
            Dim sName As String = InputBox("Enter New Bowler Name", "NEW").Trim
            ' A blank name, or one issGetBowlerID already finds, adds no row. The reload below
            ' still selects sName, so a duplicate simply selects the existing bowler and a blank
            ' one falls back to the first bowler.
            If sName <> "" AndAlso issGetBowlerID(sName) = 0 Then
                Dim dt As DataTable = dsBowlers.Tables("tblBowlers")
                Dim drw As DataRow = dt.NewRow
                ' One more than the value looked up with the sort "BowlerID DESC", the highest ID
                ' present. With IDs 1, 2 and 5 the new bowler gets 6; an empty table falls back to
                ' "0" and gives 1.
                drw("BowlerID") = CDbl(nz(issDlookup("BowlerID", "", "BowlerID DESC", dt), "0")) + 1
                drw("BowlerName") = sName
                dt.Rows.Add(drw)
                issSaveBowlersDS()
            End If
            issLoadBowlers(sName)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Event files are named "&lt;bowler name lower-cased, spaces as dots&gt;.&lt;event&gt;.xml".
    ''' </summary>
    Private Function issGetFilePrefix() As String
        ' Example: "Mary Ann Smith" gives "mary.ann.smith.", so the file
        ' "mary.ann.smith.spring.xml" belongs to that bowler.
        Return cboBowler.Text.ToLower.Trim.Replace(" ", ".") & "."
    End Function

    Private Function issEventDS() As DataSet
        ' The kinds are in this order in cboType: 0 practice, 1 league, 2 tournament.
        ' issLinkColumn and issEventID use the same order.
        Select Case cboType.SelectedIndex
            Case 0 : Return dsPractice
            Case 1 : Return dsLeague
            Case 2 : Return dsTournaments
        End Select
        ' Returned when no kind is selected, which issLoadDays treats as nothing to list.
        Return Nothing
    End Function

    ' The column of tblGames that holds the day's ID: a practice, a league night or a tournament day.
    Private Function issLinkColumn() As String
        Select Case cboType.SelectedIndex
            Case 0 : Return "PracticeID"
            Case 1 : Return "LeagueID"
        End Select
        ' Any index other than 0 or 1, including -1, falls through to the tournament column.
        Return "TournamentID"
    End Function

    ''' <summary>
    ''' The loaded league's or tournament's ID, or 0 when none is loaded. A practice is its own day.
    ''' </summary>
    Private Function issEventID() As Integer
        Try
            Select Case cboType.SelectedIndex
                Case 1
                    ' No filter is given, so the ID is read from the league table of the loaded
                    ' file without choosing among its rows.
                    If Not dsLeague Is Nothing Then Return CInt(nz(issDlookup("LeagueID", "", "", dsLeague.Tables("tblLeagues")), "0"))
                Case 2
                    If Not dsTournaments Is Nothing Then Return CInt(nz(issDlookup("TournamentID", "", "", dsTournaments.Tables("tblTournaments")), "0"))
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        Return 0
    End Function

    Private Function issDayID() As Integer
        If lstDays.SelectedIndex < 0 Then Return 0
        ' Maps the selected list position to its ID through _alDays. 0 stands for "no day
        ' selected" in every caller.
        Return _alDays(lstDays.SelectedIndex)
    End Function

    Public Sub issLoadEvents()
        Try
            _fProc = True
            cboEvent.Items.Clear()
            lstDays.Items.Clear()
            _alDays.Clear()
            lstGames.Items.Clear()
            _alGames.Clear()
            ' The flag covers only the clearing. lstDays has no guard, so clearing it runs
            ' issLoadGames(0), which finds no day and leaves the game list empty.
            _fProc = False
            ' Nothing stays loaded from the bowler or kind shown before.
            dsPractice = Nothing
            dsLeague = Nothing
            dsTournaments = Nothing
            ' Exits after clearing, so with no bowler or kind the lists stay empty and no event
            ' set is loaded.
            If cboBowler.SelectedIndex < 0 Or cboType.SelectedIndex < 0 Then Exit Sub

            ' The kind's visible text is used as the folder name, so the cboType items must match
            ' the folder names exactly.
            Dim sDir As String = issGetAppPath() & cboType.Text
            Dim sPrefix As String = issGetFilePrefix()
            If Directory.Exists(sDir) Then
                For Each sPath As String In Directory.GetFiles(sDir, sPrefix & "*.xml")
                    ' issGetFileFromPath splits at "\", so the path is given with that separator.
                    Dim sFile As String = issGetFileFromPath(sPath.Replace(Path.DirectorySeparatorChar, "\"c))
                    ' The bowler prefix and the 4-character ".xml" are cut off. Example:
                    ' "mary.smith.spring.xml" (21 chars) with the prefix "mary.smith." (11) gives
                    ' Substring(11, 6) = "spring".
                    cboEvent.Items.Add(sFile.Substring(sPrefix.Length, sFile.Length - sPrefix.Length - 4))
                Next
            End If
            ' _fProc is False again, so this selection runs cboEvent_SelectedIndexChanged, which
            ' loads the first file.
            If cboEvent.Items.Count > 0 Then cboEvent.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            _fProc = False
        End Try
    End Sub

    Private Sub issLoadEvent()
        Select Case cboType.SelectedIndex
            ' The file name is rebuilt by adding back the ".xml" that issLoadEvents stripped. The
            ' bowler name is passed separately.
            Case 0 : issLoadPracticeDS(cboBowler.Text, cboEvent.Text & ".xml")
            Case 1 : issLoadLeagueDS(cboBowler.Text, cboEvent.Text & ".xml")
            Case 2 : issLoadTourneyDS(cboBowler.Text, cboEvent.Text & ".xml")
        End Select
        ' Passing 0 selects the first day unless a listed day has ID 0.
        issLoadDays(0)
    End Sub

    ''' <summary>
    ''' Lists the loaded event's days and selects iSelect, or the first day.
    ''' </summary>
    Public Sub issLoadDays(ByVal iSelect As Integer)
        Try
            lstDays.Items.Clear()
            _alDays.Clear()
            lstGames.Items.Clear()
            _alGames.Clear()
            Dim ds As DataSet = issEventDS()
            ' The lists are cleared first, so with no event set loaded they stay empty.
            If ds Is Nothing Then Exit Sub

            Dim drw As DataRow
            Select Case cboType.SelectedIndex
                Case 0
                    ' A practice file is its own event, so every row of tblPractices is a day.
                    ' League and tournament days are filtered by the loaded event's ID.
                    For Each drw In ds.Tables("tblPractices").Select("", "PracticeID")
                        lstDays.Items.Add(issDayText(drw("PracticeDate")) & " " & nz(drw("Description"), ""))
                        _alDays.Add(CInt(drw("PracticeID")))
                    Next
                Case 1
                    For Each drw In ds.Tables("tblLeagueDays").Select("LeagueID=" & issEventID(), "LeagueDayID")
                        lstDays.Items.Add(issDayText(drw("PlayDate")))
                        _alDays.Add(CInt(drw("LeagueDayID")))
                    Next
                Case 2
                    For Each drw In ds.Tables("tblTournamentDays").Select("TournamentID=" & issEventID(), "TournamentDayID")
                        lstDays.Items.Add(issDayText(drw("PlayDate")))
                        _alDays.Add(CInt(drw("TournamentDayID")))
                    Next
            End Select
            ' Selecting a day raises lstDays_SelectedIndexChanged, which lists that day's games.
            If _alDays.IndexOf(iSelect) >= 0 Then
                lstDays.SelectedIndex = _alDays.IndexOf(iSelect)
            ElseIf lstDays.Items.Count > 0 Then
                lstDays.SelectedIndex = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Function issDayText(ByVal vDate As Object) As String
        ' Real dates are shown in the device's short date format. Other values are shown as text,
        ' and null is shown as an empty string.
        If IsDate(vDate) Then Return Format(CDate(vDate), "Short Date")
        Return nz(vDate, "")
    End Function

    ''' <summary>
    ''' Lists the selected day's games, then "{NEW GAME}", and selects iSelect or the new-game entry.
    ''' </summary>
    Public Sub issLoadGames(ByVal iSelect As Integer)
        Try
            lstGames.Items.Clear()
            _alGames.Clear()
            ' With no day selected the game list stays empty, without even the {NEW GAME} entry.
            If issDayID() = 0 Then Exit Sub
            For Each drw As DataRow In issEventDS().Tables("tblGames").Select(issLinkColumn() & "=" & issDayID(), "GameNo")
                lstGames.Items.Add("Game " & nz(drw("GameNo"), "") & ": " & nz(drw("Score"), "0"))
                _alGames.Add(CInt(drw("GameID")))
            Next
            lstGames.Items.Add("{NEW GAME}")
            ' The 0 paired with {NEW GAME} is what MenuItem1_Click treats as "create a new game".
            _alGames.Add(0)
            If _alGames.IndexOf(iSelect) >= 0 Then
                lstGames.SelectedIndex = _alGames.IndexOf(iSelect)
            Else
                ' An iSelect that is not listed, such as 0, selects {NEW GAME}.
                lstGames.SelectedIndex = lstGames.Items.Count - 1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the next game of the selected day to the loaded event and returns its GameID.
    ''' </summary>
    Private Function issNewGame() As Integer
        Dim dt As DataTable = issEventDS().Tables("tblGames")
        Dim drw As DataRow = dt.NewRow
        ' GameID is unique across the whole table, while GameNo counts only within the selected
        ' day. A day with games 1 to 3 gets GameNo 4, and a day's first game gets 1.
        drw("GameID") = CDbl(nz(issDlookup("GameID", "", "GameID DESC", dt), "0")) + 1
        drw("GameNo") = CDbl(nz(issDlookup("GameNo", issLinkColumn() & "=" & issDayID(), "GameNo DESC", dt), "0")) + 1
        drw(issLinkColumn()) = issDayID()
        dt.Rows.Add(drw)
        ' Only the loaded DataSet gains the row; this method writes no file.
        Return drw("GameID")
    End Function

    ''' <summary>
    ''' Runs the game screen, then its summary; the summary's Next Game goes on with the day's next
    ''' game (a new one when there is none), Back ends. A bowler switch made in the game screen is
    ''' carried out here.
    ''' </summary>
    Private Sub issPlayGame(ByVal iGameID As Integer)
        Try
            Dim ds As DataSet = issEventDS()
            Do
                Dim frm As New frmGame
                frm.ds = ds
                frm.giGameID = iGameID
                frm.giBowlerID = _iBowlerID
                frm.myMain = Me
                frm.ShowDialog()
                ' The game screen may have gone on to another game of the day (its Game box).
                iGameID = frm.giGameID
                If frm.gfSwitch Then
                    issSwitchBowler(frm.gsNewBowler)
                    ' Leaves without reloading games here, because selecting the other bowler
                    ' reloads every list anyway.
                    Exit Sub
                End If

                Dim drws As DataRow() = ds.Tables("tblGames").Select("GameID=" & iGameID)
                ' When no row has that GameID, the summary is skipped and the loop ends.
                If drws.GetUpperBound(0) < 0 Then Exit Do
                Dim frmSum As New frmGameSummary
                frmSum.issLoadSummaryInfo(ds, drws(0))
                frmSum.ShowDialog()
                ' The summary answers through iGameID. The same game means Back, -1 means start a
                ' new game, and any other ID is the day's next game to play.
                If frmSum.iGameID = iGameID Then Exit Do
                If frmSum.iGameID = -1 Then
                    iGameID = issNewGame()
                Else
                    iGameID = frmSum.iGameID
                End If
            Loop
            ' Reloads the list with the last game selected, so its new score shows.
            issLoadGames(iGameID)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Shows sName's files of the same kind, and the same event and day where that bowler has them.
    ''' </summary>
    Public Sub issSwitchBowler(ByVal sName As String)
        Dim sEvent As String = cboEvent.Text
        ' The event name and day text are saved before the bowler changes, because that change
        ' reloads both lists. Days are matched by their shown text rather than their IDs, since
        ' each bowler has separate files.
        Dim sDay As String = lstDays.Text
        If cboBowler.Items.IndexOf(sName) < 0 Then Exit Sub
        ' If sName is already selected the index does not change, no event fires and the lists
        ' stay as they are.
        cboBowler.SelectedIndex = cboBowler.Items.IndexOf(sName)
        ' Selecting the event loads that file and its first day, and then the saved day text is
        ' selected when it is listed.
        If cboEvent.Items.IndexOf(sEvent) >= 0 Then cboEvent.SelectedIndex = cboEvent.Items.IndexOf(sEvent)
        If lstDays.Items.IndexOf(sDay) >= 0 Then lstDays.SelectedIndex = lstDays.Items.IndexOf(sDay)
    End Sub

    ' Lists the event files again and shows sEvent with the day iDay.
    Private Sub issSelectEvent(ByVal sEvent As String, ByVal iDay As Integer)
        ' The files are listed again before sEvent is looked up, so a file that has just appeared
        ' on disk can be selected. Selecting it loads the event and its first day, and the
        ' issLoadDays call then moves to iDay.
        issLoadEvents()
        If cboEvent.Items.IndexOf(sEvent) >= 0 Then
            cboEvent.SelectedIndex = cboEvent.Items.IndexOf(sEvent)
            issLoadDays(iDay)
        End If
    End Sub

    Public Sub issLoadBallMenu()
        mnuBalls.MenuItems.Clear()
        _alBalls.Clear()
        Dim mi As MenuItem
        ' Only the current bowler's balls are listed.
        For Each drw As DataRow In dsBowlers.Tables("tblBowlerBalls").Select("BowlerID=" & _iBowlerID)
            mi = New MenuItem
            mi.Text = nz(drw("Model"), "")
            ' Every item shares this handler, which finds the ball by the item's Index in
            ' _alBalls. Items and IDs must therefore be added in the same order, with {NEW BALL}
            ' last and paired with 0.
            AddHandler mi.Click, AddressOf issBallMenu_Click
            mnuBalls.MenuItems.Add(mi)
            _alBalls.Add(CInt(drw("BowlerBallID")))
        Next
        mi = New MenuItem
        mi.Text = "{NEW BALL}"
        AddHandler mi.Click, AddressOf issBallMenu_Click
        mnuBalls.MenuItems.Add(mi)
        _alBalls.Add(0)
    End Sub

    Private Sub issBallMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmBall
            ' ID 0, from the {NEW BALL} item, is passed the same way as a real ball ID.
            frm.issLoadBall(_alBalls(CType(sender, MenuItem).Index), _iBowlerID)
            Cursor.Current = Cursors.Default
            frm.ShowDialog()
            ' The menu is rebuilt after the dialog, so an added or renamed ball appears.
            issLoadBallMenu()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub cboBowler_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBowler.SelectedIndexChanged
        If _fProc Then Exit Sub
        ' The "{NEW" test picks out the {NEW BOWLER} entry; ordinal comparison ignores culture.
        If cboBowler.Text.StartsWith("{NEW", StringComparison.Ordinal) Then
            ' issNewBowler ends by reloading the list and selecting the new name, which runs this
            ' handler again for that bowler.
            issNewBowler()
        Else
            _iBowlerID = issGetBowlerID(cboBowler.Text)
            issLoadBallMenu()
            issLoadEvents()
        End If
    End Sub

    Private Sub cboType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged
        ' There is no _fProc check here, because no code in this form refills the kind list.
        issLoadEvents()
    End Sub

    Private Sub cboEvent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEvent.SelectedIndexChanged
        If _fProc Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        issLoadEvent()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub lstDays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstDays.SelectedIndexChanged
        ' Always passes 0, so the {NEW GAME} entry is selected after each day change.
        issLoadGames(0)
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        If issDayID() = 0 Then
            MessageBox.Show("You need to select a day first!")
            Exit Sub
        End If
        Dim iGameID As Integer = 0
        ' A new game is created when nothing is selected or when {NEW GAME} (ID 0) is selected.
        If lstGames.SelectedIndex >= 0 Then iGameID = _alGames(lstGames.SelectedIndex)
        If iGameID = 0 Then iGameID = issNewGame()
        issPlayGame(iGameID)
    End Sub

    Private Sub mnuNewEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewEvent.Click
        If _iBowlerID = 0 Then
            MessageBox.Show("You need to select a bowler first!")
            Exit Sub
        End If
        Select Case cboType.SelectedIndex
            Case 0
                ' A practice is saved under its date, so today's file is the one it joins.
                issLoadPracticeDS(cboBowler.Text, Format(Now, "MM-dd-yyyy") & ".xml")
                issOpenDay(0)
            Case 1
                ' No file has an empty event name, so the new league starts from an empty set.
                issLoadLeagueDS(cboBowler.Text, "")
                ' 0 is the same value issEventID gives when no event is loaded.
                issOpenEvent(0)
            Case 2
                ' The empty file name is used here in the same way as for the league above.
                issLoadTourneyDS(cboBowler.Text, "")
                issOpenEvent(0)
        End Select
    End Sub

    Private Sub mnuEditEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditEvent.Click
        If cboType.SelectedIndex = 0 Then
            ' A practice is its own day, so editing a practice edits its day row.
            If issDayID() <> 0 Then issOpenDay(issDayID())
        ElseIf issEventID() <> 0 Then
            issOpenEvent(issEventID())
        End If
    End Sub

    Private Sub issOpenEvent(ByVal iEventID As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            If cboType.SelectedIndex = 1 Then
                Dim frm As New frmLeague
                frm.issLoadData(iEventID, _iBowlerID)
                Cursor.Current = Cursors.Default
                frm.ShowDialog()
                ' Afterwards the files are listed again and the event is selected by the name left
                ' in the editor's name box, starting at its first day.
                issSelectEvent(frm.txtLeagueName.Text, 0)
            Else
                Dim frm As New frmTournament
                frm.issLoadTournamentData(iEventID, _iBowlerID)
                Cursor.Current = Cursors.Default
                frm.ShowDialog()
                issSelectEvent(frm.txtTName.Text, 0)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub mnuNewDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewDay.Click
        ' A practice with no file loaded is handled like a new practice, which loads today's file
        ' before the day editor opens.
        If cboType.SelectedIndex = 0 And dsPractice Is Nothing Then
            mnuNewEvent_Click(sender, e)
        ElseIf cboType.SelectedIndex = 0 Or issEventID() <> 0 Then
            issOpenDay(0)
        Else
            MessageBox.Show("You need to select an event first!")
        End If
    End Sub

    Private Sub mnuEditDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditDay.Click
        If issDayID() <> 0 Then issOpenDay(issDayID())
    End Sub

    Private Sub issOpenDay(ByVal iDayID As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            Select Case cboType.SelectedIndex
                Case 0
                    Dim frm As New frmPracticeDate
                    frm.issLoadPractice(iDayID, _iBowlerID)
                    Cursor.Current = Cursors.Default
                    frm.ShowDialog()
                    ' The practice's event name is taken from the date box's text, and the day is
                    ' selected by the practice ID the editor leaves.
                    issSelectEvent(frm.txtPDate.Text, frm.giPracticeID)
                Case 1
                    Dim frm As New frmLeagueDate
                    frm.issLoadLeagueDate(iDayID, issEventID())
                    Cursor.Current = Cursors.Default
                    frm.ShowDialog()
                    ' The league stays loaded, so only its days are listed again, with the edited
                    ' or new day selected.
                    issLoadDays(frm.giLeagueDateID)
                Case 2
                    Dim frm As New frmTournamentDate
                    frm.issLoadTournamentDate(iDayID, issEventID())
                    Cursor.Current = Cursors.Default
                    frm.ShowDialog()
                    issLoadDays(frm.giTournamentDateID)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
End Class
