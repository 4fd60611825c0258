' Edits one day of a bowling tournament, held as a row of tblTournamentDays in the shared
' dsTournaments data set: play date, center, lanes, oil pattern, games, points, comments and the
' money figures. The caller names the day through issLoadTournamentDate, which fills the center
' and pattern lists first and then copies the row into the boxes, or clears some of them when no
' row matches. Closing the form saves unless a menu item marked it cancelled. The save writes the
' boxes back into the row, adding the row if needed, and rewrites the tournament's XML file.
' Picking the "{NEW ...}" entry at the foot of either list, or pressing the new-center or
' new-pattern button, opens an editor dialog and then reloads both lists while keeping the other
' list's choice.
Imports System.Data
Imports System.Windows.Forms
Imports System.Xml

Public Class frmTournamentDate
    ''' <summary>
    ''' ID of the day being edited. When a save adds a row, this is replaced by the new row's ID.
    ''' </summary>
    Public giTournamentDateID As Integer
    ''' <summary>
    ''' Tournament the day belongs to. It is stored on new rows and used to find the tournament and
    ''' bowler names for the XML write.
    ''' </summary>
    Private _TournamentID As Integer
    ''' <summary>
    ''' Set by the cancel and delete menu items so that Closing skips the save.
    ''' </summary>
    Private _fCancel As Boolean = False
    ''' <summary>
    ''' Reset at the start of each save and set only when the save throws; Closing reads it to keep
    ''' the form open.
    ''' </summary>
    Private _fSaveFailed As Boolean = False
    Private _fProc As Boolean = False
    ''' <summary>
    ''' Centers and patterns data reloaded by issLoadCenters; every name-to-ID lookup in this form
    ''' reads it, except issLoadLanesCombo.
    ''' </summary>
    Private dsCenters As DataSet
    ''' <summary>
    ''' Rebuilds the lanes list as pairs for the center named in cboCenter, reading a freshly loaded
    ''' copy of the centers data rather than the field. A center with 24 lanes gives twelve entries,
    ''' "1 - 2" through "23 - 24".
    ''' </summary>
    Sub issLoadLanesCombo()
        Try
            Dim dsCenters As DataSet = issLoadCentersDS()
            Dim iNumLanes As Integer
            Dim i As Integer

            ' Quotes in the center name are doubled so the filter expression stays valid; 24 is
            ' the default passed in.
            iNumLanes = nz(issDlookup("NumberLanes", "HouseName='" & cboCenter.Text.Replace("'", "''") & "'", "", dsCenters.Tables("tblHouses")), 24)
            cboLanes.Items.Clear()
            For i = 1 To iNumLanes Step 2
                cboLanes.Items.Add(CStr(i) & " - " & CStr(i + 1))
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the center and pattern lists before reading the row, because the center and pattern
    ''' names are looked up by ID in that data.
    ''' </summary>
    Sub issLoadTournamentDate(ByVal iTournamentDateID As Integer, ByVal iTournamentID As Integer)
        Try
            Dim drTourney As DataRow
            Dim dr As DataRow()

            giTournamentDateID = iTournamentDateID
            _TournamentID = iTournamentID

            issLoadCenters()

            dr = dsTournaments.Tables("tblTournamentDays").Select("TournamentDayID=" & giTournamentDateID)
            If dr.GetUpperBound(0) >= 0 Then
                drTourney = dr(0)
                txtPDate.Value = CDate(drTourney("PlayDate"))
                cboCenter.Text = nz(issDlookup("HouseName", "HouseID=" & drTourney("HouseID"), "", dsCenters.Tables("tblHouses")), "")
                txtNumberOfGames.Text = drTourney("NumberOfGames")
                txtPointsWon.Text = drTourney("PointsWon")
                txtPointsLost.Text = drTourney("PointsLost")
                cboLanes.Text = nz(drTourney("Lanes"), "")
                txtComments.Text = nz(drTourney("Comments"), "")
                cboOilPattern.Text = nz(issDlookup("PatternName", "PatternID=" & drTourney("PatternID"), "", dsCenters.Tables("tblPatterns")), "")
                txtEntryCost.Text = drTourney("EntryFeeCost")
                txtEntryWon.Text = drTourney("EntryFeeWon")
                txtBracketsCost.Text = drTourney("BracketsCost")
                txtBracketsWon.Text = drTourney("BracketsWon")
                txtSideCost.Text = drTourney("SidePotsCost")
                txtSideWon.Text = drTourney("SidePotsWon")
                txtHotel.Text = drTourney("Hotel")
                txtGas.Text = drTourney("Gas")
                txtFood.Text = drTourney("Food")
                txtDryCleaning.Text = drTourney("Cleaning")
                txtEquipment.Text = drTourney("Equipment")
            Else
                ' For a day with no row, only lanes, points, comments and the six entry, bracket
                ' and side-pot boxes are reset. Date, center, pattern, games and travel costs keep
                ' whatever the form already shows.
                cboLanes.Text = ""
                txtPointsLost.Text = 0
                txtPointsWon.Text = 0
                txtComments.Text = ""
                txtEntryCost.Text = ""
                txtEntryWon.Text = ""
                txtBracketsCost.Text = ""
                txtBracketsWon.Text = ""
                txtSideCost.Text = ""
                txtSideWon.Text = ""

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the boxes into the day's row and then rewrites the tournament's XML file. Without a
    ''' center nothing is written, and the form still closes. A save that fails keeps the form open.
    ''' </summary>
    Sub issSaveTournamentDate()
        Try
            _fSaveFailed = False

            If cboCenter.Text <> "" Then

                Dim drTourney As DataRow
                Dim dr As DataRow()
                Dim fAdd As Boolean = False

                dr = dsTournaments.Tables("tblTournamentDays").Select("TournamentDayID=" & giTournamentDateID)
                ' When no row matches, which includes an ID of 0, a new row is built.
                If dr.GetUpperBound(0) >= 0 Then
                    drTourney = dr(0)
                Else
                    fAdd = True
                    drTourney = dsTournaments.Tables("tblTournamentDays").NewRow
                    ' The new ID is the highest existing TournamentDayID plus one, read through a
                    ' lookup sorted by that column descending. With days 3 and 7 present, the new
                    ' day gets 8.
                    drTourney("TournamentDayID") = CDbl(nz(issDlookup("TournamentDayID", "", "TournamentDayID DESC", dsTournaments.Tables("tblTournamentDays")), 0)) + 1
                    drTourney("TournamentID") = _TournamentID
                    ' Keeping the new ID means a retry after a failed XML write finds and updates
                    ' this row instead of adding a second one.
                    giTournamentDateID = drTourney("TournamentDayID")
                End If

                drTourney("PlayDate") = Format(txtPDate.Text, "Short Date")
                drTourney("HouseID") = nz(issDlookup("HouseID", "HouseName='" & cboCenter.Text.Replace("'", "''") & "'", "", dsCenters.Tables("tblHouses")), "0")
                drTourney("PatternID") = nz(issDlookup("PatternID", "PatternName='" & cboOilPattern.Text.Replace("'", "''") & "'", "", dsCenters.Tables("tblPatterns")), "0")

                drTourney("Lanes") = cboLanes.Text
                drTourney("NumberOfGames") = txtNumberOfGames.Text
                drTourney("PointsWon") = txtPointsWon.Text
                drTourney("PointsLost") = txtPointsLost.Text
                drTourney("Comments") = txtComments.Text

                drTourney("EntryFeeCost") = ez(txtEntryCost.Text, "0")
                drTourney("EntryFeeWon") = ez(txtEntryWon.Text, "0")
                drTourney("BracketsCost") = ez(txtBracketsCost.Text, "0")
                drTourney("BracketsWon") = ez(txtBracketsWon.Text, "0")
                drTourney("SidePotsCost") = ez(txtSideCost.Text, "0")
                drTourney("SidePotsWon") = ez(txtSideWon.Text, "0")
                drTourney("Hotel") = ez(txtHotel.Text, "0")
                drTourney("Gas") = ez(txtGas.Text, "0")
                drTourney("Food") = ez(txtFood.Text, "0")
                drTourney("Cleaning") = ez(txtDryCleaning.Text, "0")
                drTourney("Equipment") = ez(txtEquipment.Text, "0")

                ' The new row joins the table only after every column is set, so a conversion
                ' error above leaves the table unchanged.
                If fAdd Then
                    dsTournaments.Tables("tblTournamentDays").Rows.Add(drTourney)
                End If

                ' The bowler is found through the tournament's BowlerID in tblTournaments and then
                ' its name in tblBowlers. The bowler name and the tournament name plus ".xml" are
                ' passed to issSaveTourneyDS.
                Dim bowlerName As String = nz(issDlookup("BowlerName", "BowlerID=" & nz(issDlookup("BowlerID", "TournamentID=" & _TournamentID, "", dsTournaments.Tables("tblTournaments")), "0"), "", dsBowlers.Tables("tblBowlers")), "")

                Dim tourneyName As String = issDlookup("TournamentName", "TournamentID=" & _TournamentID, "", dsTournaments.Tables("tblTournaments"))

                issSaveTourneyDS(bowlerName, tourneyName & ".xml") ' write the XML portion

            Else
                MessageBox.Show("You need to select a bowling center!")
            End If

        Catch ex As Exception
            ' Any error in the row update or the XML write lands here, so Closing keeps the form
            ' open for another attempt.
            _fSaveFailed = True
            MessageBox.Show(ex.ToString)

        End Try
    End Sub
    ''' <summary>
    ''' Refills both lists from a fresh load, and each list ends with a "{NEW ...}" entry that the
    ''' SelectedIndexChanged handlers watch for. Because both lists are cleared here, callers save
    ''' the other combo's text beforehand and set it back afterward.
    ''' </summary>
    Sub issLoadCenters()
        Try

            _fProc = True
            dsCenters = issLoadCentersDS()
            Dim drRow As DataRow

            cboCenter.Items.Clear()
            cboOilPattern.Items.Clear()

            For Each drRow In dsCenters.Tables("tblHouses").Rows
                cboCenter.Items.Add(drRow("HouseName"))
            Next
            cboCenter.Items.Add("{NEW BOWLING CENTER}")

            For Each drRow In dsCenters.Tables("tblPatterns").Rows
                cboOilPattern.Items.Add(drRow("PatternName"))
            Next
            cboOilPattern.Items.Add("{NEW OIL PATTERN}")

            _fProc = False

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the center editor on the HouseID of the center now named. It then reloads the lists,
    ''' selects whatever name the dialog's center box holds, and restores the pattern choice.
    ''' </summary>
    Private Sub btnNewCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCenter.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim oldOilPattern As String = cboOilPattern.Text
            Dim frmCenter As New frmBowlingCenter
            frmCenter.issLoadCenter(CInt(nz(issDlookup("HouseID", "HouseName='" & cboCenter.Text.Replace("'", "''") & "'", "", dsCenters.Tables("tblHouses")), "0")))
            Cursor.Current = Cursors.Default
            frmCenter.ShowDialog()
            issLoadCenters()
            cboCenter.Text = frmCenter.txtCenter.Text
            frmCenter = Nothing
            cboOilPattern.Text = oldOilPattern
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Closing by any route saves unless _fCancel is set. A failed save cancels the close so the
    ''' entries stay on screen.
    ''' </summary>
    Private Sub frmTournamentDate_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not _fCancel Then
            issSaveTournamentDate()
            e.Cancel = _fSaveFailed
        End If
    End Sub
    ''' <summary>
    ''' One KeyPress handler is shared by the points-won box and the money boxes; txtNumberOfGames
    ''' and txtPointsLost are not wired to it.
    ''' </summary>
    Private Sub frmTournamentDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim EnterKeyHandler As New KeyPressEventHandler(AddressOf issNumberKeyDown)

        AddHandler txtPointsWon.KeyPress, EnterKeyHandler
        AddHandler txtEntryCost.KeyPress, EnterKeyHandler
        AddHandler txtEntryWon.KeyPress, EnterKeyHandler
        AddHandler txtSideCost.KeyPress, EnterKeyHandler
        AddHandler txtSideWon.KeyPress, EnterKeyHandler
        AddHandler txtBracketsCost.KeyPress, EnterKeyHandler
        AddHandler txtBracketsWon.KeyPress, EnterKeyHandler
        AddHandler txtHotel.KeyPress, EnterKeyHandler
        AddHandler txtGas.KeyPress, EnterKeyHandler
        AddHandler txtFood.KeyPress, EnterKeyHandler
        AddHandler txtDryCleaning.KeyPress, EnterKeyHandler
        AddHandler txtEquipment.KeyPress, EnterKeyHandler

    End Sub
    ''' <summary>
    ''' Save and close: the save itself happens in the Closing handler.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        _fCancel = False
        Me.Close()
    End Sub
    ''' <summary>
    ''' Close without saving.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        _fCancel = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Deletes the day after confirmation. With no ID, or no matching row, it just closes without
    ''' saving.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If giTournamentDateID <> 0 Then
            Dim dr As DataRow()
            dr = dsTournaments.Tables("tblTournamentDays").Select("TournamentDayID=" & giTournamentDateID)
            If dr.GetUpperBound(0) >= 0 Then
                If MessageBox.Show("Ok to delete", "Delete?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ' The row is only marked deleted in the data set, and the XML file is
                    ' rewritten at once so the deletion persists.
                    dr(0).Delete()

                    Dim tourneyName As String = issDlookup("TournamentName", "TournamentID=" & _TournamentID, "", dsTournaments.Tables("tblTournaments"))
                    Dim bowlerName As String = nz(issDlookup("BowlerName", "BowlerID=" & nz(issDlookup("BowlerID", "TournamentID=" & _TournamentID, "", dsTournaments.Tables("tblTournaments")), "0"), "", dsBowlers.Tables("tblBowlers")), "")
                    issSaveTourneyDS(bowlerName, tourneyName & ".xml") ' write the XML portion

                    ' The cancel flag matters here: Select skips deleted rows, so a save in
                    ' Closing would not find this day and would add it back under a new ID.
                    _fCancel = True
                    Me.Close()
                End If
            Else
                _fCancel = True
                Me.Close()
            End If
        Else
            _fCancel = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors btnNewCenter_Click for the oil pattern, keeping the center choice across the list
    ''' reload.
    ''' </summary>
    Private Sub btnAddNewPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNewPattern.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim oldCenter As String = cboCenter.Text()
            Dim frmPat As New frmPatterns
            frmPat.issLoadPattern(CInt(nz(issDlookup("PatternID", "PatternName='" & cboOilPattern.Text.Replace("'", "''") & "'", "", dsCenters.Tables("tblPatterns")), "0")))
            Cursor.Current = Cursors.Default
            frmPat.ShowDialog()
            issLoadCenters()
            cboOilPattern.Text = frmPat.txtPattern.Text
            cboCenter.Text = oldCenter
            frmPat = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Private Sub Label12_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.ParentChanged

    End Sub
    Private Sub txtEntryCost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEntryCost.TextChanged

    End Sub
    Private Sub txtNumberOfGames_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub
    Private Sub txtNumberOfGames_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Picking the "{NEW" entry opens a blank center editor (ID 0), then reloads the lists, selects
    ''' the new center by name and rebuilds its lanes. Any other pick only rebuilds the lanes list.
    ''' </summary>
    Private Sub cboCenter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCenter.SelectedIndexChanged
        If cboCenter.Text.StartsWith("{NEW", StringComparison.Ordinal) Then
            Try
                Cursor.Current = Cursors.WaitCursor
                Dim oldOilPattern As String = cboOilPattern.Text
                Dim frmCenter As New frmBowlingCenter
                frmCenter.issLoadCenter(0)
                Cursor.Current = Cursors.Default
                frmCenter.ShowDialog()
                issLoadCenters()
                cboCenter.Text = frmCenter.txtCenter.Text
                cboOilPattern.Text = oldOilPattern
                issLoadLanesCombo()
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            Finally
                ' Resets the cursor even when the dialog or the reload throws.
                Windows.Forms.Cursor.Current = Cursors.Default
            End Try
        Else
            issLoadLanesCombo()
        End If
    End Sub
    ''' <summary>
    ''' The "{NEW" pattern entry opens a blank pattern editor. Lanes are not rebuilt, since they
    ''' depend only on the center. This handler has no Try, so an error here is not caught by this
    ''' form.
    ''' </summary>
    Private Sub cboOilPattern_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOilPattern.SelectedIndexChanged
        If cboOilPattern.Text.StartsWith("{NEW", StringComparison.Ordinal) Then
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim oldCenter As String = cboCenter.Text()
            Dim frmPat As New frmPatterns
            frmPat.issLoadPattern(0)
            Windows.Forms.Cursor.Current = Cursors.Default
            frmPat.ShowDialog()
            issLoadCenters()
            cboOilPattern.Text = frmPat.txtPattern.Text
            cboCenter.Text = oldCenter
            frmPat = Nothing
        End If
    End Sub
    Private Sub txtHotel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHotel.TextChanged

    End Sub
End Class
