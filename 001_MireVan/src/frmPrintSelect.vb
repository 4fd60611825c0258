''' <summary>
''' A report-options dialog that fills league, tournament and lane-pattern combo boxes from the
''' database on load, and sets the date pickers to January 1 of the current year through today. Each
''' list gets an extra "{ALL}" entry with ID 0. issLoadReportSelection shows the panels for a given
''' report kind, and the radio buttons then switch between the date-range and lane-condition panels.
''' Both Print and Cancel close the form and leave fCancel for the caller to read afterwards. The
''' league picked is stored in settings when the combo loses focus, and issLoadLeagues reselects it.
''' </summary>
Public Class frmPrintSelect

    ''' <summary>
    ''' Starts False, is set True only by Cancel and is reset by Print, so closing the form any
    ''' other way leaves whatever value it last had.
    ''' </summary>
    Public fCancel As Boolean = False
    ''' <summary>
    ''' Journal has no case in issLoadReportSelection, so requesting it reveals no extra panels.
    ''' </summary>
    Enum iReport
        AllGames
        Journal
        ProfitLoss
    End Enum

    Public Sub issLoadLeagues()

        Try

            Dim myr As DataRow
            Dim mydt As DataTable

            mydt = csiGetDataTable("SELECT LeagueID, LeagueName FROM tblLeagues ORDER BY LeagueName", myApp.myCn)

            ' The "{ALL}" row is appended after the sorted query rows, so it is listed last rather
            ' than first.
            myr = mydt.NewRow()
            myr.Item(0) = 0
            myr.Item(1) = "{ALL}"
            mydt.Rows.Add(myr)

            cboLeague.DataSource = mydt
            cboLeague.DisplayMember = "LeagueName"
            cboLeague.ValueMember = "LeagueID"

            ' selects the league saved in settings
            cboLeague.SelectedValue = clsUtilities.ez(My.Settings.LastLeagueSelect, "0")

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Public Sub issLoadPatterns()
        Try
            Dim myr As DataRow
            Dim mydt As DataTable

            mydt = csiGetDataTable("SELECT PatternID, PatternName FROM tblPatterns ORDER BY PatternName", myApp.myCn)

            myr = mydt.NewRow()
            myr.Item(0) = 0
            myr.Item(1) = "{ALL}"
            mydt.Rows.Add(myr)

            cboLaneCondition.DataSource = mydt
            cboLaneCondition.DisplayMember = "PatternName"
            cboLaneCondition.ValueMember = "PatternID"

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Sub issLoadTournaments()
        Try
            Dim myr As DataRow
            Dim mydt As DataTable

            mydt = csiGetDataTable("SELECT TournamentID, TournamentName FROM tblTournaments ORDER BY TournamentName", myApp.myCn)

            myr = mydt.NewRow()
            myr.Item(0) = 0
            myr.Item(1) = "{ALL}"
            mydt.Rows.Add(myr)

            cboTournament.DataSource = mydt
            cboTournament.DisplayMember = "TournamentName"
            cboTournament.ValueMember = "TournamentID"
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Sub issLoadReportSelection(ByVal iRpt As iReport)
        Try
            Select Case iRpt

                ' Checking rbDateRange raises its CheckedChanged handler, which shows the
                ' date-range panel and hides the lane-condition panel.
                Case iReport.AllGames
                    pnlAllScores.Visible = True
                    rbDateRange.Checked = True

                Case iReport.ProfitLoss
                    pnlDateRange.Visible = True
                    pnlEvent.Visible = True

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        End Try
    End Sub

    Private Sub frmPrintSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The string is implicitly converted to a Date, so reading it as month/day depends on the
        ' current culture; at day and month 1 both orders agree.
        dtFrom.Value = "1/1/" & Now.Year
        dtTo.Value = Now.Date

        issLoadLeagues()
        issLoadTournaments()
        issLoadPatterns()
    End Sub

    Private Sub frmPrintSelect_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        'Draw linear gradient (light/medium) background
        Dim grfx As Graphics = e.Graphics
        Dim pn As New Pen(Color.FromArgb(141, 231, 46), 1)
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        ' The gradient spans DisplayRectangle while the fill covers the full form size, so the
        ' colours may repeat past the client area.
        Dim lingrad As New System.Drawing.Drawing2D.LinearGradientBrush( _
            Me.DisplayRectangle, _
            Color.FromArgb(141, 231, 46), _
            Color.FromArgb(42, 133, 9), _
            System.Drawing.Drawing2D.LinearGradientMode.Horizontal)

        grfx.FillRectangle(lingrad, rect)
        grfx.DrawRectangle(pn, rect)
        pn.Dispose()
        lingrad.Dispose()

    End Sub

    ''' <summary>
    ''' Fires on both checking and unchecking without testing Checked, so the panels end as
    ''' whichever radio handler runs last sets them.
    ''' </summary>
    Private Sub rbLC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbLC.CheckedChanged
        pnlDateRange.Visible = False
        pnlLaneCondition.Visible = True
    End Sub

    Private Sub rbDateRange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDateRange.CheckedChanged
        pnlDateRange.Visible = True
        pnlLaneCondition.Visible = False
    End Sub

    Private Sub rbDateRangeAndLC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDateRangeAndLC.CheckedChanged
        pnlDateRange.Visible = True
        pnlLaneCondition.Visible = True
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Clearing the flag before closing lets the caller tell Print apart from a previous
        ' Cancel.
        fCancel = False
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        fCancel = True
        Me.Close()

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPractice.CheckedChanged

    End Sub

    ''' <summary>
    ''' Only leaving the combo saves the choice, so a selection changed without focus leaving it is
    ''' not stored.
    ''' </summary>
    Private Sub cboLeague_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLeague.Leave
        ' this saves the last league selected so that everytime the program loads, it will automatically start with this ID
        My.Settings.LastLeagueSelect = CStr(cboLeague.SelectedValue)
    End Sub

End Class
