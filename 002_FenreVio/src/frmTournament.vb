''' <summary>
''' Edits one bowler's tournament record, held in the shared dsTournaments table and matched by
''' TournamentID. issLoadTournamentData must run first: it stores the tournament and bowler IDs and
''' fills the controls from the matching row, or blanks them when no row matches.
''' issSaveTournametData writes the controls back to the row, creating a new row with a new ID when
''' none exists, then passes the bowler name and a file name taken from the tournament name to
''' issSaveTourneyDS. The _fCancel flag decides whether closing the form saves: OK clears it, while
''' Cancel and Delete set it. Errors in load, save and delete are shown in a message box and are not
''' raised.
''' </summary>
Public Class frmTournament

    Public giTournamentID As Int32
    Dim _iBowlerID As Int32
    Dim _fCancel As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub issLoadTournamentData(ByVal iTournamentID As Int32, ByVal iBowlerID As Int32)
        Try
            giTournamentID = iTournamentID
            _iBowlerID = iBowlerID
            Dim drTournaments As DataRow()
            Dim drTournament As DataRow
            ' The ID is an Int32, so it is concatenated straight into the filter. When no row
            ' matches, GetUpperBound(0) returns -1 and the Else branch clears the fields.
            drTournaments = dsTournaments.Tables("tblTournaments").Select("TournamentID=" & giTournamentID)
            If drTournaments.GetUpperBound(0) >= 0 Then
                drTournament = drTournaments(0)
                txtTName.Text = drTournament.Item("TournamentName")
                cboStatus.Text = drTournament.Item("Status")
                txtWantedAvg.Text = drTournament.Item("WantedAvg")
                ' When the stored value is not a date, the picker keeps whatever value it already
                ' had, because the picker cannot be left blank.
                If IsDate(drTournament.Item("StartDate")) Then txtStartDate.Value = CDate(drTournament.Item("StartDate"))
                If IsDate(drTournament.Item("EndDate")) Then txtEndDate.Value = CDate(drTournament.Item("EndDate"))
                txtTeamName.Text = drTournament.Item("TeamName")
                txtTM1.Text = drTournament.Item("Member1")
                txtTM2.Text = drTournament.Item("Member2")
                txtTM3.Text = drTournament.Item("Member3")
                txtTM4.Text = drTournament.Item("Member4")
            Else
                txtTName.Text = ""
                cboStatus.Text = ""
                ' The integer 0 is converted implicitly, so the box shows "0".
                txtWantedAvg.Text = 0
                txtTeamName.Text = ""
                txtTM1.Text = ""
                txtTM2.Text = ""
                txtTM3.Text = ""
                txtTM4.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Public Sub issSaveTournametData()
        Try
            Dim drTournaments As DataRow()
            Dim drTournament As DataRow
            drTournaments = dsTournaments.Tables("tblTournaments").Select("TournamentID=" & giTournamentID)
            Dim isNewRecord As Boolean = False
            If drTournaments.GetUpperBound(0) >= 0 Then
                drTournament = drTournaments(0)
            Else
                isNewRecord = True
                drTournament = dsTournaments.Tables("tblTournaments").NewRow
                ' The new ID is one more than the value looked up with the order TournamentID
                ' DESC. For example, an existing highest ID of 7 gives 8. When the lookup yields
                ' nothing, nz falls back to "0", which gives 1.
                drTournament.Item("TournamentID") = nz(issDlookup("TournamentID", "", "TournamentID DESC", dsTournaments.Tables("tblTournaments")), "0") + 1
                ' The new ID is stored so that a later save or delete on this form finds this row
                ' instead of adding another one.
                giTournamentID = drTournament.Item("TournamentID")
                drTournament.Item("BowlerID") = _iBowlerID
            End If
            drTournament.Item("TournamentName") = txtTName.Text
            drTournament.Item("Status") = cboStatus.Text
            drTournament.Item("WantedAvg") = ez(txtWantedAvg.Text, 0)
            drTournament.Item("StartDate") = txtStartDate.Value.Date
            drTournament.Item("EndDate") = txtEndDate.Value.Date
            drTournament.Item("TeamName") = txtTeamName.Text
            drTournament.Item("Member1") = txtTM1.Text
            drTournament.Item("Member2") = txtTM2.Text
            drTournament.Item("Member3") = txtTM3.Text
            drTournament.Item("Member4") = txtTM4.Text
            If isNewRecord Then
                ' The row is added only after every column is set. Existing rows are edited in
                ' place, so they need no Add.
                dsTournaments.Tables("tblTournaments").Rows.Add(drTournament)
            End If
            Dim sBowler As String = nz(issDlookup("BowlerName", "BowlerID=" & _iBowlerID, "", dsBowlers.Tables("tblBowlers")), "")
            ' The file name comes from the current tournament name. Renaming the tournament
            ' therefore saves under a different file name.
            issSaveTourneyDS(sBowler, txtTName.Text & ".xml")
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Private Sub frmTournament_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancel and Delete set _fCancel, so closing after them skips the save. After a delete,
        ' this keeps the deleted row from being written again.
        If Not _fCancel Then
            issSaveTournametData()
        End If
    End Sub

    Private Sub frmTournament_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboStatus.Items.Clear()
        cboStatus.Items.Add("Amateur")
        cboStatus.Items.Add("Professional")
        cboStatus.Items.Add("House")
        ' The handler is attached each time Load runs.
        AddHandler txtWantedAvg.KeyPress, AddressOf issNumberKeyDown
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        _fCancel = False
        Me.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        _fCancel = True
        Me.Close()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Try
            ' An ID of 0 means no tournament ID has been assigned yet. Deleting then just closes
            ' the form without saving.
            If Me.giTournamentID <> 0 Then
                Dim drEvents As DataRow()
                drEvents = dsTournaments.Tables("tblTournaments").Select("TournamentID=" & giTournamentID)
                If drEvents.GetUpperBound(0) >= 0 Then
                    If MessageBox.Show("Delete this Tournament?", "Delete?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                        ' Delete only marks the row as deleted. The save on the next line writes
                        ' that change out.
                        drEvents(0).Delete()
                        _fCancel = True
                        Dim sBowler As String = nz(issDlookup("BowlerName", "BowlerID=" & _iBowlerID, "", dsBowlers.Tables("tblBowlers")), "")
                        issSaveTourneyDS(sBowler, txtTName.Text & ".xml")
                        Me.Close()
                    End If
                End If
            Else
                _fCancel = True
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim frm As New frmEventSummary
        frm.issLoadEventSummary(dsTournaments, Me.giTournamentID, 30)
        frm.TabControl1.TabIndex = 1
        ' The wait cursor covers only the summary load. It is reset before ShowDialog blocks.
        Windows.Forms.Cursor.Current = Cursors.Default
        frm.ShowDialog()
        frm.Dispose()
    End Sub
End Class
