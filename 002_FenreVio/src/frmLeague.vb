' Edits one league row in dsLeague for a single bowler. issLoadData fills the controls from the
' row whose LeagueID matches, or blanks them for a new league. issSaveData writes the controls
' back, inserting a row with the next LeagueID when none matches, and then persists the data
' through issSaveLeagueDS. Closing the form always tries to save unless fCancel was set first. The
' center list comes from dsCenters, which issLoadCenters must fill before any lookup against
' tblHouses.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data
Public Class frmLeague

    ''' <summary>
    ''' When True, the Closing handler skips saving; MenuItem2 and MenuItem3 set it, and MenuItem1
    ''' clears it.
    ''' </summary>
    Dim fCancel As Boolean = False
    ''' <summary>
    ''' Set by issLoadData and written into BowlerID on save; it is also used to find the bowler
    ''' name that goes to issSaveLeagueDS.
    ''' </summary>
    Dim _iBowlerID As Integer
    ''' <summary>
    ''' Filled by issLoadCenters; the load, save and new-center code all read tblHouses from it, so
    ''' issLoadCenters has to run before them.
    ''' </summary>
    Dim dsCenters As DataSet
    Public Sub issLoadData(ByVal iLeagueID As Integer, ByVal iBowlerID As Integer)
        Try
            _iBowlerID = iBowlerID
            ' Select returns an empty array when no row matches; the id is concatenated straight
            ' into the filter expression.
            Dim drwThisLeague As DataRow() = dsLeague.Tables("tblLeagues").Select("LeagueID=" & iLeagueID)
            issLoadCenters()
            ' GetUpperBound(0) is -1 for an empty array, so this branch runs only when a matching
            ' row exists.
            If drwThisLeague.GetUpperBound(0) >= 0 Then
                Dim drwLeague As DataRow = drwThisLeague(0)
                txtLeagueID.Text = iLeagueID
                txtLeagueName.Text = drwLeague("LeagueName")
                ' The IsDate guard keeps a null EndDate from being assigned, so the picker keeps
                ' its current value.
                If IsDate(drwLeague("EndDate")) Then txtEndDate.Value = drwLeague("EndDate")
                txtGamesPerSession.Text = nz(drwLeague("GamesPerSet"), "0")
                If IsDate(drwLeague("StartDate")) Then txtStartDate.Value = drwLeague("StartDate")
                txtTeamName.Text = nz(drwLeague("TeamName"), "")
                txtTM1.Text = nz(drwLeague("Member1"), "")
                txtTM2.Text = nz(drwLeague("Member2"), "")
                txtTM3.Text = nz(drwLeague("Member3"), "")
                txtTM4.Text = nz(drwLeague("Member4"), "")
                txtWantedAvg.Text = nz(drwLeague("WantedAvg"), "")
                ' The league stores a HouseID, but the combo shows the name, so the id is matched
                ' against tblHouses.
                cboCenter.Text = nz(issDlookup("HouseName", "HouseID=" & drwLeague("HouseID"), "", dsCenters.Tables("tblHouses")), "")
                cboStatus.Text = nz(drwLeague("Status"), "")
            Else
                ' Id 0 makes issSaveData's Select find no row, so the next save inserts; games per
                ' session defaults to 3.
                txtLeagueID.Text = 0
                txtLeagueName.Text = ""
                txtEndDate.Text = ""
                txtGamesPerSession.Text = 3
                txtStartDate.Text = ""
                txtTeamName.Text = ""
                txtTM1.Text = ""
                txtTM2.Text = ""
                txtTM3.Text = ""
                txtTM4.Text = ""
                txtWantedAvg.Text = ""
                cboStatus.Text = ""
            End If
            txtLeagueName.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Public Function issSaveData() As Boolean
        Try

            ' Without a center the save fails, and the Closing handler then cancels the close, so
            ' the user must pick a center or close through MenuItem2.
            If Not (cboCenter.Text = "") Then
                Dim drwThisLeague As DataRow() = dsLeague.Tables("tblLeagues").Select("LeagueID=" & txtLeagueID.Text)
                Dim drwLeague As DataRow
                Dim fInsert As Boolean = False
                If drwThisLeague.GetUpperBound(0) >= 0 Then
                    drwLeague = drwThisLeague(0)
                Else
                    drwLeague = dsLeague.Tables("tblLeagues").NewRow
                    fInsert = True
                End If
                drwLeague("BowlerID") = _iBowlerID
                ' Single quotes are doubled so a center name containing an apostrophe stays a
                ' valid literal in the filter.
                drwLeague("HouseID") = nz(issDlookup("HouseID", "HouseName='" & Replace(cboCenter.Text, "'", "''") & "'", "", dsCenters.Tables("tblHouses")), "0")
                drwLeague("LeagueName") = txtLeagueName.Text
                drwLeague("Status") = ez(cboStatus.Text, DBNull.Value)
                drwLeague("StartDate") = ez(txtStartDate.Text, DBNull.Value)
                drwLeague("EndDate") = ez(txtEndDate.Text, DBNull.Value)
                drwLeague("WantedAvg") = ez(txtWantedAvg.Text, DBNull.Value)
                drwLeague("TeamName") = ez(txtTeamName.Text, DBNull.Value)
                drwLeague("Member1") = ez(txtTM1.Text, DBNull.Value)
                drwLeague("Member2") = ez(txtTM2.Text, DBNull.Value)
                drwLeague("Member3") = ez(txtTM3.Text, DBNull.Value)
                drwLeague("Member4") = ez(txtTM4.Text, DBNull.Value)
                ' The 3 passed here matches the default a blank form shows.
                drwLeague("GamesPerSet") = ez(txtGamesPerSession.Text, 3)


                If fInsert Then
                    ' HouseID is found by name, but LeagueID comes from the lookup sorted
                    ' descending plus one; for example, a highest id of 7 gives 8.
                    drwLeague("LeagueID") = CDbl(nz(issDlookup("LeagueID", "1=1", "LeagueID DESC", dsLeague.Tables("tblLEagues")), CStr(0))) + 1
                    ' The row is added only after its LeagueID is set.
                    dsLeague.Tables("tblLeagues").Rows.Add(drwLeague)
                End If

                ' The file name is built from the league name as currently typed.
                issSaveLeagueDS(nz(issDlookup("BowlerName", "BowlerID=" & _iBowlerID, "", dsBowlers.Tables("tblBowlers")), ""), txtLeagueName.Text & ".xml")
                ' Writing the id back makes a later save or delete hit this row instead of
                ' inserting again.
                txtLeagueID.Text = drwLeague("LeagueID")
                Return True
            Else
                MessageBox.Show("You need to select a Bowling Center First!")
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False
        End Try
    End Function
    Public Sub issLoadCenters()
        Try
            dsCenters = issLoadCentersDS()
            cboCenter.Items.Clear()
            For Each drwCenter As DataRow In dsCenters.Tables("tblHouses").Rows
                cboCenter.Items.Add(drwCenter("HouseName"))
            Next
            cboCenter.Items.Add("{NEW BOWLING CENTER}")
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every close; a failed save sets Cancel, which keeps the form open.
    ''' </summary>
    Private Sub frmLeague_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not fCancel Then
            If Not issSaveData() Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmLeague_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboStatus.Items.Clear()
        cboStatus.Items.Add("Amateur")
        cboStatus.Items.Add("Professional")
        cboStatus.Items.Add("House")
        ' Both numeric boxes share issNumberKeyDown as their KeyPress handler.
        AddHandler txtGamesPerSession.KeyPress, AddressOf issNumberKeyDown
        AddHandler txtWantedAvg.KeyPress, AddressOf issNumberKeyDown
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        fCancel = False
        Me.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        fCancel = True
        Me.Close()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Try
            ' When no row matches, as for a league never saved, the form just closes without
            ' saving.
            Dim drLeagues As DataRow() = dsLeague.Tables("tblLeagues").Select("LeagueID=" & ez(txtLeagueID.Text, "0"))
            If drLeagues.GetUpperBound(0) >= 0 Then
                If MessageBox.Show("Delete this League?", "Delete?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ' Delete only marks the row; the change is persisted by the issSaveLeagueDS
                    ' call below.
                    drLeagues(0).Delete()
                    ' Set before Close so the Closing handler does not save the league back.
                    fCancel = True
                    issSaveLeagueDS(nz(issDlookup("BowlerName", "BowlerID=" & _iBowlerID, "", dsBowlers.Tables("tblBowlers")), ""), txtLeagueName.Text & ".xml")
                    Me.Close()
                End If
            Else
                fCancel = True
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnNewCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCenter.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim frmBC As New frmBowlingCenter
            ' Opens the center editor on the HouseID found for the currently shown center name.
            frmBC.issLoadCenter(CInt(nz(issDlookup("HouseID", "HouseName='" & Replace(cboCenter.Text, "'", "''") & "'", "", dsCenters.Tables("tblHouses")), "0")))
            Cursor.Current = Cursors.Default
            frmBC.ShowDialog()
            ' Reloading picks up a center added or renamed in the dialog, and the name typed there
            ' is then selected.
            issLoadCenters()
            cboCenter.Text = frmBC.txtCenter.Text
            frmBC = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub cboCenter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCenter.SelectedIndexChanged
        ' The last item issLoadCenters adds starts with "{NEW", and choosing it opens the editor
        ' for a new center with id 0.
        If Mid(cboCenter.Text, 1, 4) = "{NEW" Then
            Try
                Cursor.Current = Cursors.WaitCursor
                Dim frmBC As New frmBowlingCenter
                frmBC.issLoadCenter(0)
                Cursor.Current = Cursors.Default
                frmBC.ShowDialog()
                issLoadCenters()
                cboCenter.Text = frmBC.txtCenter.Text
                frmBC = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        End If
    End Sub
End Class
