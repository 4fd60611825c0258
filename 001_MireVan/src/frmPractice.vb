Imports System.Data.OleDb

''' <summary>
''' One practice session: its tblPractices row and a game strip (frmGame) for each game. The games
''' are tblGames rows with the session's PracticeID.
''' </summary>
Public Class frmPractice
    Private da As OleDbDataAdapter
    Private dt As DataTable
    Private iMyPracticeID As Integer
    Private iMyBowlerID As Integer
    Private fDirty As Boolean = False
    ''' <summary>
    ''' True while the form fills its own controls, so the fill does not mark it dirty.
    ''' </summary>
    Private fProc As Boolean = False
    ''' <summary>
    ''' Each column is edited in the box named "txt" and the column; an empty box is saved as 0.
    ''' </summary>
    Private sMoney() As String = {"EntryFeeCost", "EntryFeeWon", "BracketsCost", "BracketsWon", "SidePotsCost", "SidePotsWon", "MotelCosts", "FoodCosts", "DryCleaning", "Gas", "Equipment", "OtherCosts"}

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
    ''' A practice ID of 0 opens a new session; its games are made once it is saved.
    ''' </summary>
    Public Sub issLoadData(ByVal iPracticeID As Integer, ByVal iBowlerID As Integer)
        Try
            fProc = True
            iMyPracticeID = iPracticeID
            iMyBowlerID = iBowlerID
            Dim cmd As New OleDbCommand("SELECT BowlerBallID, Model FROM tblBowlerBalls WHERE BowlerID=? ORDER BY Model", myApp.myCn)
            cmd.Parameters.AddWithValue("?", iBowlerID)
            Dim dtBalls As New DataTable
            Dim daBalls As New OleDbDataAdapter(cmd)
            daBalls.Fill(dtBalls)
            cboBall.DataSource = dtBalls
            cboBall.DisplayMember = "Model"
            cboBall.ValueMember = "BowlerBallID"

            da = basDataAccess.csiGetDataAdapter("tblPractices", myApp.myCn, "PracticeID", "PracticeID=?", "", True)
            da.SelectCommand.Parameters.AddWithValue("?", iPracticeID)
            dt = New DataTable
            da.Fill(dt)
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
                    For Each s As String In sMoney
                        Me.Controls.Find("txt" & s, True)(0).Text = clsUtilities.nz(.Item(s), "0")
                    Next
                End With
            End If
            fProc = False
            fDirty = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Function issSaveData() As Boolean
        Try
            If Val(txtGames.Text) < 1 Then
                MessageBox.Show("Number of Games Required")
                Return False
            End If
            Dim r As DataRow
            If dt.Rows.Count > 0 Then
                r = dt.Rows(0)
            Else
                r = dt.NewRow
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
            For Each s As String In sMoney
                r(s) = Val(Me.Controls.Find("txt" & s, True)(0).Text)
            Next
            If r.RowState = DataRowState.Detached Then dt.Rows.Add(r)
            da.Update(dt)
            iMyPracticeID = r("PracticeID")
            fDirty = False
            ' A new session gets its games once it has an ID.
            If pnlGames.Controls.Count = 0 Then
                issLoadGames()
            Else
                issSaveGames()
                txtSeries.Text = basMain.issLoadGameList(lstGames, CInt(txtGames.Text), iMyPracticeID)
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' issLoadGameList lists the session's games and adds the rows still missing; each game then
    ''' gets its strip, stacked in pnlGames. The number of games is fixed from then on, as
    ''' frmLeagueSetup fixes its games per session.
    ''' </summary>
    Private Sub issLoadGames()
        Dim g As frmGame
        txtGames.Enabled = False
        txtSeries.Text = basMain.issLoadGameList(lstGames, CInt(Val(txtGames.Text)), iMyPracticeID)
        For Each li As ListViewItem In lstGames.Items
            g = New frmGame
            g.TopLevel = False
            g.Location = New Point(0, li.Index * g.Height)
            pnlGames.Controls.Add(g)
            g.issLoadGame(CInt(li.Tag), frmGame.tGameStyle.Practice)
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
    ''' The strips of a stored event are made when the form loads: Mono disables a child form that
    ''' is made before its dialog is shown.
    ''' </summary>
    Private Sub frmPractice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
    Private Sub frmPractice_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If fDirty AndAlso MessageBox.Show("Save Changes?", "Save", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            e.Cancel = Not issSaveData()
        Else
            issSaveGames()
        End If
    End Sub
End Class
