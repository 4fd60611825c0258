' Edits one league's record for a bowler and shows the league's play days with per-game scores,
' series, money and averages. issSetupDA builds a parameterized adapter and fills dtLeague for one
' league id. issLoadData copies row 0 into the controls, and issSaveData writes them back into
' that row or a new one; the adapter's RowUpdated handler then reads back the new identity.
' ListView1, filled by issLoadLeagueDays, is the shared source for the what-if calculators, both
' chart builders and the HTML report, which read the Series column at sub-item 1 and game scores
' from sub-item 2 on. fProc stops combo handlers from reacting while data loads, and fDirty and
' fSaveFailed drive the save prompt on close.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D


Public Class frmLeagueSetup
    ''' <summary>
    ''' Rebuilt by every issSetupDA call. Its commands bind parameters by position to the ? markers,
    ''' so the order in which parameters are added must match the SQL.
    ''' </summary>
    Dim daLeague As OleDbDataAdapter
    ''' <summary>
    ''' Holds the rows selected for one league id. Only row 0 is ever read or written.
    ''' </summary>
    Dim dtLeague As DataTable
    ''' <summary>
    ''' Set by every handler attached in issAddHandlers. It is cleared only at the end of
    ''' issLoadData, after the controls have been filled.
    ''' </summary>
    Dim fDirty As Boolean = False
    ''' <summary>
    ''' True while lists or fields are filled from code, so that cboCenter_SelectedValueChanged does
    ''' not open the new-center dialog for those programmatic changes.
    ''' </summary>
    Dim fProc As Boolean = False
    ''' <summary>
    ''' Set when the last call to issSaveData did not complete.
    ''' </summary>
    Dim fSaveFailed As Boolean = False

    ''' <summary>
    ''' The lists are filled before issAddHandlers runs, so loading them does not mark the form
    ''' dirty.
    ''' </summary>
    Sub New()
        InitializeComponent()
        Call issLoadCenters()
        Call issLoadStatus()
        Call issLoadIfICombos()
        Call issAddHandlers()
    End Sub
    ''' <summary>
    ''' Loads the league into the controls. If no row matches, the fields keep their designer values
    ''' and only the games-per-set box is enabled, so the number of games can be chosen before the
    ''' first save.
    ''' </summary>
    Public Sub issLoadData(ByVal iLeagueID As Integer, ByVal iBowlerID As Integer)

        Try
            fProc = True
            Call issSetupDA(iLeagueID)
            txtBowlerID.Text = CStr(iBowlerID)
            If dtLeague.Rows.Count > 0 Then
                With dtLeague.Rows(0)
                    GroupBox3.Enabled = True
                    txtLeagueID.Text = CStr(.Item("LeagueID"))
                    txtName.Text = clsUtilities.nz(.Item("LeagueName"), "")
                    cboCenter.SelectedValue = CInt(clsUtilities.nz(.Item("HouseID"), CStr(0)))
                    cboStatus.Text = clsUtilities.nz(.Item("Status"), "")
                    dtStart.Value = CDate(clsUtilities.nz(.Item("StartDate"), "1/1/08"))
                    dtEnd.Value = CDate(clsUtilities.nz(.Item("EndDate"), "1/1/08"))
                    txtAvg.Text = clsUtilities.nz(.Item("WantedAvg"), "0")
                    txtTeamName.Text = clsUtilities.nz(.Item("TeamName"), "")
                    txtMember1.Text = clsUtilities.nz(.Item("Member1"), "")
                    txtMember2.Text = clsUtilities.nz(.Item("Member2"), "")
                    txtMember3.Text = clsUtilities.nz(.Item("Member3"), "")
                    txtMember4.Text = clsUtilities.nz(.Item("Member4"), "")
                    txtGames.Text = clsUtilities.nz(.Item("GamesPerSet"), CStr(3))
                    ' Runs after txtLeagueID and txtGames are set, because the list query uses the
                    ' league id and the number of game columns comes from games per set.
                    Call issLoadLeagueDays()

                    ' Games per set is locked once the league exists, since the list columns and
                    ' every calculation divide or loop by it.
                    txtGames.Enabled = False

                End With
            Else

                txtGames.Enabled = True
            End If
            ' Cleared last because filling the text boxes above raised TextChanged and set fDirty.
            fDirty = False
            fProc = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the controls into row 0, or into a new row that is added only after all its fields
    ''' are set. The adapter then sends an INSERT for the added row or an UPDATE for the modified
    ''' one. Callers check fSaveFailed right after the call.
    ''' </summary>
    Public Sub issSaveData()
        Dim r As DataRow
        Dim fNewRecord As Boolean
        ' Reset first so the flag reports only this call's outcome.
        fSaveFailed = False
        Try
            If dtLeague.Rows.Count > 0 Then
                r = dtLeague.Rows(0)
                fNewRecord = False
            Else
                r = dtLeague.NewRow
                fNewRecord = True
            End If

            'Save Data
            r.Item("BowlerID") = txtBowlerID.Text
            r.Item("HouseID") = cboCenter.SelectedValue
            r.Item("LeagueName") = txtName.Text
            r.Item("Status") = clsUtilities.ez(cboStatus.Text, DBNull.Value)
            r.Item("StartDate") = dtStart.Value
            r.Item("EndDate") = dtEnd.Value
            r.Item("WantedAvg") = clsUtilities.ez(txtAvg.Text, "0")
            r.Item("TeamName") = clsUtilities.ez(txtTeamName.Text, DBNull.Value)
            r.Item("Member1") = clsUtilities.ez(txtMember1.Text, DBNull.Value)
            r.Item("Member2") = clsUtilities.ez(txtMember2.Text, DBNull.Value)
            r.Item("Member3") = clsUtilities.ez(txtMember3.Text, DBNull.Value)
            r.Item("Member4") = clsUtilities.ez(txtMember4.Text, DBNull.Value)
            r.Item("GamesPerSet") = clsUtilities.ez(txtGames.Text, 3)

            If fNewRecord Then
                dtLeague.Rows.Add(r)
            End If
            ' For an inserted row, issGetAccessID runs inside this call and stores the new
            ' LeagueID in the row before the next line reads it.
            daLeague.Update(dtLeague)
            ' Shows the key in txtLeagueID, which the play-day buttons and issLoadLeagueDays read
            ' as the league id.
            txtLeagueID.Text = CStr(r.Item("LeagueID"))
        Catch ex As Exception
            fSaveFailed = True
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Creates the select, insert, update and delete commands on the shared connection, then fills
    ''' a fresh dtLeague. The fourth OleDbParameter argument names the DataRow column that each
    ''' parameter's value is copied from during Update.
    ''' </summary>
    Public Sub issSetupDA(ByVal iLeagueID As Integer)
        Dim cmd As OleDbCommand
        Try
            daLeague = New OleDbDataAdapter

            cmd = New OleDbCommand("SELECT * FROM tblLeagues WHERE LeagueID=?", myApp.myCn)
            ' The select takes the value directly; the other commands take their values from the
            ' row being updated.
            cmd.Parameters.Add("@LeagueID", OleDbType.Integer).Value = iLeagueID
            daLeague.SelectCommand = cmd

            cmd = New OleDbCommand("INSERT INTO tblLeagues (BowlerID, HouseID, LeagueName, Status, Startdate, EndDate, WantedAvg, GamesPerSet, TeamName, Member1, Member2, Member3, Member4) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?)", myApp.myCn)
            With cmd.Parameters
                .Add(New OleDbParameter("@BowlerID", OleDbType.Integer, 4, "BowlerID"))
                .Add(New OleDbParameter("@HouseID", OleDbType.Integer, 4, "HouseID"))
                .Add(New OleDbParameter("@LeagueName", OleDbType.Char, 50, "LeagueName"))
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
            daLeague.InsertCommand = cmd

            cmd = New OleDbCommand("UPDATE tblLeagues SET BowlerID=?, HouseID=?, LeagueName=?, Status=?, Startdate=?, EndDate=?, WantedAvg=?, GamesPerSet=?, TeamName=?, Member1=?, Member2=?, Member3=?, Member4 =? WHERE LeagueID=?", myApp.myCn)
            With cmd.Parameters
                .Add(New OleDbParameter("@BowlerID", OleDbType.Integer, 4, "BowlerID"))
                .Add(New OleDbParameter("@HouseID", OleDbType.Integer, 4, "HouseID"))
                .Add(New OleDbParameter("@LeagueName", OleDbType.Char, 50, "LeagueName"))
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
                ' LeagueID is added last because its ? sits in the WHERE clause, after the
                ' thirteen SET markers.
                .Add(New OleDbParameter("@LeagueID", OleDbType.Integer, 4, "LeagueID"))
            End With
            daLeague.UpdateCommand = cmd

            cmd = New OleDbCommand("DELETE * FROM tblLEagues WHERE LeagueID=?", myApp.myCn)
            With cmd.Parameters
                .Add(New OleDbParameter("@LeagueID", OleDbType.Integer, 4, "LeagueID"))
                ' Uses the key as first loaded, so a delete targets the stored row even if the
                ' in-memory value changed.
                .Item("@LeagueID").SourceVersion = DataRowVersion.Original
            End With
            daLeague.DeleteCommand = cmd

            'Get the IdentityField
            AddHandler daLeague.RowUpdated, AddressOf issGetAccessID

            dtLeague = New DataTable
            daLeague.Fill(dtLeague)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Runs after each row the adapter sends. For inserts it asks the same connection for the last
    ''' autonumber it generated, while the adapter still has that connection open for the update.
    ''' </summary>
    Public Sub issGetAccessID(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs)
        Dim cmd As OleDbCommand
        Dim iID As Integer = 0
        'Check for insert
        If e.StatementType = StatementType.Insert Then
            'Get identity
            cmd = New OleDbCommand("SELECT @@IDENTITY", myApp.myCn)
            ' The id is written into column 0, which relies on LeagueID being the first column
            ' returned by SELECT *.
            iID = CInt(cmd.ExecuteScalar)
            'put identity into datatable
            e.Row(0) = iID
        End If
    End Sub
    ''' <summary>
    ''' txtGames is not in this list, so changing games per set does not by itself mark the form
    ''' dirty.
    ''' </summary>
    Public Sub issAddHandlers()
        AddHandler txtName.TextChanged, AddressOf issFormDirty
        AddHandler cboCenter.SelectedValueChanged, AddressOf issFormDirty
        AddHandler dtStart.TextChanged, AddressOf issFormDirty
        AddHandler dtEnd.TextChanged, AddressOf issFormDirty
        AddHandler txtTeamName.TextChanged, AddressOf issFormDirty
        AddHandler txtMember1.TextChanged, AddressOf issFormDirty
        AddHandler txtMember2.TextChanged, AddressOf issFormDirty
        AddHandler txtMember3.TextChanged, AddressOf issFormDirty
        AddHandler txtMember4.TextChanged, AddressOf issFormDirty
        AddHandler cboStatus.SelectedValueChanged, AddressOf issFormDirty
        AddHandler txtAvg.TextChanged, AddressOf issFormDirty
    End Sub
    Public Sub issFormDirty(ByVal sender As Object, ByVal e As System.EventArgs)
        fDirty = True
    End Sub
    ''' <summary>
    ''' The chosen text is stored as-is in the Status column by issSaveData.
    ''' </summary>
    Public Sub issLoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("Amateur")
        cboStatus.Items.Add("Professional")
        cboStatus.Items.Add("House")
    End Sub
    ''' <summary>
    ''' Rebuilds ListView1 with the columns Date, Series, Game 1 to N, $$$, Weekly Avg and Running
    ''' Avg, one row per play day in PlayDate order, and updates the high game, high series, average
    ''' and total pins boxes. Example with 3 games: a day of 180, 200 and 220 gives series 600 and
    ''' weekly 200.00; a next day of 540 gives running 1140/6 = 190.00.
    ''' </summary>
    Public Sub issLoadLeagueDays()
        Try
            Dim da As OleDbDataAdapter
            Dim row As DataRow
            Dim dtTemp As DataTable
            Dim dTot As Double
            Dim iScore As Integer, iTotal As Integer, iSeries As Integer
            Dim iCountGames As Integer
            Dim iHighGame As Integer
            Dim iHighSeries As Integer
            Dim lvi As ListViewItem
            da = New OleDbDataAdapter("SELECT * FROM tblLeagueDays WHERE LeagueID=? ORDER BY PlayDate", myApp.myCn)
            da.SelectCommand.Parameters.Add("@LeagueID", OleDbType.Integer).Value = Me.txtLeagueID.Text
            dtTemp = New DataTable
            iCountGames = 0
            iHighSeries = 0
            dTot = 0
            da.Fill(dtTemp)

            ListView1.Columns.Clear()
            ListView1.Columns.Add("Date", 75, HorizontalAlignment.Left)
            ListView1.Columns.Add("Series", 75, HorizontalAlignment.Left)
            'Add Games to Columns
            Dim ix As Integer, t As Integer
            ' The loop bound here and at the per-day loop is taken from txtGames, so the number of
            ' game columns matches games per set.
            For ix = 1 To CInt(clsUtilities.ez(txtGames.Text, "0"))
                ListView1.Columns.Add("Game " & CStr(ix), 75, HorizontalAlignment.Left)
            Next ix
            ListView1.Columns.Add("$$$", 75, HorizontalAlignment.Left)
            ListView1.Columns.Add("Weekly Avg", 100, HorizontalAlignment.Left)
            ListView1.Columns.Add("Running Avg", 100, HorizontalAlignment.Left)


            ListView1.Items.Clear()
            For Each row In dtTemp.Rows
                lvi = ListView1.Items.Add(Format(row.Item("PlayDate"), "Short Date"))
                iSeries = 0
                ' A placeholder is added so the game scores land at sub-items 2 and beyond. It is
                ' overwritten with the real series once the games are summed.
                lvi.SubItems.Add(CStr(iSeries))
                For ix = 1 To CInt(clsUtilities.ez(txtGames.Text, "0"))
                    ' Runs one lookup per game per day, keyed on the day's LeagueDayID and the
                    ' game number.
                    t = CInt(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Score", "LeagueID=" & row.Item("LeagueDayID") & " AND GameNo=" & ix, myApp.myCn), "0"))
                    lvi.SubItems.Add(CStr(t))
                    iSeries += t
                    ' iHighGame starts at the Integer default of 0, so an all-zero league reports
                    ' 0.
                    If t > iHighGame Then
                        iHighGame = t
                    End If
                Next ix
                lvi.SubItems(1).Text = CStr(iSeries)
                If iSeries > iHighSeries Then
                    iHighSeries = iSeries
                End If
                iTotal += iSeries
                ' Each day counts as a full set of games toward the running average, whatever
                ' scores were found.
                iCountGames += clsUtilities.ez(txtGames.Text, 1)
                ' Net money for the day is winnings minus costs. Example: won 20+10+5 and paid
                ' 15+10+5 gives $5.00.
                dTot = row.Item("EntryFeeWon") + row.Item("BracketsWon") + row.Item("SidePotsWon")
                dTot -= row.Item("EntryFeeCost") + row.Item("BracketsCost") + row.Item("SidePotsCost")
                lvi.SubItems.Add(Format(dTot, "Currency"))
                lvi.SubItems.Add(Format(clsUtilities.issSafeDivide(iSeries, CDbl(txtGames.Text)), "0.00"))
                lvi.SubItems.Add(Format(clsUtilities.issSafeDivide(iTotal, iCountGames), "0.00"))
                ' The LeagueDayID is kept on the item so the edit and delete buttons can find the
                ' stored day.
                lvi.Tag = row.Item("LeagueDayID")
            Next
            txtHighGame.Text = CStr(iHighGame)
            txtHighSeries.Text = CStr(iHighSeries)
            If iCountGames > 0 Then
                ' CInt rounds to the nearest whole pin, with .5 going to the even neighbour.
                ' Example: 1141/6 = 190.17 gives 190.
                txtCurAvg.Text = CStr(CInt(iTotal / iCountGames))
            Else
                txtCurAvg.Text = CStr(0)
            End If
            txtTotalPins.Text = CStr(iTotal)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Binds cboCenter to all houses plus one extra last row, HouseID -1, whose selection opens the
    ''' new-center dialog. fProc is raised because setting DataSource changes SelectedValue.
    ''' </summary>
    Public Sub issLoadCenters()
        Try
            Dim da As OleDbDataAdapter
            Dim r As DataRow
            Dim dt As DataTable
            da = New OleDbDataAdapter("SELECT HouseID, HouseName FROM tblHouses", myApp.myCn)
            dt = New DataTable
            fProc = True
            da.Fill(dt)
            r = dt.NewRow()
            r.Item(0) = -1
            r.Item(1) = "{NEW BOWLING CENTER}"
            dt.Rows.Add(r)

            cboCenter.DataSource = dt
            cboCenter.DisplayMember = "HouseName"
            cboCenter.ValueMember = "HouseID"
            fProc = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the average that would result if every game of one more set were iScore. Example: two
    ''' days of 600 and 540 with 3 games gives 1140 over 6; a 210 set adds 630, so 1770/9 = 196.67,
    ''' shown as 197.
    ''' </summary>
    Public Sub issCalcIFI1(ByVal iScore As Integer)
        Try
            Dim iTotal As Integer, iMyTotal As Integer
            For Each l As ListViewItem In ListView1.Items
                iMyTotal += CInt(l.SubItems(1).Text)
                iTotal += CInt(txtGames.Text)
            Next
            ' The projection is only computed when games per set is numeric; otherwise the label
            ' keeps its previous text.
            If IsNumeric(txtGames.Text) Then
                iMyTotal += iScore * CInt(CInt(txtGames.Text))
                iTotal += CInt(txtGames.Text)
                lblIfIAvg.Text = CStr(CInt(iMyTotal / iTotal))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the set total and per-game score needed for the overall average to reach iAvg after
    ''' one more set. Example: 1140 over 6 games with a target of 200 gives 200*9 = 1800, so 660 for
    ''' the set and CInt(660/3)+1 = 221 per game.
    ''' </summary>
    Public Sub issCalcIfI2(ByVal iAvg As Integer)
        Try
            Dim iTotalgames As Integer, iMyTotal As Integer, iNed As Integer
            For Each l As ListViewItem In ListView1.Items
                iMyTotal += CInt(l.SubItems(1).Text)
                If IsNumeric(txtGames.Text) Then
                    iTotalgames += CInt(txtGames.Text)
                End If
            Next
            If IsNumeric(txtGames.Text) Then
                iNed = iAvg * (iTotalgames + CInt(txtGames.Text))
                lblIfI1.Text = "You need to shoot a total of " & CStr(iNed - iMyTotal) & " for the set"
                lblIfI2.Text = "You need to shoot a " & CStr(CInt((iNed - iMyTotal) / CInt(txtGames.Text)) + 1) & " each game"
                ' The goal is reported possible only if the needed set total fits within a perfect
                ' 300 in every game.
                If iNed - iMyTotal <= CInt(txtGames.Text) * 300 Then
                    lblIfI3.Text = "It's possible to achieve that average!"
                Else
                    lblIfI3.Text = "It's NOT possible to achieve that average!"
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Offers 1 to 300, the range of a single game score.
    ''' </summary>
    Public Sub issLoadIfICombos()
        For i As Integer = 1 To 300
            Me.cboIfI1.Items.Add(i)
            Me.cboIfI2.Items.Add(i)
        Next
    End Sub
    ''' <summary>
    ''' Builds the goal and average chart from the list rows, one row in tblAvg per play day.
    ''' Nothing is shown when the list is empty.
    ''' </summary>
    Public Sub issBuildAvgGraph()

        Try
            If ListView1.Items.Count > 0 Then
                Dim ds_Avg As sollatraWantedAverage
                Dim iCounter As Integer = 0
                Dim iGameCount, iRunTot As Integer
                ds_Avg = New sollatraWantedAverage
                Dim myReport As WantedAverage
                Dim r As DataRow
                For Each l As ListViewItem In ListView1.Items
                    r = ds_Avg.Tables("tblAvg").NewRow
                    ' The list's short-date text is parsed and written back in month/day/year form
                    ' for the chart.
                    r.Item("EventDate") = Format(CDate(l.Text), "MM/dd/yyyy")
                    r.Item("WantedAvg") = clsUtilities.ez(txtAvg.Text, 200)
                    ' The daily average is the series divided by games per set. The running
                    ' average uses the cumulative pins and games up to that day.
                    r.Item("DailyAvg") = CDbl(l.SubItems(1).Text) / CInt(txtGames.Text)
                    iGameCount += CInt(txtGames.Text)
                    iRunTot += CDbl(l.SubItems(1).Text)
                    r.Item("RunningAvg") = CDbl(iRunTot / iGameCount)
                    Call ds_Avg.Tables("tblAvg").Rows.Add(r)
                    iCounter += 1
                Next
                myReport = New WantedAverage
                myReport.SetDataSource(ds_Avg)
                Me.CrystalReportViewer1.ReportSource = myReport
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Builds one chart row per game number, holding that game's average across all listed days.
    ''' Example: game 1 scores of 180 and 200 give 190.
    ''' </summary>
    Public Sub issBuildGameGraph()
        Try
            Dim iAvg As Integer
            Dim ds_Avg As dsGameAvgh
            Dim r As DataRow, iGames As Integer
            iGames = 0
            ds_Avg = New dsGameAvgh
            For i As Integer = 1 To CInt(txtGames.Text)
                iAvg = 0
                iGames = 0
                For Each l As ListViewItem In ListView1.Items
                    ' Game i is read from sub-item i+1, because sub-items 0 and 1 hold the date
                    ' and the series.
                    iAvg += CDbl(l.SubItems(i + 1).Text)
                    iGames += 1
                Next
                ' With no days listed, iGames is 0 and the division goes through issSafeDivide.
                iAvg = CInt(clsUtilities.issSafeDivide(iAvg, iGames))

                r = ds_Avg.Tables("tblGames").NewRow
                r.Item("GameAvg") = iAvg
                r.Item("GameNo") = i
                Call ds_Avg.Tables("tblGames").Rows.Add(r)
            Next
            Dim myReport As GameAverage
            myReport = New GameAverage
            myReport.SetDataSource(ds_Avg)
            Me.CrystalReportViewer1.ReportSource = myReport
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Answering No discards the changes. The close goes ahead unless the save fails.
    ''' </summary>
    Private Sub frmLeagueSetup_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' fSaveFailed is read immediately after the save, so only this save's outcome decides
        ' whether closing is cancelled.
        If fDirty Then
            If MessageBox.Show("Save Changes?", "Save", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Call issSaveData()
                If fSaveFailed Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The pen and brush are disposed here because they are GDI objects created on every paint.
    ''' </summary>
    Private Sub XpGradientPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles XpGradientPanel1.Paint
        Dim g As Graphics = e.Graphics
        Dim p As Pen = New Pen(Color.CornflowerBlue, 1)
        Dim r As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
        Dim br As LinearGradientBrush = New LinearGradientBrush(Me.DisplayRectangle, Color.AliceBlue, Color.CornflowerBlue, LinearGradientMode.ForwardDiagonal)

        g.FillRectangle(br, r)
        g.DrawRectangle(p, r)
        p.Dispose()
        br.Dispose()
    End Sub
    ''' <summary>
    ''' A league name is required before saving.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtName.Text <> "" Then
            Call issSaveData()
            If Not fSaveFailed Then
                ' GroupBox3 is enabled only after a successful save, matching issLoadData, which
                ' enables it only when a league row exists.
                GroupBox3.Enabled = True
            End If
        Else
            MessageBox.Show("League Name Required")
        End If

    End Sub
    ''' <summary>
    ''' Opens frmLeague for a new play day, passing 0 where the edit button passes a LeagueDayID.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As frmLeague
        frm = New frmLeague
        frm.issLoadData(0, CInt(txtLeagueID.Text), CInt(txtBowlerID.Text), CInt(cboCenter.SelectedValue), CInt(txtGames.Text))
        ' Suggests a date one week past the league's latest PlayDate. Today's date is passed as
        ' the alternative value.
        frm.dtLeagueDate.Value = CDate(clsUtilities.nz(clsUtilities.issDlookup("tblLeagueDays", "Max(PlayDate)", "LeagueID=" & txtLeagueID.Text, myApp.myCn), CStr(Now.Date))).AddDays(7)
        frm.ShowDialog()
        ' The list is rebuilt after the modal dialog closes, since the dialog may have changed
        ' tblLeagueDays.
        Call issLoadLeagueDays()
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim frm As frmLeague
        If ListView1.SelectedItems.Count > 0 Then
            frm = New frmLeague
            ' The selected item's Tag holds the LeagueDayID that issLoadLeagueDays stored.
            frm.issLoadData(CInt(ListView1.SelectedItems(0).Tag), CInt(txtLeagueID.Text), CInt(txtBowlerID.Text), CInt(cboCenter.SelectedValue), CInt(txtGames.Text))
            frm.ShowDialog()
            Call issLoadLeagueDays()
        End If

    End Sub
    ''' <summary>
    ''' Deletes every selected play day in one open connection, since ExecuteNonQuery needs the
    ''' connection open, and then rebuilds the list.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim cmd As OleDbCommand
        If ListView1.SelectedItems.Count > 0 Then
            myApp.OpenMycn()
            For Each l As ListViewItem In ListView1.SelectedItems
                cmd = New OleDbCommand("DELETE FROM tblLeagueDays WHERE LEagueDayID=?", myApp.myCn)
                cmd.Parameters.AddWithValue("@LeagueDayID", l.Tag)
                cmd.ExecuteNonQuery()
            Next
            myApp.CloseMyCn()
            Call issLoadLeagueDays()
        End If
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
    End Sub
    ''' <summary>
    ''' The selection and typing events all recompute the same label, so running it more than once
    ''' for one change gives the same result.
    ''' </summary>
    Private Sub cboIfI1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIfI1.SelectedIndexChanged
        Call issCalcIFI1(CInt(cboIfI1.Text))
    End Sub
    Private Sub cboIfI1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIfI1.SelectedValueChanged
        Call issCalcIFI1(CInt(cboIfI1.Text))
    End Sub
    ''' <summary>
    ''' Typing can leave partial text, so only numeric text is passed on to the calculation.
    ''' </summary>
    Private Sub cboIfI1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIfI1.TextChanged
        If IsNumeric(cboIfI1.Text) Then
            Call issCalcIFI1(CInt(cboIfI1.Text))
        End If
    End Sub
    Private Sub cboIfI2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIfI2.SelectedIndexChanged
        Call issCalcIfI2(CInt(cboIfI2.Text))
    End Sub
    Private Sub cboIfI2_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIfI2.SelectedValueChanged
        Call issCalcIfI2(CInt(cboIfI2.Text))
    End Sub
    ''' <summary>
    ''' Same typing guard as cboIfI1, applied to the target-average calculator.
    ''' </summary>
    Private Sub cboIfI2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIfI2.TextChanged
        If IsNumeric(cboIfI2.Text) Then
            Call issCalcIfI2(CInt(cboIfI2.Text))
        End If
    End Sub
    ''' <summary>
    ''' The chart is chosen by exact item text; any other text builds nothing.
    ''' </summary>
    Private Sub cboGraph_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGraph.SelectedIndexChanged
        Try
            Select Case Me.cboGraph.Text
                Case "Goal - Avg - Game Avg - Running Avg's"
                    Call issBuildAvgGraph()
                Case "Game Averages"
                    Call issBuildGameGraph()

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Private Sub cboCenter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCenter.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Choosing the -1 entry opens frmCenter for a new center. The center list is then reloaded and
    ''' the new center selected by the id the dialog shows; Val turns empty or non-numeric text into
    ''' 0.
    ''' </summary>
    Private Sub cboCenter_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCenter.SelectedValueChanged
        If Not fProc Then
            If cboCenter.SelectedValue = -1 Then
                Dim frm As frmCenter
                frm = New frmCenter
                frm.issLoadData(0)
                frm.ShowDialog()

                Call issLoadCenters()
                ' Setting the value raises this handler again after fProc has been cleared, but
                ' the new value is not -1, so no dialog opens.
                cboCenter.SelectedValue = CInt(Val(frm.txtHouseID.Text))
                frm.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Passes the league id and games per set to the catch-up dialog, then rebuilds the list to
    ''' show what it added.
    ''' </summary>
    Private Sub btnCatchUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCatchUp.Click
        Dim frm As frmCatchUp
        frm = New frmCatchUp
        frm.iLeagueID = CInt(Me.txtLeagueID.Text)
        frm.iGames = CInt(txtGames.Text)
        frm.ShowDialog()
        Call issLoadLeagueDays()
    End Sub
    Private Sub TabControl1_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.TabIndexChanged

    End Sub
    ''' <summary>
    ''' When days exist, switching tabs selects the first chart type, and
    ''' cboGraph_SelectedIndexChanged builds that chart.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If ListView1.Items.Count > 0 Then
            cboGraph.SelectedIndex = 0
        End If

    End Sub
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Saves first through the Save button's handler, so the report reflects the current
            ' values.
            btnSave.PerformClick()
            Call issPrintLeague()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Writes Report.htm in the application's startup folder, overwriting any earlier copy, and
    ''' then opens it. Field text and list cells are written into the HTML exactly as shown on the
    ''' form.
    ''' </summary>
    Public Sub issPrintLeague()
        Try
            Dim sw As System.IO.StreamWriter
            Dim h As ColumnHeader
            Dim l As ListViewItem
            sw = New System.IO.StreamWriter(Application.StartupPath & "\Report.htm")
            With sw
                .WriteLine("<html>")
                .WriteLine("<head>")
                .WriteLine("<meta http-equiv= Content-Type  content= text/html; charset=iso-8859-1 >")
                .WriteLine("<meta name= Author  content= Sam Porter >")
                .WriteLine("<meta name= GENERATOR  content= Mirevan 2008 [Alex Reed] Reports >")
                .WriteLine("<title>Mirevan 2008 League Report</title>")
                .WriteLine("</head>")
                .WriteLine("<body text=#000000 bgcolor=#FFFFFF link=#0000FF vlink=#0000FF alink=#0000FF>")

                .WriteLine("<center><b><font size=+4 color= #000000 >" & Me.txtName.Text & "</font></b></center>")
                .WriteLine("<center><table border= 0 cellspacing= 25 >")
                .WriteLine("<tr><td>")
                .WriteLine("<center><font size=+2 color= #000000 >League Information</font>")
                .WriteLine("<br>League Name: <font color= #000000 >" & Me.txtName.Text & "</font>")
                .WriteLine("<br>League Status: <font color= #000000 >" & Me.cboStatus.Text & "</font>")
                .WriteLine("<br>Bowling Center: <font color= #000000 >" & Me.cboCenter.Text & "</font>")
                .WriteLine("<br>Wanted Average: <font color= #000000 >" & Me.txtAvg.Text & "</font>")
                .WriteLine("<br>Start Date: <font color= #000000 >" & Me.dtStart.Text & "</font>")
                .WriteLine("<br>End Date: <font color= #000000 >" & Me.dtEnd.Text & "</font>")
                .WriteLine("<br>Total Pins: <font color= #000000 >" & Me.txtTotalPins.Text & "</font>")
                .WriteLine("<br>League Average: <font color= #000000 >" & Me.txtCurAvg.Text & "</font>")
                .WriteLine("<br>Team Name: <font color= #000000 >" & Me.txtTeamName.Text & "</font>")
                .WriteLine("<br>Team Members: <font color= #000000 >" & Me.txtMember1.Text & "</font>")
                .WriteLine("<br><font color= #000000 >" & Me.txtMember2.Text & "</font>")
                .WriteLine("<br><font color= #000000 >" & Me.txtMember3.Text & "</font>")
                .WriteLine("<br><font color= #000000 >" & Me.txtMember4.Text & "</font>")

                .WriteLine("</td>")
                .WriteLine("<td></Table>")
                .WriteLine()

                .WriteLine("<P>")
                .WriteLine("<P><TABLE BORDER=1>")

                .Write("<TR>")
                ' The table header repeats the ListView columns, so the report always matches the
                ' columns issLoadLeagueDays built.
                For Each h In Me.ListView1.Columns
                    .Write("<TH ALIGN=LEFT>")
                    .Write(h.Text & "  ")
                    .Write("</TH>")
                Next
                .WriteLine("</TR>")

                For Each l In Me.ListView1.Items
                    .Write("<TR>")
                    For Each h In Me.ListView1.Columns
                        .Write("<TD><TT>")
                        ' Each cell is read by column index. issLoadLeagueDays adds one sub-item
                        ' per column, so every row has a value for each header.
                        .Write(l.SubItems(h.Index).Text & "  ")
                        .Write("</TT></TD>")
                    Next
                    .WriteLine("</TR>")
                Next
                .WriteLine("</TABLE>")

                .WriteLine("</Table>")
                .WriteLine("<p></p><br><center><font size=-2>This Report Was Processed by Mirevan Software. Copyrighted")
                .WriteLine("<br>For More Information Visit <a href= http://www.bowlingreports.example >Mirevan</a></font></center>")
                .WriteLine("</body>")
                .WriteLine("</html>")

            End With
            sw.Close()

            Call clsUtilities.issLaunchWebPage(Application.StartupPath & "\Report.htm")

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub
    Private Sub ListView1_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.ItemActivate
        btnEdit.PerformClick()
    End Sub
    ''' <summary>
    ''' Clamps the wanted average to the range 0 to 300. Assigning Text raises this handler again,
    ''' and that second pass finds the value in range.
    ''' </summary>
    Private Sub txtAvg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAvg.TextChanged
        If IsNumeric(txtAvg.Text) Then
            If CInt(txtAvg.Text) > 300 Then
                txtAvg.Text = CStr(300)
            End If
            If CInt(txtAvg.Text) < 0 Then
                txtAvg.Text = CStr(0)
            End If
        End If
    End Sub
    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabPage2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    Private Sub btnMissedSpares_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMissedSpares.Click
        issPrintMissedSpares(CInt(txtBowlerID.Text), CInt(txtLeagueID.Text), 0, 0)
    End Sub
    ''' <summary>
    ''' Prints scores in one of three modes chosen in the selection dialog: 1 for a date range, 2
    ''' for a lane condition, or 3 for both. The league is passed as "l" followed by its id.
    ''' </summary>
    Private Sub btnAllScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllScores.Click
        Dim frm As frmPrintSelect
        Try
            frm = New frmPrintSelect
            frm.issLoadReportSelection(frmPrintSelect.iReport.AllGames)
            frm.ShowDialog()
            ' Nothing is printed when the dialog reports that it was cancelled.
            If Not frm.fCancel Then
                If frm.rbDateRange.Checked Then
                    Call issPrintAllScores(CInt(txtBowlerID.Text), 1, frm.dtFrom.Value, frm.dtTo.Value, "", 0, "l" & txtLeagueID.Text)
                ElseIf frm.rbLC.Checked Then
                    Call issPrintAllScores(CInt(txtBowlerID.Text), 2, Nothing, Nothing, frm.cboLaneCondition.Text, CInt(frm.cboLaneCondition.SelectedValue), "l" & txtLeagueID.Text)
                Else
                    Call issPrintAllScores(CInt(txtBowlerID.Text), 3, frm.dtFrom.Value, frm.dtTo.Value, frm.cboLaneCondition.Text, CInt(frm.cboLaneCondition.SelectedValue), "l" & txtLeagueID.Text)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
End Class
