''' <summary>
''' One league night: its tblLeagueDays row and a game strip (frmGame) for each game of the set.
''' The games are tblGames rows whose LeagueID holds the LeagueDayID.
''' </summary>
Public Class frmLeague
    Private iMyLeagueDayID As Integer
    Private iMyGames As Integer

    Public Sub New()
        InitializeComponent()
        tStyle = frmGame.tGameStyle.League
        sMoney.AddRange(New String() {"PointsWon", "PointsLost"})
        issBindList(cboPattern, "SELECT PatternID, PatternName FROM tblPatterns ORDER BY PatternName", "PatternName", "PatternID")
        issAddHandlers(pnlTop)
    End Sub

    ''' <summary>
    ''' A night ID of 0 opens a new night; its games are made once it is saved. A league ID of 0
    ''' lets the bowler choose the league in cboLeague. iHouseID is the league's center, which the
    ''' league row itself names, so the center shown comes from there.
    ''' </summary>
    Public Sub issLoadData(ByVal iLeagueDayID As Integer, ByVal iLeagueID As Integer, ByVal iBowlerID As Integer, ByVal iHouseID As Integer, ByVal iGames As Integer)
        Try
            fProc = True
            iMyLeagueDayID = iLeagueDayID
            iMyGames = iGames
            issBindList(cboLeague, "SELECT LeagueID, LeagueName, GamesPerSet, HouseName FROM tblLeagues LEFT JOIN tblHouses ON tblLeagues.HouseID = tblHouses.HouseID WHERE BowlerID=? ORDER BY LeagueName", "LeagueName", "LeagueID", iBowlerID)
            issBindList(cboBall, "SELECT BowlerBallID, Model FROM tblBowlerBalls WHERE BowlerID=? ORDER BY Model", "Model", "BowlerBallID", iBowlerID)
            issOpenRow("tblLeagueDays", "LeagueDayID", iLeagueDayID)
            cboBall.SelectedIndex = -1
            cboPattern.SelectedIndex = -1
            If dt.Rows.Count > 0 Then
                With dt.Rows(0)
                    iLeagueID = .Item("LeagueID")
                    dtLeagueDate.Value = .Item("PlayDate")
                    txtLanes.Text = clsUtilities.nz(.Item("Lanes"), "")
                    txtComments.Text = clsUtilities.nz(.Item("Comments"), "")
                    If Not IsDBNull(.Item("BallID")) Then cboBall.SelectedValue = .Item("BallID")
                    If Not IsDBNull(.Item("PatternID")) Then cboPattern.SelectedValue = .Item("PatternID")
                    issShowMoney(dt.Rows(0))
                End With
            End If
            If iLeagueID <> 0 Then
                ' The night stays with the league it was opened from.
                cboLeague.SelectedValue = iLeagueID
                cboLeague.Enabled = False
            End If
            issShowLeague()
            fProc = False
            fDirty = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Protected Overrides Function issFillRow(ByVal r As DataRow) As Boolean
        If cboLeague.SelectedIndex < 0 Then
            MessageBox.Show("League Required")
            Return False
        End If
        r("LeagueID") = cboLeague.SelectedValue
        r("PlayDate") = dtLeagueDate.Value.Date
        r("Lanes") = clsUtilities.ez(txtLanes.Text, DBNull.Value)
        r("BallID") = clsUtilities.ez(cboBall.SelectedValue, DBNull.Value)
        r("PatternID") = clsUtilities.ez(cboPattern.SelectedValue, DBNull.Value)
        r("Comments") = clsUtilities.ez(txtComments.Text, DBNull.Value)
        Return True
    End Function

    Protected Overrides Sub issRowSaved(ByVal r As DataRow)
        iMyLeagueDayID = r("LeagueDayID")
        cboLeague.Enabled = False
    End Sub

    Protected Overrides Function issLoadGameList() As String
        Return basMain.issLoadGameList(lstGames, iMyGames, 0, iMyLeagueDayID)
    End Function

    ''' <summary>
    ''' Shows the chosen league's center. A night without its games yet takes the league's games
    ''' per set when the caller gave none.
    ''' </summary>
    Private Sub issShowLeague()
        If cboLeague.SelectedIndex < 0 Then Exit Sub
        Dim r As DataRowView = CType(cboLeague.SelectedItem, DataRowView)
        lblCenter.Text = clsUtilities.nz(r("HouseName"), "")
        If iMyGames = 0 OrElse (Not fProc AndAlso pnlGames.Controls.Count = 0) Then iMyGames = CInt(clsUtilities.nz(r("GamesPerSet"), "3"))
    End Sub

    Private Sub cboLeague_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLeague.SelectedIndexChanged
        If Not fProc Then issShowLeague()
    End Sub
End Class
