''' <summary>
''' One day of a tournament: its tblTournamentDays row and a game strip (frmGame) for each game of
''' the set. The games are tblGames rows whose TournamentID holds the TournamentDayID.
''' </summary>
Public Class frmTourney
    Private iMyTournamentDayID As Integer
    Private iMyGames As Integer

    Public Sub New()
        InitializeComponent()
        tStyle = frmGame.tGameStyle.Tournament
        sMoney.AddRange(New String() {"PointsWon", "PointsLost"})
        issBindList(cboPattern, "SELECT PatternID, PatternName FROM tblPatterns ORDER BY PatternName", "PatternName", "PatternID")
        issBindList(cboCenter, "SELECT HouseID, HouseName FROM tblHouses ORDER BY HouseName", "HouseName", "HouseID")
        issAddHandlers(pnlTop)
    End Sub

    ''' <summary>
    ''' A day ID of 0 opens a new day; its games are made once it is saved. A tournament ID of 0
    ''' lets the bowler choose the tournament in cboLeague.
    ''' </summary>
    Public Sub issLoadData(ByVal iTournamentDayID As Integer, ByVal iTournamentID As Integer, ByVal iBowlerID As Integer, ByVal iGames As Integer)
        Try
            fProc = True
            iMyTournamentDayID = iTournamentDayID
            iMyGames = iGames
            issBindList(cboLeague, "SELECT TournamentID, TournamentName, GamesPerSet FROM tblTournaments WHERE BowlerID=? ORDER BY TournamentName", "TournamentName", "TournamentID", iBowlerID)
            issBindList(cboBall, "SELECT BowlerBallID, Model FROM tblBowlerBalls WHERE BowlerID=? ORDER BY Model", "Model", "BowlerBallID", iBowlerID)
            issOpenRow("tblTournamentDays", "TournamentDayID", iTournamentDayID)
            cboBall.SelectedIndex = -1
            cboCenter.SelectedIndex = -1
            cboPattern.SelectedIndex = -1
            If dt.Rows.Count > 0 Then
                With dt.Rows(0)
                    iTournamentID = .Item("TournamentID")
                    dtTourneyDate.Value = .Item("PlayDate")
                    txtLanes.Text = clsUtilities.nz(.Item("Lanes"), "")
                    txtComments.Text = clsUtilities.nz(.Item("Comments"), "")
                    If Not IsDBNull(.Item("HouseID")) Then cboCenter.SelectedValue = .Item("HouseID")
                    If Not IsDBNull(.Item("BallID")) Then cboBall.SelectedValue = .Item("BallID")
                    If Not IsDBNull(.Item("PatternID")) Then cboPattern.SelectedValue = .Item("PatternID")
                    issShowMoney(dt.Rows(0))
                End With
            End If
            If iTournamentID <> 0 Then
                ' The day stays with the tournament it was opened from.
                cboLeague.SelectedValue = iTournamentID
                cboLeague.Enabled = False
            End If
            If iMyGames = 0 AndAlso cboLeague.SelectedIndex >= 0 Then iMyGames = CInt(clsUtilities.nz(CType(cboLeague.SelectedItem, DataRowView)("GamesPerSet"), "3"))
            fProc = False
            fDirty = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Protected Overrides Function issFillRow(ByVal r As DataRow) As Boolean
        If cboLeague.SelectedIndex < 0 Then
            MessageBox.Show("Tournament Required")
            Return False
        End If
        r("TournamentID") = cboLeague.SelectedValue
        r("PlayDate") = dtTourneyDate.Value.Date
        r("HouseID") = clsUtilities.ez(cboCenter.SelectedValue, DBNull.Value)
        r("NumberOfGames") = iMyGames
        r("Lanes") = clsUtilities.ez(txtLanes.Text, DBNull.Value)
        r("BallID") = clsUtilities.ez(cboBall.SelectedValue, DBNull.Value)
        r("PatternID") = clsUtilities.ez(cboPattern.SelectedValue, DBNull.Value)
        r("Comments") = clsUtilities.ez(txtComments.Text, DBNull.Value)
        Return True
    End Function

    Protected Overrides Sub issRowSaved(ByVal r As DataRow)
        iMyTournamentDayID = r("TournamentDayID")
        cboLeague.Enabled = False
    End Sub

    Protected Overrides Function issLoadGameList() As String
        Return basMain.issLoadGameList(lstGames, iMyGames, 0, 0, iMyTournamentDayID)
    End Function

    ''' <summary>
    ''' A day without its games yet takes the games per set of the tournament chosen.
    ''' </summary>
    Private Sub cboLeague_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLeague.SelectedIndexChanged
        If fProc OrElse cboLeague.SelectedIndex < 0 OrElse pnlGames.Controls.Count > 0 Then Exit Sub
        iMyGames = CInt(clsUtilities.nz(CType(cboLeague.SelectedItem, DataRowView)("GamesPerSet"), "3"))
    End Sub
End Class
