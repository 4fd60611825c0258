Imports System.Data.OleDb

''' <summary>
''' One league night: its tblLeagueDays row and a game strip (frmGame) for each game of the set.
''' The games are tblGames rows whose LeagueID holds the LeagueDayID.
''' </summary>
Public Class frmLeague
    Private da As OleDbDataAdapter
    Private dt As DataTable
    Private iMyLeagueDayID As Integer
    Private iMyGames As Integer
    Private fDirty As Boolean = False
    ''' <summary>
    ''' True while the form fills its own controls, so the fill does not mark it dirty.
    ''' </summary>
    Private fProc As Boolean = False
    ''' <summary>
    ''' Each column is edited in the box named "txt" and the column. An empty box is saved as 0,
    ''' because frmLeagueSetup and the reports add these columns without a null check.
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
            cboLeague.DataSource = issGetTable("SELECT LeagueID, LeagueName, GamesPerSet, HouseName FROM tblLeagues LEFT JOIN tblHouses ON tblLeagues.HouseID = tblHouses.HouseID WHERE BowlerID=? ORDER BY LeagueName", iBowlerID)
            cboLeague.DisplayMember = "LeagueName"
            cboLeague.ValueMember = "LeagueID"
            cboBall.DataSource = issGetTable("SELECT BowlerBallID, Model FROM tblBowlerBalls WHERE BowlerID=? ORDER BY Model", iBowlerID)
            cboBall.DisplayMember = "Model"
            cboBall.ValueMember = "BowlerBallID"

            da = basDataAccess.csiGetDataAdapter("tblLeagueDays", myApp.myCn, "LeagueDayID", "LeagueDayID=?", "", True)
            da.SelectCommand.Parameters.AddWithValue("?", iLeagueDayID)
            dt = New DataTable
            da.Fill(dt)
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
                    For Each s As String In sMoney
                        Me.Controls.Find("txt" & s, True)(0).Text = clsUtilities.nz(.Item(s), "0")
                    Next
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

    Public Function issSaveData() As Boolean
        Try
            If cboLeague.SelectedIndex < 0 Then
                MessageBox.Show("League Required")
                Return False
            End If
            Dim r As DataRow
            If dt.Rows.Count > 0 Then
                r = dt.Rows(0)
            Else
                r = dt.NewRow
            End If
            r("LeagueID") = cboLeague.SelectedValue
            r("PlayDate") = dtLeagueDate.Value.Date
            r("Lanes") = clsUtilities.ez(txtLanes.Text, DBNull.Value)
            r("BallID") = clsUtilities.ez(cboBall.SelectedValue, DBNull.Value)
            r("PatternID") = clsUtilities.ez(cboPattern.SelectedValue, DBNull.Value)
            r("Comments") = clsUtilities.ez(txtComments.Text, DBNull.Value)
            For Each s As String In sMoney
                r(s) = Val(Me.Controls.Find("txt" & s, True)(0).Text)
            Next
            If r.RowState = DataRowState.Detached Then dt.Rows.Add(r)
            da.Update(dt)
            iMyLeagueDayID = r("LeagueDayID")
            fDirty = False
            cboLeague.Enabled = False
            ' A new night gets its games once it has an ID.
            If pnlGames.Controls.Count = 0 Then
                issLoadGames()
            Else
                issSaveGames()
                txtSeries.Text = basMain.issLoadGameList(lstGames, iMyGames, 0, iMyLeagueDayID)
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' issLoadGameList lists the night's games and adds the rows still missing; each game then gets
    ''' its strip, stacked in pnlGames.
    ''' </summary>
    Private Sub issLoadGames()
        Dim g As frmGame
        txtSeries.Text = basMain.issLoadGameList(lstGames, iMyGames, 0, iMyLeagueDayID)
        For Each li As ListViewItem In lstGames.Items
            g = New frmGame
            g.TopLevel = False
            g.Location = New Point(0, li.Index * g.Height)
            pnlGames.Controls.Add(g)
            g.issLoadGame(CInt(li.Tag), frmGame.tGameStyle.League)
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

    Private Sub cboLeague_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLeague.SelectedIndexChanged
        If Not fProc Then issShowLeague()
    End Sub

    ''' <summary>
    ''' The strips of a stored event are made when the form loads: Mono disables a child form that
    ''' is made before its dialog is shown.
    ''' </summary>
    Private Sub frmLeague_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
    Private Sub frmLeague_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If fDirty AndAlso MessageBox.Show("Save Changes?", "Save", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            e.Cancel = Not issSaveData()
        Else
            issSaveGames()
        End If
    End Sub
End Class
