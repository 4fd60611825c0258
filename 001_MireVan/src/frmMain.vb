Imports System.Drawing.Drawing2D
Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Rebuilds the bowler list from scratch, one row per bowler, with four statistics columns:
    ''' games, pins, average and net money.
    ''' </summary>
    Public Sub issLoadBowlers()
        Try
            ' Each matching bowler row becomes one list item. Its statistics come from twelve
            ' further lookups per bowler: three each for games, pins, costs and winnings, covering
            ' leagues, tournaments and practices.
            Dim cmd As New OleDb.OleDbDataAdapter("SELECT * FROM tblBowlers WHERE Bowler=-1 ORDER BY BowlerName", myApp.myCn)
            Dim ds As New DataTable
            Dim r As DataRow
            ' These four totals hold, in order, the game count, the pin total, the money spent and
            ' the money won. The money totals are Decimal so currency sums are not rounded. The
            ' cost and winnings joins stop at the day tables, so each day's amounts are summed
            ' once rather than once per game row.
            Dim a As Integer, b As Integer, c As Decimal, d As Decimal
            Dim item As ListViewItem
            ' Clearing first keeps a reload after an add, edit or delete from showing duplicate
            ' rows.
            Me.lstBowlers.Items.Clear()
            cmd.Fill(ds)
            For Each r In ds.Rows
                ' The totals are declared outside the loop, so they must be zeroed for every
                ' bowler. Otherwise one bowler's figures would carry into the next bowler's row.
                a = 0 : b = 0 : c = 0 : d = 0
                item = Me.lstBowlers.Items.Add(r("BowlerName"))
                ' The BowlerID is kept as a string in Tag. The other handlers read the selected
                ' item's Tag to tell the child forms which bowler to open, and delete converts it
                ' back with CInt.
                item.Tag = r("BowlerID").ToString

                'finding the number of games
                'number of league games
                a += clsUtilities.nz(clsUtilities.issDlookup(" (tblLeagues INNER JOIN tblLeagueDays ON tblLeagues.LeagueID = tblLeagueDays.LeagueID) INNER JOIN tblGames ON tblLeagueDays.LeagueDayID = tblGames.LeagueID", "Count(Score)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")

                'number of tournament games
                a += clsUtilities.nz(clsUtilities.issDlookup(" (tblTournaments INNER JOIN tblTournamentDays ON tblTournaments.TournamentID = tblTournamentDays.TournamentID) INNER JOIN tblGames ON tblTournamentDays.TournamentDayID = tblGames.TournamentID", "Count(Score)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")

                'numbers of practice games
                a += clsUtilities.nz(clsUtilities.issDlookup(" tblGames INNER JOIN tblPractices ON tblGames.PracticeID = tblPractices.PracticeID", "Count(Score)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")

                'finding number of pins
                'number of league pins
                b += clsUtilities.nz(clsUtilities.issDlookup(" (tblLeagues INNER JOIN tblLeagueDays ON tblLeagues.LeagueID = tblLeagueDays.LeagueID) INNER JOIN tblGames ON tblLeagueDays.LeagueDayID = tblGames.LeagueID", "Sum(Score)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")
                'number of tournament pins
                b += clsUtilities.nz(clsUtilities.issDlookup(" (tblTournaments INNER JOIN tblTournamentDays ON tblTournaments.TournamentID = tblTournamentDays.TournamentID) INNER JOIN tblGames ON tblTournamentDays.TournamentDayID = tblGames.TournamentID", "Sum(Score)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")
                'number of practice pins
                b += clsUtilities.nz(clsUtilities.issDlookup(" tblGames INNER JOIN tblPractices ON tblGames.PracticeID = tblPractices.PracticeID", "Sum(Score)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")

                'Find cost for this bowler
                'find league cost
                c += clsUtilities.nz(clsUtilities.issDlookup(" tblLeagues INNER JOIN tblLeagueDays ON tblLeagues.LeagueID = tblLeagueDays.LeagueID", "Sum(SidePotsCost)+Sum(BracketsCost)+Sum(EntryFeeCost)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")
                'find tournament cost
                c += clsUtilities.nz(clsUtilities.issDlookup(" tblTournaments INNER JOIN tblTournamentDays ON tblTournaments.TournamentID = tblTournamentDays.TournamentID", "Sum(SidePotsCost)+Sum(BracketsCost)+Sum(EntryFeeCost)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")
                'find practice cost
                c += clsUtilities.nz(clsUtilities.issDlookup(" tblPractices", "Sum(SidePotsCost)+Sum(BracketsCost)+Sum(EntryFeeCost)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")
                'Find amount won for this bowler
                'find league amount won
                d += clsUtilities.nz(clsUtilities.issDlookup(" tblLeagues INNER JOIN tblLeagueDays ON tblLeagues.LeagueID = tblLeagueDays.LeagueID", "Sum(SidePotsWon)+Sum(BracketsWon)+Sum(EntryFeeWon)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")
                'find tournament amount won
                d += clsUtilities.nz(clsUtilities.issDlookup(" tblTournaments INNER JOIN tblTournamentDays ON tblTournaments.TournamentID = tblTournamentDays.TournamentID", "Sum(SidePotsWon)+Sum(BracketsWon)+Sum(EntryFeeWon)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")
                'find practice amount won
                d += clsUtilities.nz(clsUtilities.issDlookup(" tblPractices", "Sum(SidePotsWon)+Sum(BracketsWon)+Sum(EntryFeeWon)", "BowlerID=" & r("BowlerID"), myApp.myCn), "0")
                ' Subitems are added in column order after the name: games, pins, average, then
                ' net money.
                item.SubItems.Add(CStr(a))
                item.SubItems.Add(CStr(b))
                ' The average is pins over games, shown to two places. For example, 5400 pins over
                ' 30 games shows 180.00.
                item.SubItems.Add(Format(clsUtilities.issSafeDivide(b, a), "0.00"))
                ' Net money is winnings minus costs in currency format. For example, 50 won
                ' against 80 spent shows as a negative 30.
                item.SubItems.Add(Format(d - c, "Currency"))
            Next
        Catch ex As Exception
            ' Items added before a failing lookup stay in the list, so an error can leave the list
            ' partly filled.
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the center submenu from tblHouses in name order. Each entry is wired to the same
    ''' click handler, which later works out which center was picked from the entry's text.
    ''' </summary>
    Public Sub issLoadCenters()
        Try
            Dim cmd As New OleDb.OleDbDataAdapter("SELECT HouseID, HouseName FROM tblHouses ORDER BY HouseName", myApp.myCn)
            Dim ds As New DataTable
            Dim r As DataRow
            Dim item As Windows.Forms.MenuItem

            cmd.Fill(ds)
            ' Clearing avoids duplicate entries when this runs again after a center dialog closes.
            ' Each new item gets its own Click handler.
            Me.mnuUpdateCenter.MenuItems.Clear()
            For Each r In ds.Rows
                item = Me.mnuUpdateCenter.MenuItems.Add(r("HouseName"))
                AddHandler item.Click, AddressOf Me.issCenterMenuClick
            Next

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Shared handler for every center menu entry. The center is found by its displayed name, not
    ''' by an ID stored on the item, so two centers with the same name resolve to a single HouseID.
    ''' </summary>
    Public Sub issCenterMenuClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Apostrophes in the name are doubled so that a name containing one still forms a
            ' valid quoted SQL literal.
            Dim c As Integer = clsUtilities.nz(clsUtilities.issDlookup("tblHouses", "HouseID", "HouseName='" & Replace(sender.text, "'", "''") & "'", myApp.myCn), "0")

            ' A zero ID is treated as no match, and no dialog opens.
            If Not c = 0 Then
                Dim frm As New frmCenter
                frm.issLoadData(c)
                frm.ShowDialog()
                ' The menu is rebuilt after the dialog closes so that a renamed center shows its
                ' new name.
                Me.issLoadCenters()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Startup sequence. The order matters, because both list loaders read myApp.myCn and myApp is
    ''' only created partway through.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim splash As New frmSplash
        splash.Opacity = 0
        ' The splash form is shown modally at zero opacity, so the rest of startup waits until it
        ' closes.
        splash.ShowDialog()

        'Check if new version is available
        issCheckAppDist()


        ' The new-version button's visibility depends on gfNewVersionAvailable, which is read
        ' right after issCheckAppDist runs.
        Me.btnNewVersion.Visible = gfNewVersionAvailable
        Me.mnuUpdate.Visible = False

        ' myApp must exist before issLoadCenters and issLoadBowlers, since both build their
        ' queries on its connection.
        myApp = New clsApplication
        myApp.Refresh()

        Dim info As Diagnostics.FileVersionInfo = Diagnostics.FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        Dim version As String = info.FileMajorPart & "." & info.FileMinorPart & "." & info.FileBuildPart
        Me.Text = "MireVan 2008 v" & version
        Me.issLoadCenters()

        ' The registration dialog is modal, so the field calls and the bowler list wait until it
        ' closes.
        Dim frm2 As New frmRegistration
        frm2.ShowDialog()

        ' Each call passes a table, a field, a target OleDbType and a size. Doubles pass 0 and the
        ' VarChar field passes 25. These calls run on every start, before the bowler list is
        ' loaded.
        issSwitchFieldType("tblLeagueDays", "PointsWon", OleDb.OleDbType.Double, 0)
        issSwitchFieldType("tblLeagueDays", "PointsLost", OleDb.OleDbType.Double, 0)
        issSwitchFieldType("tblTournamentDays", "PointsWon", OleDb.OleDbType.Double, 0)
        issSwitchFieldType("tblTournamentDays", "PointsLost", OleDb.OleDbType.Double, 0)
        issSwitchFieldType("tblBowlerBalls", "DateDrilled", OleDb.OleDbType.VarChar, 25)
        Me.issLoadBowlers()
    End Sub

    Private Sub lstBowlers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBowlers.SelectedIndexChanged
        ' Buttons are only ever enabled here, never disabled. For that reason every button handler
        ' checks SelectedItems.Count again itself.
        If Me.lstBowlers.SelectedItems.Count > 0 Then
            Me.btnAddLeague.Enabled = True
            Me.btnAddPractice.Enabled = True
            Me.btnAddTourney.Enabled = True
            Me.btnViewBowler.Enabled = True
            Me.btnDeleteBowler.Enabled = True
        End If
    End Sub



    Private Sub btnNewBowler_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewBowler.LinkClicked
        Dim frm As New frmNewBowler
        frm.issLoadData(0, 1)
        frm.ShowDialog()
        ' The list is reloaded after the modal form closes so that a newly added bowler appears.
        Me.issLoadBowlers()
    End Sub

    Private Sub btnViewBowler_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViewBowler.LinkClicked
        If Me.lstBowlers.SelectedItems.Count > 0 Then
            Dim frm As New frmBowlerInfo
            frm.issLoadBowler(Me.lstBowlers.SelectedItems(0).Tag)
            frm.ShowDialog()
            ' The list is reloaded after viewing because the bowler may have been edited while the
            ' form was open.
            Me.issLoadBowlers()
        End If
    End Sub

    Private Sub btnAddPractice_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddPractice.LinkClicked
        If Me.lstBowlers.SelectedItems.Count > 0 Then
            Dim frm As New frmPractice
            frm.issLoadData(0, Me.lstBowlers.SelectedItems(0).Tag)
            frm.ShowDialog()
        End If
    End Sub

    Private Sub lstBowlers_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBowlers.DoubleClick
        ' Double-clicking a row does the same as the View Bowler link.
        btnViewBowler_LinkClicked(sender, e)
    End Sub

    Private Sub btnDeleteBowler_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteBowler.LinkClicked
        If Me.lstBowlers.SelectedItems.Count > 0 Then
            ' Nothing is deleted unless the user answers Yes.
            If MessageBox.Show("Ok to delete " & Me.lstBowlers.SelectedItems(0).Text, "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' OleDb binds "?" placeholders by position, so the one parameter added fills the
                ' single placeholder no matter what name it is given.
                Dim cmd As New OleDb.OleDbCommand("DELETE FROM tblBowlers WHERE BowlerID=?", myApp.myCn)
                cmd.Parameters.AddWithValue("BowlerID", CInt(Me.lstBowlers.SelectedItems(0).Tag))
                ' The shared connection is opened just for this command and closed afterwards,
                ' before the list reload runs its own queries.
                myApp.OpenMycn()
                cmd.ExecuteNonQuery()
                myApp.CloseMyCn()
                Me.issLoadBowlers()
            End If
        End If
    End Sub
    Private Sub btnCustomReports_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustomReports.LinkClicked
        Dim frm As New frmReports
        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Reopens the same registration dialog that is shown at startup.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim frm As New frmRegistration
        frm.ShowDialog()
    End Sub

    Private Sub btnScoreSheet_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnScoreSheet.LinkClicked
        issPrintScoreSheet()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        ' An ID of 0 is passed here, whereas menu entries pass a real HouseID. The center menu is
        ' rebuilt afterwards so that a newly added center appears.
        Dim frm As New frmCenter
        frm.issLoadData(0)
        frm.ShowDialog()
        Me.issLoadCenters()
    End Sub


    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim frm As New frmAddressBook
        frm.ShowDialog()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim frm As New frmTips
        frm.ShowDialog()
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        ' Copies the database into a per-day folder under Backup in the startup directory.
        Dim sDir As String = Application.StartupPath & "\Backup"
        Dim msg As String = ""
        Dim sSourceDB As String
        Dim sBackDB As String

        If Not System.IO.Directory.Exists(sDir) Then
            System.IO.Directory.CreateDirectory(sDir)
        End If
        ' The folder name is the current date as month-day-year. Because the copy overwrites, a
        ' second backup on the same day replaces the first.
        sDir = sDir & "\" & Format(Date.Today, "MM-dd-yyyy")

        msg &= "Backup" & vbNewLine
        msg &= "A backup file will be created in " & sDir & vbNewLine
        msg &= "You may archive the data.mdb file in this directory for your own records"
        ' The user sees the target folder before anything is created or copied.
        MessageBox.Show(msg)

        If Not System.IO.Directory.Exists(sDir) Then
            System.IO.Directory.CreateDirectory(sDir)
        End If
        sSourceDB = Application.StartupPath & "\Data.mdb"
        sBackDB = sDir & "\data.mdb"
        ' The third argument, True, allows an existing data.mdb in the dated folder to be
        ' overwritten.
        System.IO.File.Copy(sSourceDB, sBackDB, True)
        MessageBox.Show("Backup File created in " & sBackDB)

    End Sub

    Private Sub btnBowlerInfo_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBowlerInfo.LinkClicked
        If Me.lstBowlers.SelectedItems.Count > 0 Then
            Dim frm As New frmBowlerStats
            ' Opens the stats form for the bowler whose ID is stored in the selected item's Tag.
            frm.issLoadBowlerInfo(Me.lstBowlers.SelectedItems(0).Tag)
            frm.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' This context-menu handler and the ones below reuse the matching link handlers, so they keep
    ''' the same selection check.
    ''' </summary>
    Private Sub cmViewBowlerStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmViewBowlerStats.Click
        btnBowlerInfo_LinkClicked(sender, e)
    End Sub

    Private Sub cmViewBowler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmViewBowler.Click
        btnViewBowler_LinkClicked(sender, e)
    End Sub

    Private Sub cmPractice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmPractice.Click
        btnAddPractice_LinkClicked(sender, e)
    End Sub

    Private Sub cmLeague_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmLeague.Click
        btnAddLeague_LinkClicked(sender, e)
    End Sub

    Private Sub btnAddLeague_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddLeague.LinkClicked
        If Me.lstBowlers.SelectedItems.Count > 0 Then
            Dim frm As New frmLeague
            ' The selected bowler's ID goes in the third argument. The other arguments are 0.
            frm.issLoadData(0, 0, Me.lstBowlers.SelectedItems(0).Tag, 0, 0)
            ' DropDownList lets the user only pick an existing entry from the combo, not type a
            ' new one.
            frm.cboLeague.DropDownStyle = ComboBoxStyle.DropDownList
            frm.ShowDialog()
        End If
    End Sub

    Private Sub btnAddTourney_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddTourney.LinkClicked
        If Me.lstBowlers.SelectedItems.Count > 0 Then
            Dim frm As New frmTourney
            ' Same pattern as adding a league: the bowler's ID is the third of four arguments.
            frm.issLoadData(0, 0, Me.lstBowlers.SelectedItems(0).Tag, 0)
            frm.cboLeague.DropDownStyle = ComboBoxStyle.DropDownList
            frm.ShowDialog()
        End If
    End Sub

    Private Sub cmTournament_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmTournament.Click
        btnAddTourney_LinkClicked(sender, e)
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim frm As New frmAbout
        frm.ShowDialog()
    End Sub


    ''' <summary>
    ''' Replaces Data.mdb in the startup folder with a file the user picks. The picker starts in the
    ''' Backup folder, where the dated backups are kept.
    ''' </summary>
    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        Try
            Dim sDir As String = Application.StartupPath & "\Backup"
            Dim msg As String
            Dim sTargetDB As String, sRestoreDB As String

            msg = ""
            msg &= "Restore" & vbNewLine
            msg &= "An open file dialog box will be displayed for you to select a restore file."
            msg &= "Your backup files are stored in date stamped folders.  Please select the data.mdb file from one of these folders OR "
            msg &= "Locate the backup file you personally stored."

            MessageBox.Show(msg)

            Dim dialog As New OpenFileDialog
            dialog.FileName = "data.mdb"
            dialog.DefaultExt = ".mdb"
            dialog.InitialDirectory = sDir

            ' Any result other than Cancel is taken as a confirmed pick.
            If Not dialog.ShowDialog = DialogResult.Cancel Then
                sRestoreDB = dialog.FileName

                sTargetDB = Application.StartupPath & "\Data.mdb"
                ' The shared connection is closed before the database file is overwritten.
                myApp.myCn.Close()
                ' The third argument, True, lets the chosen file overwrite the live Data.mdb.
                System.IO.File.Copy(sRestoreDB, sTargetDB, True)
                MessageBox.Show("File has been restored")
            Else
                MessageBox.Show("User Cancelled Restore.  No work was done!")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim sHelpFile As String = Application.StartupPath & "\Help\Mirevan.htm"
        Dim ps As New System.Diagnostics.Process

        ps.StartInfo.FileName = "iexplore"
        ' The path is wrapped in quote characters so that a startup path containing spaces reaches
        ' the browser as one argument.
        ps.StartInfo.Arguments = Chr(34) & sHelpFile & Chr(34)
        ps.Start()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Paints the form background with a diagonal gradient and draws a one-pixel outline on every
    ''' repaint.
    ''' </summary>
    Private Sub frmMain_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim graphicsObj As Graphics = e.Graphics
        Dim outlinePen As New Pen(Color.CornflowerBlue, 1)
        Dim background As New Rectangle(0, 0, Me.Width, Me.Height)
        ' The gradient is laid out over DisplayRectangle but fills a rectangle the size of the
        ' whole form.
        Dim lGradient As LinearGradientBrush = New LinearGradientBrush(Me.DisplayRectangle, Color.AliceBlue, Color.CornflowerBlue, LinearGradientMode.ForwardDiagonal)

        graphicsObj.FillRectangle(lGradient, background)
        graphicsObj.DrawRectangle(outlinePen, background)
        ' The brush and pen are created on each paint and disposed here so that repaints do not
        ' pile up GDI objects.
        lGradient.Dispose()
        outlinePen.Dispose()
    End Sub

    Private Sub MenuItem15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmGameRpt
        frm.ShowDialog()

    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Dim frm As New frmDatabaseSelect
        frm.ShowDialog()
    End Sub


    Private Sub btnNewVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewVersion.Click
        ' Nothing starts unless the user chooses OK.
        If MessageBox.Show("A new version of MireVan will be downloaded.  Your program will restart once the download is complete!", "New Update", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
            Dim myProcess As New Process
            ' The helper receives a single argument string: gsWebAddress, a pipe separator, then
            ' this executable's path in quotes.
            Dim myArguments As String = gsWebAddress & "|" & Chr(34) & Application.ExecutablePath & Chr(34)
            myProcess.StartInfo.FileName = Application.StartupPath & "\AppDist08.exe"
            myProcess.StartInfo.Arguments = myArguments
            myProcess.Start()

            ' The application exits right after starting the helper, so this instance closes while
            ' the helper runs.
            Application.Exit()
        End If
    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProgramUpdates.Click
        ' PerformClick sends the menu choice through the same confirmation and launch code as the
        ' button.
        btnNewVersion.PerformClick()
    End Sub

    Private Sub btnAddLeague_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLeague.Load

    End Sub
End Class
