' Edits one league day, a row of tblLeagueDays in dsLeague. issLoadLeagueDate must be called
' first: it stores the day and league IDs, fills the oil-pattern and lane lists, and copies the
' row into the controls, or clears them when the ID matches no row. Closing the form saves through
' issSaveLeagueDate unless fCancel was set, and a failed save keeps the form open. Saving and
' deleting both rewrite the league's file through issSaveLeagueDS. The dsCenters field, filled by
' issLoadLaneCondition, is shared by the pattern lookups in loading, saving and the pattern
' buttons.
Imports System.ComponentModel
Public Class frmLeagueDate
    ''' <summary>
    ''' Public so the caller can read back the ID after a save; 0 means the day has no row yet,
    ''' which the delete menu treats as nothing to delete.
    ''' </summary>
    Public giLeagueDateID As Integer = 0
    Dim _iLeagueID As Integer = 0
    ''' <summary>
    ''' Set by the menu handlers just before Close; when True the Closing handler skips the save.
    ''' </summary>
    Dim fCancel As Boolean = False
    ''' <summary>
    ''' Stays Nothing until issLoadLaneCondition runs, so pattern lookups before issLoadLeagueDate
    ''' fail and land in their Catch blocks.
    ''' </summary>
    Dim dsCenters As DataSet

    Sub issLoadLeagueDate(ByVal iLeagueDateID As Integer, ByVal iLeagueID As Integer)

        Try
            Dim i As Integer
            giLeagueDateID = iLeagueDateID
            _iLeagueID = iLeagueID

            ' Both lists are rebuilt before the row is read, and the lane list depends on
            ' _iLeagueID having just been set.
            issLoadLaneCondition()
            issLoadLaneNumbers()

            Dim drLeagueDate() As DataRow
            drLeagueDate = dsLeague.Tables("tblLeagueDays").Select("LeagueDayID=" & giLeagueDateID)
            ' GetUpperBound(0) is -1 on an empty Select result, so this branch runs only when a
            ' row matched.
            If drLeagueDate.GetUpperBound(0) >= 0 Then
                With drLeagueDate(0)
                    txtPDate.Value = .Item("PlayDate")
                    cboLanes.Text = nz(.Item("Lanes"), "")
                    ' The row stores only PatternID, so the name shown is looked up in
                    ' tblPatterns.
                    cboOilPattern.Text = nz(issDlookup("PatternName", "PatternID=" & .Item("PatternID"), "", dsCenters.Tables("tblPatterns")), "")
                    txtPointsWon.Text = .Item("PointsWon")
                    txtPointsLost.Text = .Item("PointsLost")
                    txtComments.Text = nz(.Item("Comments"), "")
                    txtEntryCost.Text = .Item("EntryFeeCost")
                    txtEntryWon.Text = .Item("EntryFeeWon")
                    txtBracketsCost.Text = .Item("BracketsCost")
                    txtBracketsWon.Text = .Item("BracketsWon")
                    txtSideCost.Text = .Item("SidePotsCost")
                    txtSideWon.Text = .Item("SidePotsWon")
                    txtHotel.Text = .Item("Hotel")
                    txtGas.Text = .Item("Gas")
                    txtFood.Text = .Item("Food")
                    txtDryCleaning.Text = .Item("Cleaning")
                    txtEquipment.Text = .Item("Equipment")
                End With
            Else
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
    Function issSaveLeagueDate() As Boolean
        Try
            Dim drLeagueDate() As DataRow
            Dim drLgDate As DataRow
            drLeagueDate = dsLeague.Tables("tblLeagueDays").Select("LeagueDayID=" & giLeagueDateID)
            Dim fNewLgDate As Boolean = False
            If drLeagueDate.GetUpperBound(0) >= 0 Then
                drLgDate = drLeagueDate(0)
            Else
                drLgDate = dsLeague.Tables("tblLeagueDays").NewRow
                drLgDate.Item("LeagueID") = _iLeagueID
                ' The new ID is one more than the value found with the "LeagueDayID DESC"
                ' ordering: a highest ID of 14 gives 15, and an empty table gives "0" + 1 = 1.
                drLgDate.Item("LeagueDayID") = nz(issDlookup("LeagueDayID", "", "LeagueDayID DESC", dsLeague.Tables("tblLeagueDays")), "0") + 1
                fNewLgDate = True
            End If
            With drLgDate
                ' PlayDate is written as a short-date string, not as the DateTime value.
                .Item("PlayDate") = Format(txtPDate.Value, "Short Date")
                .Item("Lanes") = cboLanes.Text
                ' Single quotes are doubled so a pattern name like O'Neil does not break the
                ' Select filter; a name with no matching pattern stores 0.
                .Item("PatternID") = nz(issDlookup("PatternID", "PatternName='" & cboOilPattern.Text.Replace("'", "''") & "'", "", dsCenters.Tables("tblPatterns")), "0")
                .Item("PointsWon") = txtPointsWon.Text
                .Item("PointsLost") = txtPointsLost.Text
                .Item("Comments") = txtComments.Text
                ' Blank money boxes are stored as "0" through ez; the points boxes above are
                ' written as typed.
                .Item("EntryFeeCost") = ez(txtEntryCost.Text, "0")
                .Item("EntryFeeWon") = ez(txtEntryWon.Text, "0")
                .Item("BracketsCost") = ez(txtBracketsCost.Text, "0")
                .Item("BracketsWon") = ez(txtBracketsWon.Text, "0")
                .Item("SidePotsCost") = ez(txtSideCost.Text, "0")
                .Item("SidePotsWon") = ez(txtSideWon.Text, "0")
                .Item("Hotel") = ez(txtHotel.Text, "0")
                .Item("Gas") = ez(txtGas.Text, "0")
                .Item("Food") = ez(txtFood.Text, "0")
                .Item("Cleaning") = ez(txtDryCleaning.Text, "0")
                .Item("Equipment") = ez(txtEquipment.Text, "0")
            End With
            If fNewLgDate Then
                ' The new row is added only after all its columns are filled.
                dsLeague.Tables("tblLeagueDays").Rows.Add(drLgDate)
                giLeagueDateID = drLgDate.Item("LeagueDayID")
            End If
            Dim sLgName As String = issDlookup("LeagueName", "LeagueID=" & _iLeagueID, "", dsLeague.Tables("tblLeagues"))
            ' The bowler name is found through the league's BowlerID; a league with no bowler
            ' gives BowlerID=0 and, if that finds nothing, an empty name.
            Dim sBowler As String = nz(issDlookup("BowlerName", "BowlerID=" & nz(issDlookup("BowlerID", "LeagueID=" & _iLeagueID, "", dsLeague.Tables("tblLeagues")), "0"), "", dsBowlers.Tables("tblBowlers")), "")
            ' The file name is the league name plus ".xml".
            issSaveLeagueDS(sBowler, sLgName & ".xml")
            giLeagueDateID = drLgDate.Item("LeagueDayID")
            issSaveLeagueDate = True
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            ' Returning False makes the Closing handler cancel the close.
            issSaveLeagueDate = False
        End Try
    End Function


    Sub issLoadLaneCondition()
        Try
            Dim dr As DataRow
            dsCenters = issLoadCentersDS()

            cboOilPattern.Items.Clear()

            ' The pattern list comes from a freshly loaded centers DataSet, which also replaces
            ' the field used by later lookups.
            For Each dr In dsCenters.Tables("tblPatterns").Rows
                cboOilPattern.Items.Add(dr.Item("PatternName"))
            Next
            ' A marker item appended after the real patterns; choosing it is caught in
            ' cboOilPattern_SelectedIndexChanged.
            cboOilPattern.Items.Add("{NEW OIL PATTERN}")
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Sub issLoadLaneNumbers()
        Try
            Dim a As Integer
            ' This local hides the dsCenters field, so loading lanes leaves the field as
            ' issLoadLaneCondition set it.
            Dim dsCenters As DataSet
            cboLanes.Items.Clear()
            dsCenters = issLoadCentersDS()
            ' The lane count comes from the house linked to the league and defaults to 12 when it
            ' is not found. Lanes are paired by stepping 2, so 12 gives six items, 1-2 through
            ' 11-12, and an odd count such as 7 ends with 7-8.
            For a = 1 To CInt(nz(issDlookup("NumberLanes", "HouseID=" & nz(issDlookup("HouseID", "LeagueID=" & _iLeagueID, "", dsLeague.Tables("tblLeagues")), "0"), "", dsCenters.Tables("tblHouses")), 12)) Step 2
                cboLanes.Items.Add(CStr(a) & "-" & CStr(a + 1))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub


    Private Sub frmLeagueDate_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not fCancel Then
            ' A failed save keeps the form open so the entries are not lost.
            If Not issSaveLeagueDate() Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmLeagueDate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same KeyPress handler is attached to every points and money box.
        AddHandler txtPointsLost.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtPointsWon.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtEntryCost.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtEntryWon.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtSideCost.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtSideWon.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtBracketsCost.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtBracketsWon.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtHotel.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtGas.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtFood.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtDryCleaning.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtEquipment.KeyPress, AddressOf issNumberKeyDown
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Save and close.
        fCancel = False
        Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Close without saving.
        fCancel = True
        Close()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' With an ID of 0 or no matching row, the form just closes unsaved. If the user answers
        ' No, it stays open.
        If Not giLeagueDateID = 0 Then
            Dim drLeagueDate() As DataRow
            drLeagueDate = dsLeague.Tables("tblLeagueDays").Select("LeagueDayID=" & giLeagueDateID)
            If drLeagueDate.GetUpperBound(0) >= 0 Then
                If MessageBox.Show("Ok to delete", "Delete?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ' Delete only marks the row, and the file is rewritten straight away, so the
                    ' deletion is written without a separate save. The form then closes with
                    ' fCancel set, so the Closing handler does not save again.
                    drLeagueDate(0).Delete()
                    Dim sLgName As String = issDlookup("LeagueName", "LeagueID=" & _iLeagueID, "", dsLeague.Tables("tblLeagues"))
                    Dim sBowler As String = nz(issDlookup("BowlerName", "BowlerID=" & nz(issDlookup("BowlerID", "LeagueID=" & _iLeagueID, "", dsLeague.Tables("tblLeagues")), "0"), "", dsBowlers.Tables("tblBowlers")), "")
                    issSaveLeagueDS(sBowler, sLgName & ".xml")
                    fCancel = True
                    Close()
                End If
            Else
                fCancel = True
                Close()
            End If
        Else
            fCancel = True
            Close()
        End If
    End Sub

    Private Sub btnAddNewPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNewPattern.Click
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim frmPattern As New frmPatterns
            ' The editor opens on the pattern whose name is in the box, or on ID 0 when no name
            ' matches.
            frmPattern.issLoadPattern(nz(issDlookup("PatternID", "PatternName='" & cboOilPattern.Text.Replace("'", "''") & "'", "", dsCenters.Tables("tblPatterns")), "0"))
            System.Windows.Forms.Cursor.Current = Cursors.Default
            frmPattern.ShowDialog()
            ' The list is reloaded after the dialog, so any pattern added or renamed there appears
            ' and dsCenters is refreshed.
            issLoadLaneCondition()
            ' The box then shows whatever name the pattern editor held when it closed.
            cboOilPattern.Text = frmPattern.txtPattern.Text
            frmPattern.Dispose()
            frmPattern = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Private Sub txtEntryCost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label12_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cboOilPattern_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOilPattern.SelectedIndexChanged
        ' Only the "{NEW OIL PATTERN}" marker starts with "{NEW", so choosing it opens a blank
        ' pattern editor, ID 0, and its name replaces the marker in the box.
        If cboOilPattern.Text.StartsWith("{NEW", StringComparison.Ordinal) Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim frmPattern As New frmPatterns
            frmPattern.issLoadPattern(0)
            System.Windows.Forms.Cursor.Current = Cursors.Default
            frmPattern.ShowDialog()
            issLoadLaneCondition()
            cboOilPattern.Text = frmPattern.txtPattern.Text
            frmPattern.Dispose()
            frmPattern = Nothing
        End If
    End Sub

End Class
