' Edits one tournament record from tblTournaments and lists its played days from tblTournamentDays
' in ListView1, showing per-game scores, series, net money and averages. The constructor fills the
' combos and wires the change handlers. issLoadData then calls issSetupDA, which builds the
' adapter and fills dtTourney; it copies row 0 into the controls and calls issLoadTourneyDays.
' issSaveData writes the controls back into that single row, or a new one, and pushes it through
' the adapter, while issGetAccessID supplies the new key after an insert. fDirty is raised by the
' change handlers, cleared after each load and save, and checked on close. The what-if
' calculators, both Crystal Reports graphs and the HTML report all read ListView1 by column
' position, so they depend on the layout built by issLoadTourneyDays.
Imports System.Data.OleDb
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmTourneySetup
    ''' <summary>
    ''' Replaced on every issSetupDA call; its commands map DataTable columns to parameters when
    ''' Update runs in issSaveData.
    ''' </summary>
    Private daTourney As OleDbDataAdapter
    ''' <summary>
    ''' Holds the rows returned for one TournamentID. It is empty when nothing matches, and
    ''' issSaveData then inserts a new row instead of updating row 0.
    ''' </summary>
    Private dtTourney As DataTable
    ''' <summary>
    ''' Set by any tracked edit and cleared at the end of issLoadData and issSaveData; the Closing
    ''' handler offers to save only while it is True.
    ''' </summary>
    Dim fDirty As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first because the following calls touch controls; handlers are
    ''' attached last so filling the combos cannot mark the form dirty.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        issLoadStatus()
        issLoadIfICombos()
        issAddHandlers()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' issSetupDA must run first because it creates dtTourney, which is read just below. The bowler
    ''' id is set even when no row is found, so a later save of a new tournament carries it.
    ''' </summary>
    Public Sub issLoadData(ByVal iTourneyID As Integer, ByVal iBowlerID As Integer)

        Try
            issSetupDA(iTourneyID)
            txtBowlerID.Text = iBowlerID
            If dtTourney.Rows.Count > 0 Then
                With dtTourney.Rows(0)
                    ' The days group is enabled only once a stored tournament exists, because days
                    ' are keyed by TournamentID.
                    GroupBox3.Enabled = True
                    txtTournamentID.Text = .Item("TournamentID")
                    txtName.Text = clsUtilities.nz(.Item("TournamentName"), "")
                    cboStatus.Text = clsUtilities.nz(.Item("Status"), "")
                    dtStart.Value = .Item("StartDate")
                    dtEnd.Value = .Item("EndDate")
                    txtAvg.Text = clsUtilities.nz(.Item("WantedAvg"), "0")
                    txtGamesPerSet.Text = clsUtilities.nz(.Item("GamesPerSet"), "0")
                    txtTeamName.Text = clsUtilities.nz(.Item("TeamName"), "")
                    txtMember1.Text = clsUtilities.nz(.Item("Member1"), "")
                    txtMember2.Text = clsUtilities.nz(.Item("Member2"), "")
                    txtMember3.Text = clsUtilities.nz(.Item("Member3"), "")
                    txtMember4.Text = clsUtilities.nz(.Item("Member4"), "")

                    ' Called after the assignments above because it reads both txtTournamentID and
                    ' txtGamesPerSet.
                    issLoadTourneyDays()
                End With
            End If
            ' The assignments above fire TextChanged on the tracked controls and set fDirty, so it
            ' is reset here to keep a freshly loaded form from asking to save.
            fDirty = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Reuses the loaded row when there is one, otherwise builds a new row from the same table so
    ''' that it has the adapter's column layout.
    ''' </summary>
    Public Sub issSaveData()

        Try
            Dim dr As DataRow
            Dim fNew As Boolean

            If dtTourney.Rows.Count > 0 Then
                dr = dtTourney.Rows(0)
                fNew = False
            Else
                dr = dtTourney.NewRow
                fNew = True
            End If

            dr.Item("BowlerID") = txtBowlerID.Text
            dr.Item("TournamentName") = txtName.Text
            dr.Item("Status") = clsUtilities.ez(cboStatus.Text, DBNull.Value)
            dr.Item("StartDate") = dtStart.Value
            dr.Item("EndDate") = dtEnd.Value
            dr.Item("WantedAvg") = clsUtilities.ez(txtAvg.Text, "0")
            dr.Item("GamesPerSet") = clsUtilities.ez(txtGamesPerSet.Text, "0")
            dr.Item("TeamName") = clsUtilities.ez(txtTeamName.Text, DBNull.Value)
            dr.Item("Member1") = clsUtilities.ez(txtMember1.Text, DBNull.Value)
            dr.Item("Member2") = clsUtilities.ez(txtMember2.Text, DBNull.Value)
            dr.Item("Member3") = clsUtilities.ez(txtMember3.Text, DBNull.Value)
            dr.Item("Member4") = clsUtilities.ez(txtMember4.Text, DBNull.Value)

            ' A row from NewRow is detached until added; without this Update would find no change
            ' and nothing would be inserted.
            If fNew Then
                dtTourney.Rows.Add(dr)
            End If

            ' Update runs InsertCommand for an added row or UpdateCommand for a modified one.
            ' After an insert, the RowUpdated handler writes the generated key into column 0 of
            ' the row.
            daTourney.Update(dtTourney)
            ' For a new tournament the key exists only after issGetAccessID has run inside Update,
            ' so it is read back here before issLoadTourneyDays queries by it.
            txtTournamentID.Text = dr.Item("TournamentID")
            issLoadTourneyDays()
            fDirty = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a fresh adapter for one tournament. The insert and update commands use positional ?
    ''' placeholders, which OLE DB binds by order rather than by name, so each Add must follow the
    ''' column order written in the SQL. The last argument of each parameter names the DataTable
    ''' column whose value is sent.
    ''' </summary>
    Public Sub issSetupDA(ByVal iTournamentID As Integer)

        Try
            daTourney = New OleDbDataAdapter()
            Dim cmSelect As New OleDb.OleDbCommand("SELECT * FROM tblTournaments WHERE TournamentID=" & iTournamentID, myApp.myCn)
            daTourney.SelectCommand = cmSelect

            Dim cmInsert As New OleDb.OleDbCommand("INSERT INTO tblTournaments (BowlerID, TournamentName, Status, Startdate, EndDate, WantedAvg, GamesPerSet, TeamName, Member1, Member2, Member3, Member4) VALUES (?,?,?,?,?,?,?,?,?,?,?,?)", myApp.myCn)
            With cmInsert.Parameters
                .Add(New OleDbParameter("@BowlerID", OleDbType.Integer, 4, "BowlerID"))
                .Add(New OleDbParameter("@TournamentName", OleDbType.Char, 50, "TournamentName"))
                .Add(New OleDbParameter("@Status", OleDbType.Char, 50, "Status"))
                .Add(New OleDbParameter("@StartDate", OleDbType.Date, 8, "StartDate"))
                .Add(New OleDbParameter("@EndDate", OleDbType.Date, 8, "EndDate"))
                .Add(New OleDbParameter("@WantedAvg", OleDbType.Double, 8, "WantedAvg"))
                .Add(New OleDbParameter("@GamesPerSet", OleDbType.Integer, 4, "GamesPerSet"))
                .Add(New OleDbParameter("@TeamName", OleDbType.Char, 50, "TeamName"))
                .Add(New OleDbParameter("@Member1", OleDbType.Char, 50, "Member1"))
                .Add(New OleDbParameter("@Member2", OleDbType.Char, 50, "Member2"))
                .Add(New OleDbParameter("@Member3", OleDbType.Char, 50, "Member3"))
                .Add(New OleDbParameter("@Member4", OleDbType.Char, 50, "Member4"))

            End With
            daTourney.InsertCommand = cmInsert

            Dim cmUpdate As New OleDb.OleDbCommand("UPDATE tblTournaments SET BowlerID=?,  TournamentName=?, Status=?, Startdate=?, EndDate=?, WantedAvg=?, GamesPerSet=?, TeamName=?, Member1=?, Member2=?, Member3=?, Member4 =? WHERE TournamentID=?", myApp.myCn)
            With cmUpdate.Parameters
                .Add(New OleDbParameter("@BowlerID", OleDbType.Integer, 4, "BowlerID"))
                .Add(New OleDbParameter("@TournamentName", OleDbType.Char, 50, "TournamentName"))
                .Add(New OleDbParameter("@Status", OleDbType.Char, 50, "Status"))
                .Add(New OleDbParameter("@StartDate", OleDbType.Date, 8, "StartDate"))
                .Add(New OleDbParameter("@EndDate", OleDbType.Date, 8, "EndDate"))
                .Add(New OleDbParameter("@WantedAvg", OleDbType.Double, 8, "WantedAvg"))
                .Add(New OleDbParameter("@GamesPerSet", OleDbType.Integer, 4, "GamesPerSet"))
                .Add(New OleDbParameter("@TeamName", OleDbType.Char, 50, "TeamName"))
                .Add(New OleDbParameter("@Member1", OleDbType.Char, 50, "Member1"))
                .Add(New OleDbParameter("@Member2", OleDbType.Char, 50, "Member2"))
                .Add(New OleDbParameter("@Member3", OleDbType.Char, 50, "Member3"))
                .Add(New OleDbParameter("@Member4", OleDbType.Char, 50, "Member4"))
                ' Added last because it fills the WHERE placeholder, which follows the twelve SET
                ' placeholders.
                .Add(New OleDbParameter("@TournamentID", OleDbType.Integer, 4, "TournamentID"))
            End With
            daTourney.UpdateCommand = cmUpdate

            Dim cmDelete As New OleDb.OleDbCommand("DELETE * FROM tblTournaments WHERE TournamentID=?", myApp.myCn)
            With cmDelete.Parameters
                .Add(New OleDbParameter("@TournamentID", OleDbType.Integer, 4, "TournamentID"))
                ' Uses the row's original key so that a delete targets the record as it was
                ' loaded.
                .Item("@TournamentID").SourceVersion = DataRowVersion.Original
            End With
            daTourney.DeleteCommand = cmDelete
            ' A new adapter is created on each call, so this handler is attached once per adapter
            ' and does not stack up on a single instance.
            AddHandler daTourney.RowUpdated, AddressOf issGetAccessID

            ' A new table replaces any earlier one. Fill opens the connection if it is closed and
            ' closes it again afterwards.
            dtTourney = New DataTable
            daTourney.Fill(dtTourney)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Public Sub issGetAccessID(ByVal sender As Object, ByVal e As OleDb.OleDbRowUpdatedEventArgs)

        Dim iAccessID As Integer = 0  'used to obtain primary key of inserted record
        If e.StatementType = StatementType.Insert Then
            Dim cmAccess As New OleDb.OleDbCommand("SELECT @@IDENTITY", myApp.myCn)
            iAccessID = CInt(cmAccess.ExecuteScalar())
            ' Assumes TournamentID is the first column of the SELECT * result, since the key is
            ' written by position.
            e.Row.Item(0) = iAccessID
        End If

    End Sub

    ''' <summary>
    ''' Covers every editable field on the record. The status combo uses SelectedValueChanged, and
    ''' the date pickers use TextChanged.
    ''' </summary>
    Public Sub issAddHandlers()
        AddHandler txtName.TextChanged, AddressOf issFormDirty
        AddHandler dtStart.TextChanged, AddressOf issFormDirty
        AddHandler dtEnd.TextChanged, AddressOf issFormDirty
        AddHandler txtTeamName.TextChanged, AddressOf issFormDirty
        AddHandler txtMember1.TextChanged, AddressOf issFormDirty
        AddHandler txtMember2.TextChanged, AddressOf issFormDirty
        AddHandler txtMember3.TextChanged, AddressOf issFormDirty
        AddHandler txtMember4.TextChanged, AddressOf issFormDirty
        AddHandler cboStatus.SelectedValueChanged, AddressOf issFormDirty
        AddHandler txtAvg.TextChanged, AddressOf issFormDirty
        AddHandler txtGamesPerSet.TextChanged, AddressOf issFormDirty
    End Sub

    Public Sub issFormDirty(ByVal sender As Object, ByVal e As System.EventArgs)
        fDirty = True
    End Sub

    ''' <summary>
    ''' Fixed choices; issLoadData assigns cboStatus.Text directly, so a stored value does not have
    ''' to be one of these.
    ''' </summary>
    Public Sub issLoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("Amateur")
        cboStatus.Items.Add("Professional")
        cboStatus.Items.Add("House")

    End Sub

    ''' <summary>
    ''' Rebuilds both columns and rows. The layout is Date, Series, one column per game, $$$, Weekly
    ''' Avg, Running Avg; with 3 games per set, index 0 is the date, 1 the series, 2 to 4 the games,
    ''' 5 the money, 6 the weekly average and 7 the running average. Other methods read SubItems(1)
    ''' as the series and SubItems(game + 1) as a game score.
    ''' </summary>
    Public Sub issLoadTourneyDays()

        Try
            Dim da As New OleDbDataAdapter("SELECT * FROM tblTournamentDays WHERE TournamentID=? ORDER BY PlayDate", myApp.myCn)
            ' txtTournamentID must hold a number; if it does not, the conversion throws and the
            ' Catch below shows the error.
            da.SelectCommand.Parameters.AddWithValue("@TournamentID", CInt(txtTournamentID.Text))
            Dim dt As New DataTable
            Dim dr As DataRow
            Dim iScore As Integer
            Dim iGame As Integer
            Dim iCount As Integer = 0
            Dim iTotalScore As Integer = 0
            Dim iHSeries As Integer = 0
            Dim iHGame As Integer = 0
            Dim dWon As Double = 0
            Dim iGamesPlayed As Integer = 0

            'setup the list view headers
            ListView1.Columns.Clear()
            ListView1.Columns.Add("Date", 100, HorizontalAlignment.Left)
            ListView1.Columns.Add("Series", 75, HorizontalAlignment.Left)
            For i As Integer = 1 To clsUtilities.ez(txtGamesPerSet.Text, "0")
                ListView1.Columns.Add("Game " & i, 75, HorizontalAlignment.Left)
            Next
            ListView1.Columns.Add("$$$", 75, HorizontalAlignment.Left)
            ListView1.Columns.Add("Weekly Avg", 75, HorizontalAlignment.Left)
            ListView1.Columns.Add("Running Avg", 75, HorizontalAlignment.Left)

            da.Fill(dt)
            ListView1.Items.Clear()
            'fill the listview

            For Each dr In dt.Rows
                Dim lvItem As ListViewItem
                lvItem = ListView1.Items.Add(Format(dr("PlayDate"), "Short Date"))
                iCount = 0
                ' A placeholder series goes in first so that game scores start at index 2; it is
                ' overwritten once the games are summed.
                lvItem.SubItems.Add(iCount)
                For iGame = 1 To clsUtilities.ez(txtGamesPerSet.Text, "0")
                    ' One lookup per game per day in tblGames, matching the day's TournamentDayID
                    ' and the game number.
                    iScore = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Score", "TournamentID=" & dr("TournamentDayID") & " AND GameNo=" & iGame, myApp.myCn), "0")
                    lvItem.SubItems.Add(iScore)

                    iCount = iCount + iScore
                    ' The high game and high series are tracked across all days, not per day.
                    If iScore > iHGame Then
                        iHGame = iScore
                    End If
                Next
                lvItem.SubItems(1).Text = iCount
                If iCount > iHSeries Then
                    iHSeries = iCount
                End If
                iTotalScore = iTotalScore + iCount
                ' Counts a full set of games for each day whether or not scores were entered. For
                ' example, day 1 with 180, 200 and 220 gives a series of 600 and a weekly average
                ' of 200.00; day 2 with 150, 160 and 170 gives 480, so the running average is 1080
                ' / 6 = 180.00.
                iGamesPlayed = iGamesPlayed + clsUtilities.ez(txtGamesPerSet.Text, 1)
                ' Net money is winnings minus costs: for example, 50 + 20 + 10 won minus 40 + 10 +
                ' 5 spent shows 25.
                dWon = dr("EntryFeeWon") + dr("BracketsWon") + dr("SidePotsWon")
                dWon = dWon - (dr("EntryFeeCost") + dr("BracketsCost") + dr("SidePotsCost"))
                lvItem.SubItems.Add(Format(dWon, "Currency"))
                lvItem.SubItems.Add(Format(clsUtilities.issSafeDivide(iCount, CDbl(txtGamesPerSet.Text)), "0.00"))
                lvItem.SubItems.Add(Format(clsUtilities.issSafeDivide(iTotalScore, iGamesPlayed), "0.00"))
                ' The Tag carries TournamentDayID so that edit, delete and the detail form can
                ' find the day.
                lvItem.Tag = dr("TournamentDayID")
            Next
            txtHighGame.Text = iHGame
            txtHighSeries.Text = iHSeries
            If iGamesPlayed > 0 Then
                ' CInt rounds the double quotient to the nearest whole number, so 1081 / 6 =
                ' 180.17 becomes 180; exact halves round to the even value.
                txtCurAvg.Text = CInt(iTotalScore / iGamesPlayed)
            Else
                txtCurAvg.Text = 0
            End If
            txtTotalPins.Text = iTotalScore

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Projects the average if the bowler scores iScore in every game of one more set. It adds
    ''' iScore times the games per set to the pins so far, and adds one set to the game count. With
    ''' 1080 pins over 6 games, a score of 200 and 3 games per set, the result is 1680 / 9 = 186.67,
    ''' shown as 187.
    ''' </summary>
    Public Sub issCalcIFI1(ByVal iScore As Integer)

        Dim iTotalGames As Integer
        Dim iTotalPins As Integer

        Try
            For Each lvItem As ListViewItem In ListView1.Items
                iTotalPins = iTotalPins + CInt(lvItem.SubItems(1).Text)
                iTotalGames = iTotalGames + CInt(clsUtilities.ez(txtGamesPerSet.Text, "0"))

            Next

            iTotalPins = iTotalPins + (iScore * CInt(clsUtilities.ez(txtGamesPerSet.Text, "0")))
            iTotalGames = iTotalGames + CInt(clsUtilities.ez(txtGamesPerSet.Text, 1))

            lblIfIAvg.Text = CInt(iTotalPins / iTotalGames)

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Works out what the next set needs to reach average iAvg. The required total is iAvg times
    ''' the games so far plus one set, minus the pins so far. With 1080 pins over 6 games, a target
    ''' of 190 and 3 games per set: 190 × 9 = 1710, so 630 pins are needed, and CInt(630 / 3) + 1 =
    ''' 211 per game.
    ''' </summary>
    Public Sub issCalcIfI2(ByVal iAvg As Integer)

        Dim iTotalGames As Integer
        Dim iTotalPins As Integer

        Try
            For Each lvItem As ListViewItem In ListView1.Items
                iTotalPins = iTotalPins + CInt(lvItem.SubItems(1).Text)
                iTotalGames = iTotalGames + CInt(clsUtilities.ez(txtGamesPerSet.Text, "0"))
            Next
            Dim iReq As Integer
            iReq = iAvg * (iTotalGames + CInt(clsUtilities.ez(txtGamesPerSet.Text, "0")))
            lblIfI1.Text = "You need to shoot a total of " & iReq - iTotalPins & " for the set"
            lblIfI2.Text = "You need to shoot a " & CInt((iReq - iTotalPins) / CInt(clsUtilities.ez(txtGamesPerSet.Text, 1))) + 1 & " each game"
            ' 300 is a perfect game, so the target can only be reached if the pins needed fit
            ' within the games per set times 300; in the example, 630 ≤ 900 says it is possible.
            If iReq - iTotalPins <= CInt(clsUtilities.ez(txtGamesPerSet.Text, "0")) * 300 Then
                lblIfI3.Text = "It's possible to achieve that average!"
            Else
                lblIfI3.Text = "It's NOT possible to achieve that average!"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Public Sub issLoadIfICombos()
        ' 1 to 300 covers every possible per-game score, for both the projected-score and the
        ' target-average choices.
        For i As Integer = 1 To 300
            cboIfI1.Items.Add(i)
            cboIfI2.Items.Add(i)
        Next
    End Sub

    ''' <summary>
    ''' Copies each ListView row into tblAvg of the typed dataset: the date text, the wanted
    ''' average, the day average (series divided by games per set) and the running average. With
    ''' series of 600 and 480 at 3 games, the rows are 200 / 200 and then 160 / 180. The filled
    ''' dataset becomes the data source of the WantedAverage report.
    ''' </summary>
    Public Sub issBuildAvgGraph()

        Try
            If ListView1.Items.Count > 0 Then
                Dim sollatraNew As New sollatraWantedAverage
                Dim iTotalScore As Integer
                Dim iTotalGames As Integer
                Dim drNew As DataRow
                Dim iCount As Integer = 0
                For Each lvItem As ListViewItem In ListView1.Items
                    drNew = sollatraNew.Tables("tblAvg").NewRow
                    drNew.Item("EventDate") = lvItem.Text
                    drNew.Item("WantedAvg") = clsUtilities.ez(txtAvg.Text, 200)
                    drNew.Item("DailyAvg") = CDbl(lvItem.SubItems(1).Text) / CInt(txtGamesPerSet.Text)
                    iTotalGames = iTotalGames + CInt(txtGamesPerSet.Text)
                    iTotalScore = iTotalScore + CDbl(lvItem.SubItems(1).Text)
                    drNew.Item("RunningAvg") = iTotalScore / iTotalGames
                    sollatraNew.Tables("tblAvg").Rows.Add(drNew)
                    iCount = iCount + 1
                Next

                Dim objWantedAvg As New WantedAverage
                objWantedAvg.SetDataSource(sollatraNew)

                CrystalReportViewer1.ReportSource = objWantedAvg
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one tblGames row per game number, averaging that game's column over all listed days.
    ''' With game 1 scored 180 and 150, GameAvg is 165. Game n is read from SubItems(n + 1) because
    ''' index 0 is the date and index 1 is the series.
    ''' </summary>
    Public Sub issBuildGameGraph()

        Try
            Dim iAvg As Integer
            Dim sollatraNew As New dsGameAvgh
            Dim drNew As DataRow
            Dim lvItem As ListViewItem
            Dim iGames As Integer = 0

            For iGame As Integer = 1 To CInt(txtGamesPerSet.Text)
                iAvg = 0
                iGames = 0
                For Each lvItem In ListView1.Items
                    iAvg = iAvg + lvItem.SubItems(iGame + 1).Text
                    iGames = iGames + 1
                Next
                iAvg = clsUtilities.issSafeDivide(iAvg, iGames)
                drNew = sollatraNew.Tables("tblGames").NewRow
                drNew.Item("GameAvg") = iAvg
                drNew.Item("GameNo") = iGame
                sollatraNew.Tables("tblGames").Rows.Add(drNew)
            Next

            Dim objGameAvg As New GameAverage
            objGameAvg.SetDataSource(sollatraNew)

            CrystalReportViewer1.ReportSource = objGameAvg

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

#Region " Control Handlers "

    ''' <summary>
    ''' Prompts only when fDirty is set. The close goes ahead whichever answer is given, because
    ''' e.Cancel is never set.
    ''' </summary>
    Private Sub frmTourneySetup_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If fDirty Then
            If MessageBox.Show("Save Changes?", "Save", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                issSaveData()
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub XpGradientPanel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles XpGradientPanel1.Paint
        ' Fills the panel with a diagonal gradient sized to the form and draws a border; the brush
        ' and pen are disposed after use.
        Dim g As Graphics = e.Graphics
        Dim myPen_Blue As New Pen(Color.CornflowerBlue, 1)
        Dim myRectangle As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)

        Dim BeigePurple As New Drawing2D.LinearGradientBrush(Me.DisplayRectangle, Color.AliceBlue, Color.CornflowerBlue, Drawing2D.LinearGradientMode.ForwardDiagonal)
        g.FillRectangle(BeigePurple, myRectangle)
        g.DrawRectangle(myPen_Blue, myRectangle)
        BeigePurple.Dispose()
        myPen_Blue.Dispose()
    End Sub

    ''' <summary>
    ''' A tournament name is required. After a save that produced a key, the days group is enabled
    ''' so days can be added to a tournament that was just created.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtName.Text <> "" Then
            issSaveData()

            If dtTourney IsNot Nothing AndAlso dtTourney.Rows.Count > 0 AndAlso Not IsDBNull(dtTourney.Rows(0).Item("TournamentID")) Then
                GroupBox3.Enabled = True
            End If
        Else
            MessageBox.Show("Tournament Name required")
        End If
    End Sub

    ''' <summary>
    ''' Opens the day editor with 0 as the day id, together with this tournament, bowler and games
    ''' per set. The editor is modal, so the list reloads only after it closes.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As New frmTourney
        frm.issLoadData(0, txtTournamentID.Text, txtBowlerID.Text, clsUtilities.ez(txtGamesPerSet.Text, "0"))
        frm.ShowDialog()

        issLoadTourneyDays()
    End Sub

    ''' <summary>
    ''' The selected item's Tag supplies the TournamentDayID of the day to edit.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim frm As New frmTourney

            frm.issLoadData(CInt(ListView1.SelectedItems(0).Tag), txtTournamentID.Text, txtBowlerID.Text, clsUtilities.ez(txtGamesPerSet.Text, "0"))
            frm.ShowDialog()
            issLoadTourneyDays()
        End If
    End Sub

    ''' <summary>
    ''' The shared connection is opened explicitly because ExecuteNonQuery needs an open connection,
    ''' unlike the adapter calls; Finally closes it again even if the delete fails.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim cmDelete As New OleDbCommand("DELETE FROM tblTournamentDays WHERE TournamentDayID=?", myApp.myCn)
            cmDelete.Parameters.AddWithValue("@TournamentDayID", ListView1.SelectedItems(0).Tag)
            myApp.myCn.Open()
            Try
                cmDelete.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            Finally
                myApp.myCn.Close()
            End Try

            issLoadTourneyDays()
        End If
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub

    ''' <summary>
    ''' Three handlers feed the same calculation so that picking from the list and typing both
    ''' update the projection.
    ''' </summary>
    Private Sub cboIfI1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIfI1.SelectedIndexChanged
        issCalcIFI1(CInt(cboIfI1.Text))
    End Sub

    Private Sub cboIfI1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIfI1.SelectedValueChanged
        issCalcIFI1(CInt(cboIfI1.Text))
    End Sub

    ''' <summary>
    ''' Typed text may not be a number yet, so the calculation runs only when IsNumeric accepts it.
    ''' </summary>
    Private Sub cboIfI1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIfI1.TextChanged
        If IsNumeric(cboIfI1.Text) Then
            issCalcIFI1(CInt(cboIfI1.Text))
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as cboIfI1, but it drives the target-average calculation.
    ''' </summary>
    Private Sub cboIfI2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIfI2.SelectedIndexChanged
        issCalcIfI2(CInt(cboIfI2.Text))
    End Sub

    Private Sub cboIfI2_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIfI2.SelectedValueChanged
        issCalcIfI2(CInt(cboIfI2.Text))
    End Sub

    ''' <summary>
    ''' The IsNumeric guard keeps partial or non-numeric typing from reaching the CInt conversion.
    ''' </summary>
    Private Sub cboIfI2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIfI2.TextChanged
        If IsNumeric(cboIfI2.Text) Then
            issCalcIfI2(CInt(cboIfI2.Text))
        End If
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to the value it already holds raises no event, so when the index is
    ''' already 0 the handler is called directly; otherwise the assignment raises it.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If ListView1.Items.Count > 0 Then
            If cboGraph.SelectedIndex = 0 Then
                cboGraph_SelectedIndexChanged(cboGraph, EventArgs.Empty)
            Else
                cboGraph.SelectedIndex = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' The graph is chosen by the item text; any other text leaves the viewer's current report
    ''' unchanged.
    ''' </summary>
    Private Sub cboGraph_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGraph.SelectedIndexChanged
        Try
            Select Case cboGraph.Text
                Case "Goal - Avg - Game Avg - Running Avg's"
                    issBuildAvgGraph()
                Case "Game Averages"
                    issBuildGameGraph()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            issPrintLeagueStats()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes Report.htm to the application folder, replacing any earlier file. It lists the
    ''' tournament fields, then a table that mirrors ListView1's headers and rows, and opens the
    ''' file through issLaunchWebPage.
    ''' </summary>
    Public Sub issPrintLeagueStats()

        Try
            Dim sw As New StreamWriter(Application.StartupPath & "\Report.htm")

            With sw
                .WriteLine("<html>")
                .WriteLine("<head>")
                .WriteLine("<meta http-equiv= Content-Type  content= text/html; charset=iso-8859-1 >")
                .WriteLine("<meta name= Author  content= John Doe >")
                .WriteLine("<meta name= GENERATOR  content= Mirevan 2008 [Jane Roe] Reports >")
                .WriteLine("<title>Mirevan 2008 Tournament Report</title>")
                .WriteLine("</head>")
                .WriteLine("<body text=#000000 bgcolor=#FFFFFF link=#66FFFF vlink=#0000FF alink=#0000FF>")
                .WriteLine("<center><b><font size=+4 color= #000000 >" & txtName.Text & "</font></b></center>")
                .WriteLine("<center><table border= 0 cellspacing= 25 >")
                .WriteLine("<tr><td>")

                .WriteLine("<center><font size=+2 color= #000000 >Tournament Information</font>")
                .WriteLine("<br>Tournament Name: <font color= #000000 >" & txtName.Text & "</font>")
                .WriteLine("<br>Tournament Status: <font color= #000000 >" & cboStatus.Text & "</font>")
                .WriteLine("<br>Wanted Average: <font color= #000000 >" & txtAvg.Text & "</font>")
                .WriteLine("<br>Start Date: <font color= #000000 >" & dtStart.Text & "</font>")
                .WriteLine("<br>End Date: <font color= #000000 >" & dtEnd.Text & "</font>")
                .WriteLine("<br>Tournament Average: <font color= #000000 >" & txtCurAvg.Text & "</font>")
                .WriteLine("<br>Total Pins: <font color= #000000 >" & txtTotalPins.Text & "</font>")

                .WriteLine("<br>Team Name: <font color= #000000 >" & txtTeamName.Text & "</font>")
                .WriteLine("<br>Team Members: <font color= #000000 >" & txtMember1.Text & "</font>")
                .WriteLine("<br><font color= #000000 >" & txtMember2.Text & "</font>")
                .WriteLine("<br><font color= #000000 >" & txtMember3.Text & "</font>")
                .WriteLine("<br><font color= #000000 >" & txtMember4.Text & "</font>")

                .WriteLine("</td>")
                .WriteLine("<td></table>")

                .WriteLine()
                .WriteLine("<P>")
                .WriteLine("<P><TABLE BORDER=1>")

                ' write the listview column headers
                .Write("<TR>")
                Dim clHeader As ColumnHeader
                For Each clHeader In ListView1.Columns
                    .Write("<TH ALIGN=LEFT>")
                    .Write(clHeader.Text & "  ")
                    .Write("</TH>")
                Next
                .WriteLine("</TR>")

                Dim siItem As ListViewItem
                For Each siItem In ListView1.Items
                    .Write("<TR>")
                    For Each clHeader In ListView1.Columns
                        .Write("<TD><TT>")
                        ' Reads each cell by column index; this works because issLoadTourneyDays
                        ' gives every item exactly one subitem per column.
                        .Write(siItem.SubItems(clHeader.Index).Text & "  ")
                        .Write("</TT></TD>")
                    Next
                    .WriteLine("</TR>")
                Next

                .WriteLine("</TABLE>")
                .WriteLine("</Table>")

                .WriteLine("<p></p><br><center><font size=-2>This Report Was Processed by Mirevan Software. Copyrighted")
                .WriteLine("<br>For More Information Visit <a href= http://www.bowlsoftware.example >Mirevan</a></font></center>")

                .WriteLine("</body>")
                .WriteLine("</html>")

            End With

            ' Closing flushes the writer, so the file is complete before it is opened.
            sw.Close()

            clsUtilities.issLaunchWebPage(Application.StartupPath & "\Report.htm")
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Activating an item, by double-click or Enter, runs the same path as the Edit button.
    ''' </summary>
    Private Sub ListView1_ItemActivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.ItemActivate
        btnEdit.PerformClick()

    End Sub

    ''' <summary>
    ''' Clamps the wanted average to 0–300. Assigning Text raises this handler again, and on that
    ''' pass the value is already in range.
    ''' </summary>
    Private Sub txtAvg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAvg.TextChanged
        If IsNumeric(txtAvg.Text) Then
            If CInt(txtAvg.Text) > 300 Then
                txtAvg.Text = 300
            End If
            If CInt(txtAvg.Text) < 0 Then
                txtAvg.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Zeros are passed for the two middle arguments, and the tournament id goes last.
    ''' </summary>
    Private Sub btnMissedSpares_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMissedSpares.Click
        issPrintMissedSpares(txtBowlerID.Text, 0, 0, txtTournamentID.Text)

    End Sub

    ''' <summary>
    ''' Shows the selection dialog modally. Mode 1 is a date range, 2 a lane condition and 3 both,
    ''' and the tournament id is passed with a "t" prefix. Nothing prints if the dialog set fCancel.
    ''' </summary>
    Private Sub btnAllScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllScores.Click
        Try
            Dim frmP As New frmPrintSelect
            frmP.issLoadReportSelection(frmPrintSelect.iReport.AllGames)
            frmP.ShowDialog()

            If frmP.fCancel = False Then
                If frmP.rbDateRange.Checked Then
                    issPrintAllScores(txtBowlerID.Text, 1, frmP.dtFrom.Value, frmP.dtTo.Value, "", 0, "t" & txtTournamentID.Text)
                ElseIf frmP.rbLC.Checked Then
                    issPrintAllScores(txtBowlerID.Text, 2, CDate(Nothing), CDate(Nothing), frmP.cboLaneCondition.Text, frmP.cboLaneCondition.SelectedValue, "t" & txtTournamentID.Text)
                Else
                    issPrintAllScores(txtBowlerID.Text, 3, frmP.dtFrom.Value, frmP.dtTo.Value, frmP.cboLaneCondition.Text, frmP.cboLaneCondition.SelectedValue, "t" & txtTournamentID.Text)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
#End Region
End Class
