Imports System.Data.OleDb

''' <summary>
''' One day of a tournament: its tblTournamentDays row and a game strip (frmGame) for each game of
''' the set. The games are tblGames rows whose TournamentID holds the TournamentDayID.
''' </summary>
Public Class frmTourney
    Private da As OleDbDataAdapter
    Private dt As DataTable
    Private iMyTournamentDayID As Integer
    Private iMyGames As Integer
    Private fDirty As Boolean = False
    ''' <summary>
    ''' True while the form fills its own controls, so the fill does not mark it dirty.
    ''' </summary>
    Private fProc As Boolean = False
    ''' <summary>
    ''' Each column is edited in the box named "txt" and the column. An empty box is saved as 0,
    ''' because frmTourneySetup and the reports add these columns without a null check.
    ''' </summary>
    Private sMoney() As String = {"EntryFeeCost", "EntryFeeWon", "BracketsCost", "BracketsWon", "SidePotsCost", "SidePotsWon", "MotelCosts", "FoodCosts", "DryCleaning", "Gas", "Equipment", "OtherCosts", "PointsWon", "PointsLost"}

    Public Sub New()
        InitializeComponent()
        For Each s As String In New String() {"Game", "Score", "Strikes", "%", "Spares", "%", "Pocket", "%", "Single Pin", "%"}
            lstGames.Columns.Add(s, 70, HorizontalAlignment.Left)
        Next
        cboPattern.DataSource = basDataAccess.csiGetDataTable("SELECT PatternID, PatternName FROM tblPatterns ORDER BY PatternName", myApp.myCn)
        cboPattern.DisplayMember = "PatternName"
        cboPattern.ValueMember = "PatternID"
        cboCenter.DataSource = basDataAccess.csiGetDataTable("SELECT HouseID, HouseName FROM tblHouses ORDER BY HouseName", myApp.myCn)
        cboCenter.DisplayMember = "HouseName"
        cboCenter.ValueMember = "HouseID"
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
            cboLeague.DataSource = issGetTable("SELECT TournamentID, TournamentName, GamesPerSet FROM tblTournaments WHERE BowlerID=? ORDER BY TournamentName", iBowlerID)
            cboLeague.DisplayMember = "TournamentName"
            cboLeague.ValueMember = "TournamentID"
            cboBall.DataSource = issGetTable("SELECT BowlerBallID, Model FROM tblBowlerBalls WHERE BowlerID=? ORDER BY Model", iBowlerID)
            cboBall.DisplayMember = "Model"
            cboBall.ValueMember = "BowlerBallID"

            da = basDataAccess.csiGetDataAdapter("tblTournamentDays", myApp.myCn, "TournamentDayID", "TournamentDayID=?", "", True)
            da.SelectCommand.Parameters.AddWithValue("?", iTournamentDayID)
            dt = New DataTable
            da.Fill(dt)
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
                    For Each s As String In sMoney
                        Me.Controls.Find("txt" & s, True)(0).Text = clsUtilities.nz(.Item(s), "0")
                    Next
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

    Public Function issSaveData() As Boolean
        Try
            If cboLeague.SelectedIndex < 0 Then
                MessageBox.Show("Tournament Required")
                Return False
            End If
            Dim r As DataRow
            If dt.Rows.Count > 0 Then
                r = dt.Rows(0)
            Else
                r = dt.NewRow
            End If
            r("TournamentID") = cboLeague.SelectedValue
            r("PlayDate") = dtTourneyDate.Value.Date
            r("HouseID") = clsUtilities.ez(cboCenter.SelectedValue, DBNull.Value)
            r("NumberOfGames") = iMyGames
            r("Lanes") = clsUtilities.ez(txtLanes.Text, DBNull.Value)
            r("BallID") = clsUtilities.ez(cboBall.SelectedValue, DBNull.Value)
            r("PatternID") = clsUtilities.ez(cboPattern.SelectedValue, DBNull.Value)
            r("Comments") = clsUtilities.ez(txtComments.Text, DBNull.Value)
            For Each s As String In sMoney
                r(s) = Val(Me.Controls.Find("txt" & s, True)(0).Text)
            Next
            If r.RowState = DataRowState.Detached Then dt.Rows.Add(r)
            da.Update(dt)
            iMyTournamentDayID = r("TournamentDayID")
            fDirty = False
            cboLeague.Enabled = False
            ' A new day gets its games once it has an ID.
            If pnlGames.Controls.Count = 0 Then
                issLoadGames()
            Else
                issSaveGames()
                txtSeries.Text = basMain.issLoadGameList(lstGames, iMyGames, 0, 0, iMyTournamentDayID)
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' issLoadGameList lists the day's games and adds the rows still missing; each game then gets
    ''' its strip, stacked in pnlGames.
    ''' </summary>
    Private Sub issLoadGames()
        Dim g As frmGame
        txtSeries.Text = basMain.issLoadGameList(lstGames, iMyGames, 0, 0, iMyTournamentDayID)
        For Each li As ListViewItem In lstGames.Items
            g = New frmGame
            g.TopLevel = False
            g.Location = New Point(0, li.Index * g.Height)
            pnlGames.Controls.Add(g)
            g.issLoadGame(CInt(li.Tag), frmGame.tGameStyle.Tournament)
            AddHandler g.UpdateScore, AddressOf issUpdateSeries
            g.Show()
        Next
    End Sub

    Private Sub issSaveGames()
        For Each g As frmGame In pnlGames.Controls
            g.issSaveGame()
        Next
    End Sub

    Private Sub issUpdateSeries()
        Dim iSeries As Integer = 0
        For Each g As frmGame In pnlGames.Controls
            If IsNumeric(g.txtScore.Text) Then iSeries += CInt(g.txtScore.Text)
        Next
        txtSeries.Text = CStr(iSeries)
    End Sub

    Private Function issGetTable(ByVal sSQL As String, ByVal oValue As Object) As DataTable
        Dim cmd As New OleDbCommand(sSQL, myApp.myCn)
        cmd.Parameters.AddWithValue("?", oValue)
        issGetTable = New DataTable
        Dim daTemp As New OleDbDataAdapter(cmd)
        daTemp.Fill(issGetTable)
    End Function

    Private Sub issAddHandlers(ByVal oParent As Control)
        For Each c As Control In oParent.Controls
            AddHandler c.TextChanged, AddressOf issFormDirty
            issAddHandlers(c)
        Next
    End Sub

    Private Sub issFormDirty(ByVal sender As Object, ByVal e As EventArgs)
        If Not fProc Then fDirty = True
    End Sub

    ''' <summary>
    ''' A day without its games yet takes the games per set of the tournament chosen.
    ''' </summary>
    Private Sub cboLeague_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLeague.SelectedIndexChanged
        If fProc OrElse cboLeague.SelectedIndex < 0 OrElse pnlGames.Controls.Count > 0 Then Exit Sub
        iMyGames = CInt(clsUtilities.nz(CType(cboLeague.SelectedItem, DataRowView)("GamesPerSet"), "3"))
    End Sub

    ''' <summary>
    ''' The strips of a stored event are made when the form loads: Mono disables a child form that
    ''' is made before its dialog is shown.
    ''' </summary>
    Private Sub frmTourney_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If dt.Rows.Count > 0 AndAlso pnlGames.Controls.Count = 0 Then issLoadGames()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        issSaveData()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The strips are saved on close, as a frmGame saves itself when it closes.
    ''' </summary>
    Private Sub frmTourney_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If fDirty AndAlso MessageBox.Show("Save Changes?", "Save", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            e.Cancel = Not issSaveData()
        Else
            issSaveGames()
        End If
    End Sub
End Class
