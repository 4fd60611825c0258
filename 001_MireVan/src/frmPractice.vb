''' <summary>
''' One practice session: its tblPractices row and a game strip (frmGame) for each game. The games
''' are tblGames rows with the session's PracticeID.
''' </summary>
Public Class frmPractice
    Private iMyPracticeID As Integer
    Private iMyBowlerID As Integer

    Public Sub New()
        InitializeComponent()
        tStyle = frmGame.tGameStyle.Practice
        issBindList(cboPattern, "SELECT PatternID, PatternName FROM tblPatterns ORDER BY PatternName", "PatternName", "PatternID")
        issBindList(cboCenter, "SELECT HouseID, HouseName FROM tblHouses ORDER BY HouseName", "HouseName", "HouseID")
        issAddHandlers(pnlTop)
    End Sub

    ''' <summary>
    ''' A practice ID of 0 opens a new session; its games are made once it is saved.
    ''' </summary>
    Public Sub issLoadData(ByVal iPracticeID As Integer, ByVal iBowlerID As Integer)
        Try
            fProc = True
            iMyPracticeID = iPracticeID
            iMyBowlerID = iBowlerID
            issBindList(cboBall, "SELECT BowlerBallID, Model FROM tblBowlerBalls WHERE BowlerID=? ORDER BY Model", "Model", "BowlerBallID", iBowlerID)
            issOpenRow("tblPractices", "PracticeID", iPracticeID)
            cboBall.SelectedIndex = -1
            cboCenter.SelectedIndex = -1
            cboPattern.SelectedIndex = -1
            txtGames.Text = "3"
            If dt.Rows.Count > 0 Then
                With dt.Rows(0)
                    dtPracticeDate.Value = .Item("PracticeDate")
                    txtDescription.Text = clsUtilities.nz(.Item("Description"), "")
                    txtGames.Text = clsUtilities.nz(.Item("NumberOfGames"), "3")
                    txtLaneNos.Text = clsUtilities.nz(.Item("LaneNos"), "")
                    txtComments.Text = clsUtilities.nz(.Item("Comments"), "")
                    If Not IsDBNull(.Item("HouseID")) Then cboCenter.SelectedValue = .Item("HouseID")
                    If Not IsDBNull(.Item("BallID")) Then cboBall.SelectedValue = .Item("BallID")
                    If Not IsDBNull(.Item("PatternID")) Then cboPattern.SelectedValue = .Item("PatternID")
                    issShowMoney(dt.Rows(0))
                End With
            End If
            fProc = False
            fDirty = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Protected Overrides Function issFillRow(ByVal r As DataRow) As Boolean
        If Val(txtGames.Text) < 1 Then
            MessageBox.Show("Number of Games Required")
            Return False
        End If
        r("BowlerID") = iMyBowlerID
        r("PracticeDate") = dtPracticeDate.Value.Date
        r("Description") = clsUtilities.ez(txtDescription.Text, DBNull.Value)
        r("NumberOfGames") = CInt(Val(txtGames.Text))
        r("LaneNos") = clsUtilities.ez(txtLaneNos.Text, DBNull.Value)
        r("HouseID") = clsUtilities.ez(cboCenter.SelectedValue, DBNull.Value)
        r("BallID") = clsUtilities.ez(cboBall.SelectedValue, DBNull.Value)
        r("PatternID") = clsUtilities.ez(cboPattern.SelectedValue, DBNull.Value)
        r("Comments") = clsUtilities.ez(txtComments.Text, DBNull.Value)
        ' The adapter writes every column, so the goal takes the column's default of 0 here; the
        ' bowler statistics compare it with each game's score.
        r("WantedAvg") = clsUtilities.nz(r("WantedAvg"), 0)
        Return True
    End Function

    Protected Overrides Sub issRowSaved(ByVal r As DataRow)
        iMyPracticeID = r("PracticeID")
    End Sub

    ''' <summary>
    ''' The number of games is fixed once the session has its strips, as frmLeagueSetup fixes its
    ''' games per session.
    ''' </summary>
    Protected Overrides Function issLoadGameList() As String
        txtGames.Enabled = False
        Return basMain.issLoadGameList(lstGames, CInt(Val(txtGames.Text)), iMyPracticeID)
    End Function
End Class
