' Edits one bowler's practice session, keeping the form in step with a row of dsPractice's
' tblPractices. issLoadPractice fills the controls from the matching row, or blanks them when none
' matches. issSavePractice writes the controls back, adding a row with the next free PracticeID
' when needed, then passes the data to issSavePracticeDS. The form saves on Closing unless the
' cancel menu item set fCancel. The center and pattern combos are filled from dsCenters, and their
' trailing "{NEW ...}" entries open an editor dialog, after which both lists are reloaded.
Option Explicit On 

Imports System
Imports System.Data
Public Class frmPracticeDate
    ''' <summary>
    ''' issLoadPractice sets this, and issSavePractice replaces it with the new ID after adding a
    ''' row, so a later save updates that row instead of adding another.
    ''' </summary>
    Public giPracticeID As Integer = 0
    ''' <summary>
    ''' Written into BowlerID on every save and used to look up the bowler name passed to
    ''' issSavePracticeDS.
    ''' </summary>
    Dim _iBowlerID As Integer
    ''' <summary>
    ''' Only MenuItem2 sets this True, which makes Closing skip the save.
    ''' </summary>
    Dim fCancel As Boolean = False
    ''' <summary>
    ''' Replaced on every issLoadCenters call; all name-to-ID and ID-to-name lookups on this form
    ''' read from it.
    ''' </summary>
    Dim dsCenters As Data.DataSet

    Public Sub issLoadPractice(ByVal iPracticeID As Integer, ByVal iBowlerID As Integer)
        Dim rowPracs As Data.DataRow()
        Dim rowPrac As Data.DataRow

        Try

            'assign variables for use in our automatic save event.
            giPracticeID = iPracticeID
            _iBowlerID = iBowlerID

            ' Builds the filter from the ID; only the first matching row is used.
            rowPracs = dsPractice.Tables("tblPractices").Select("PracticeID=" & CType(iPracticeID, String))
            ' Must run before the lookups below, which read dsCenters.
            issLoadCenters()

            ' An empty match array has an upper bound of -1, so this branch runs only when a row
            ' exists.
            If rowPracs.GetUpperBound(0) >= 0 Then
                rowPrac = rowPracs(0)
                txtPDate.Value = CDate(rowPrac("PracticeDate"))
                txtDescription.Text = clsUtilities.nz(rowPrac("Description"), "")
                ' Converts the stored HouseID to a house name through tblHouses, falling back to
                ' an empty combo text.
                cboCenter.Text = clsUtilities.nz(clsUtilities.issDlookup("HouseName", "HouseID=" & rowPrac("HouseID"), "", dsCenters.Tables("tblHouses")), "")
                cboStatus.Text = clsUtilities.nz(rowPrac("Status"), "")
                txtWantedAvg.Text = CType(rowPrac("WantedAvg"), String)
                cboLanes.Text = clsUtilities.nz(rowPrac("LaneNos"), "")
                txtNumberOfGames.Text = CType(rowPrac("NumberOfGames"), String)
                txtComments.Text = clsUtilities.nz(rowPrac("Comments"), "")
                txtEntryCost.Text = CType(rowPrac("EntryFeeCost"), String)
                txtEntryWon.Text = CType(rowPrac("EntryFeeWon"), String)
                txtBracketsCost.Text = rowPrac("BracketsCost")
                txtBracketsWon.Text = rowPrac("BracketsWon")
                txtSideCost.Text = rowPrac("SidePotsCost")
                txtSideWon.Text = rowPrac("SidePotsWon")
                ' The PatternID is turned back into a name the same way, through tblPatterns.
                cboOilPattern.Text = clsUtilities.nz(clsUtilities.issDlookup("PatternName", "PatternID=" & rowPrac("PatternID"), "", dsCenters.Tables("tblPatterns")), "")

            Else

                txtPDate.Text = ""
                txtDescription.Text = ""
                cboCenter.Text = ""
                cboStatus.Text = ""
                txtWantedAvg.Text = ""
                cboLanes.Text = ""
                txtNumberOfGames.Text = ""
                txtComments.Text = ""
                txtEntryCost.Text = ""
                txtEntryWon.Text = ""
                txtBracketsCost.Text = ""
                txtBracketsWon.Text = ""
                txtSideCost.Text = ""
                txtSideWon.Text = ""

            End If


        Catch ex As Exception
            ' A failure leaves whatever fields were already filled.
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
   
    Public Sub issSavePractice()

        Dim rowPracs As Data.DataRow()
        Dim rowPrac As Data.DataRow
        Dim fNewPrac As Boolean = False
        Dim strBowlerName As String

        Try

            'alert if we haven't selected a house...
            If cboCenter.Text = "" Then
                MessageBox.Show("You need to select a Bowling Center!")
                Exit Sub
            End If

            rowPracs = dsPractice.Tables("tblPractices").Select("PracticeID=" & giPracticeID)
            If rowPracs.GetUpperBound(0) >= 0 Then
                rowPrac = rowPracs(0)
            Else
                ' No row matched giPracticeID, so a new one is built but only added to the table
                ' after all columns are set.
                rowPrac = dsPractice.Tables("tblPractices").NewRow
                ' The lookup sorted by PracticeID DESC yields the highest ID, and one is added;
                ' with IDs 3 and 7 the new row gets 8, and an empty table falls back to 0 and
                ' gives 1.
                rowPrac("PracticeID") = CType(nz(issDlookup("PracticeID", "1=1", "PracticeID DESC", dsPractice.Tables("tblPractices")), 0), Double) + 1
                giPracticeID = CType(rowPrac("PracticeID"), Integer)
                fNewPrac = True
            End If

            rowPrac("BowlerID") = _iBowlerID
            rowPrac("PracticeDate") = txtPDate.Text
            rowPrac("Description") = txtDescription.Text
            ' Single quotes are doubled for the filter, so "Joe's" becomes 'Joe''s'; a name with
            ' no match stores "0".
            rowPrac("HouseID") = nz(issDlookup("HouseID", "HouseName='" & Replace(cboCenter.Text, "'", "''") & "'", "", dsCenters.Tables("tblHouses")), "0")
            rowPrac("PatternID") = nz(issDlookup("PatternID", "PatternName='" & Replace(cboOilPattern.Text, "'", "''") & "'", "", dsCenters.Tables("tblPatterns")), "0")
            rowPrac("Status") = cboStatus.Text
            ' Numeric fields go through ez with fallback "0"; NumberOfGames uses 1 instead.
            rowPrac("WantedAvg") = ez(txtWantedAvg.Text, "0")
            rowPrac("LaneNos") = cboLanes.Text
            rowPrac("NumberOfGames") = ez(txtNumberOfGames.Text, 1)
            rowPrac("Comments") = txtComments.Text
            rowPrac("EntryFeeCost") = ez(txtEntryCost.Text, "0")
            rowPrac("EntryFeeWon") = ez(txtEntryWon.Text, "0")
            rowPrac("BracketsCost") = ez(txtBracketsCost.Text, "0")
            rowPrac("BracketsWon") = ez(txtBracketsWon.Text, "0")
            rowPrac("SidePotsCost") = ez(txtSideCost.Text, "0")
            rowPrac("SidePotsWon") = ez(txtSideWon.Text, "0")

            ' Existing rows were edited in place, so only a new row needs adding.
            If fNewPrac = True Then dsPractice.Tables("tblPractices").Rows.Add(rowPrac)
            strBowlerName = nz(issDlookup("BowlerName", "BowlerID=" & _iBowlerID, "", dsBowlers.Tables("tblBowlers")), "")

            ' The second argument is the date box text with ".xml" appended, so it follows
            ' whatever text format the date control shows.
            Call issSavePracticeDS(strBowlerName, CType(txtPDate.Text & ".xml", String))

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Rebuilds both combo lists from a fresh dsCenters and appends one "{NEW ...}" entry to each;
    ''' choosing that entry fires the SelectedIndexChanged handlers below. Callers save and restore
    ''' combo text around this call.
    ''' </summary>
    Sub issLoadCenters()

        Try


            dsCenters = issLoadCentersDS()
            Dim rowCenter As Data.DataRow
            Dim rowPattern As Data.DataRow
            cboCenter.Items.Clear()
            cboOilPattern.Items.Clear()

            For Each rowCenter In dsCenters.Tables("tblHouses").Rows
                cboCenter.Items.Add(rowCenter("HouseName"))
            Next
            cboCenter.Items.Add("{NEW BOWLING CENTER}")

            'lets load the patterns as well...
            For Each rowPattern In dsCenters.Tables("tblPatterns").Rows
                cboOilPattern.Items.Add(rowPattern("PatternName"))
            Next
            cboOilPattern.Items.Add("{NEW OIL PATTERN}")

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the center editor on the selected center, or on ID 0 when the name isn't found. After
    ''' the dialog it reloads the lists, selects the name left in the editor, and puts back the
    ''' pattern text captured beforehand.
    ''' </summary>
    Private Sub btnNewCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCenter.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim CurrentOilPattern As String = cboOilPattern.Text
            With New frmBowlingCenter
                .issLoadCenter(CType(clsUtilities.nz(clsUtilities.issDlookup("HouseID", "HouseName='" & Replace(cboCenter.Text, "'", "''") & "'", "", dsCenters.Tables("tblHouses")), "0"), Integer))
                Cursor.Current = Cursors.Default
                .ShowDialog()
                issLoadCenters()
                cboCenter.Text = .txtCenter.Text
                .Dispose()
            End With
            cboOilPattern.Text = CurrentOilPattern
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Saves on every close except a cancel. If no center was chosen, the save showed its message
    ''' and the close is cancelled so the user can pick one.
    ''' </summary>
    Private Sub frmPracticeDate_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If Not fCancel Then
            issSavePractice()
            If cboCenter.Text = "" Then e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Fills the fixed status choices and attaches the numeric key handler to every amount and
    ''' count box.
    ''' </summary>
    Private Sub frmPracticeDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboStatus.Items.Clear()
        cboStatus.Items.Add("Amateur")
        cboStatus.Items.Add("Professional")
        cboStatus.Items.Add("House")

        AddHandler txtWantedAvg.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtNumberOfGames.KeyPress, AddressOf issNumberKeyDown

        AddHandler txtEntryCost.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtEntryWon.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtSideCost.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtSideWon.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtBracketsCost.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtBracketsWon.KeyPress, AddressOf issNumberKeyDown

    End Sub

    ''' <summary>
    ''' Closes the form and lets Closing save.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        fCancel = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the form without saving.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        fCancel = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the pattern editor on the selected pattern, or on ID 0 when it isn't found. Afterwards
    ''' it reloads the lists, selects the editor's pattern name, and restores the center captured
    ''' before the reload.
    ''' </summary>
    Private Sub btnAddNewPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNewPattern.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim CurrentCenter As String = cboCenter.Text
            With New frmPatterns
                .issLoadPattern(CType(clsUtilities.nz(clsUtilities.issDlookup("PatternID", "PatternName='" & Replace(cboOilPattern.Text, "'", "''") & "'", "", dsCenters.Tables("tblPatterns")), "0"), Integer))
                Cursor.Current = Cursors.Default
                .ShowDialog()
                issLoadCenters()
                cboOilPattern.Text = .txtPattern.Text
                cboCenter.Text = CurrentCenter
                .Dispose()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Private Sub cboCenter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCenter.SelectedIndexChanged
        ' Only the sentinel entry starts with "{NEW", so ordinary centers don't open the dialog;
        ' the length test keeps Substring from throwing on short text.
        If cboCenter.Text.Length >= 4 AndAlso cboCenter.Text.Substring(0, 4) = "{NEW" Then
            Try
                Cursor.Current = Cursors.WaitCursor
                Dim CurrentOilPattern As String = cboOilPattern.Text
                With New frmBowlingCenter
                    ' ID 0 opens the editor for a new center.
                    .issLoadCenter(0)
                    Cursor.Current = Cursors.Default
                    .ShowDialog()
                    issLoadCenters()
                    cboCenter.Text = .txtCenter.Text
                    cboOilPattern.Text = CurrentOilPattern
                    .Dispose()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        End If
    End Sub

    Private Sub cboOilPattern_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOilPattern.SelectedIndexChanged
        ' Matches the "{NEW OIL PATTERN}" sentinel and opens a blank pattern editor with ID 0.
        ' Unlike the center handler, it has no Try block, so an exception here is not caught in
        ' this method.
        If cboOilPattern.Text.Length >= 4 AndAlso cboOilPattern.Text.Substring(0, 4) = "{NEW" Then
            Dim CurrentCenter As String
            CurrentCenter = cboCenter.Text
            Cursor.Current = Cursors.WaitCursor
            With New frmPatterns
                .issLoadPattern(0)
                Cursor.Current = Cursors.Default
                .ShowDialog()
                ' The reload rebuilds both lists, so the new pattern appears and the saved center
                ' text is then put back.
                issLoadCenters()
                cboOilPattern.Text = .txtPattern.Text
                cboCenter.Text = CurrentCenter
                .Dispose()
            End With
        End If
    End Sub
End Class
