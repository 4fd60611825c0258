' Builds and runs a bowler summary screen centred on one tree view. issLoadBowler clears the tree
' and refills it from several database queries: personal details, balls and oil patterns,
' practices with per-session totals, leagues and tournaments with averages, a fixed report menu
' and, when a device is attached, files found on that device. Each node's Tag holds a one-letter
' kind, often followed by a record ID. The click and double-click handlers read that first letter
' to decide which dialog or report to open. Every dialog handler then calls issLoadBowler again
' with the ID kept in txtBowlerID, so that text box is the state shared between calls.
Partial Public Class frmBowlerInfo
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region


    ''' <summary>
    ''' Clears tvwBowling and fills it again for bowler iID; if no tblBowlers row matches, the tree
    ''' stays empty. BeginUpdate stops repainting while many nodes are added. The EndUpdate in the
    ''' Finally block restarts it even when a query throws, and the exception text is shown in a
    ''' message box instead of being passed up.
    ''' </summary>
    Public Sub issLoadBowler(ByVal iID As Integer)
        Try
            ' The ID is stored as text because the other handlers on the form read it back from
            ' this box, both to reload the tree and to open dialogs for the same bowler.
            txtBowlerID.Text = iID

            tvwBowling.BeginUpdate()
            tvwBowling.Nodes.Clear()

            Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM tblBowlers WHERE BowlerID=" & iID, myApp.myCn)
            Dim dt As New DataTable
            Dim dr As DataRow
            da.Fill(dt)
            Dim tn As TreeNode
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
                XpSoftBarrier1.HeaderText = dr("BowlerName")
                ' Images are given as image-list indexes. The Tag letters set on headers and items
                ' are what the double-click dispatcher matches on, so a letter changed here must
                ' also be changed there.
                tn = tvwBowling.Nodes.Add("", "Personal Information", 0, 0)
                tn.Tag = "i"
                tn.Nodes.Add("", "Certification Number:  " & clsUtilities.nz(dr("CertificationNumber"), ""), 10)
                tn.Nodes.Add("", "Phone:  " & clsUtilities.nz(dr("Phone"), ""), 11, 11)
                tn.Nodes.Add("", "Email:  " & clsUtilities.nz(dr("Email"), ""), 12, 12)

                ' Oil Patterns is a child of Personal Information. Its reference is kept in tn2
                ' because tn is reused for the balls node before the patterns query runs.
                Dim tn2 As TreeNode = tn.Nodes.Add("", "Oil Patterns", 20, 20)
                tn2.Tag = "O"

                da = New OleDb.OleDbDataAdapter("SELECT * FROM tblBowlerBalls WHERE BowlerID=" & iID, myApp.myCn)
                dt = New DataTable
                da.Fill(dt)

                ' tn now points at the Bowling Balls node, which is itself nested under Personal
                ' Information. Each ball is added one level deeper with the tag "b" plus its
                ' BowlerBallID.
                tn = tn.Nodes.Add("", "Bowling Balls", 3, 3)
                tn.Tag = "B"
                For Each dr In dt.Rows
                    With tn.Nodes.Add("", clsUtilities.nz(dr("Manufacturer"), "") & ":  " & clsUtilities.nz(dr("Model"), ""), 3, 3)
                        .Tag = "b" & dr("BowlerBallID")
                    End With
                Next

                ' The patterns query has no bowler filter, so every row in tblPatterns is listed
                ' alphabetically under each bowler, tagged "o" plus PatternID.
                da = New OleDb.OleDbDataAdapter("SELECT * FROM tblPatterns ORDER BY PatternName", myApp.myCn)
                dt = New DataTable
                da.Fill(dt)
                For Each dr In dt.Rows
                    With tn2.Nodes.Add("", clsUtilities.nz(dr("PatternName"), ""), 20, 20)
                        .Tag = "o" & dr("PatternID")
                    End With
                Next

                tn = tvwBowling.Nodes.Add("", "Practice Games", 6, 6)
                tn.Tag = "P"

                ' Practice nodes are tagged "p" plus PracticeID; that prefix is what the
                ' view-practice link and double-click accept.
                da = New OleDb.OleDbDataAdapter("SELECT PracticeID, PracticeDate FROM tblPractices " & _
                    " WHERE BowlerID=" & iID, myApp.myCn)
                dt = New DataTable
                da.Fill(dt)
                Dim tnChild As TreeNode
                Dim sTotalGames, sTotalPins As String
                For Each dr In dt.Rows
                    ' Two more lookups per practice fetch the game count and pin total from
                    ' tblGames. nz turns a null result into an empty string, and ez is given "0"
                    ' as the fallback before the value is shown and divided. For 3 games totalling
                    ' 540 pins the node reads "...--Total Games:  3  Total Pins:  540  Avg:
                    ' 180.00".
                    sTotalGames = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Count(GameID)", "PracticeID=" & dr("PracticeID"), myApp.myCn), "")
                    sTotalPins = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Sum(Score)", "PracticeID=" & dr("PracticeID"), myApp.myCn), "")
                    tnChild = tn.Nodes.Add("", clsUtilities.nz(dr("PracticeDate"), "") & "--Total Games:  " & _
                        clsUtilities.ez(sTotalGames, "0") & "  Total Pins:  " & clsUtilities.ez(sTotalPins, "0") & "  Avg:  " & Format(clsUtilities.issSafeDivide(clsUtilities.ez(sTotalPins, "0"), _
                        clsUtilities.ez(sTotalGames, "0")), "0.00"), 13, 13)
                    tnChild.Tag = "p" & dr("PracticeID")
                Next

                tn = tvwBowling.Nodes.Add("", "Leagues", 7, 7)
                tn.Tag = "L"
                da = New OleDb.OleDbDataAdapter("SELECT LeagueID, LeagueName, GamesPerSet FROM tblLeagues " & _
                    "WHERE BowlerID=" & iID, myApp.myCn)
                dt = New DataTable
                da.Fill(dt)
                For Each dr In dt.Rows
                    ' Each league node gets its own query against tblLeagueDays, and its text is
                    ' rewritten after the day loop once the average is known.
                    tnChild = tn.Nodes.Add("", dr("LeagueName"), 14, 14)
                    tnChild.Tag = "l" & dr("LeagueID")
                    Dim da2 As New OleDb.OleDbDataAdapter("SELECT LeagueDayID, PlayDate FROM tblLeagueDays WHERE LeagueID=" & dr("LeagueID"), myApp.myCn)
                    Dim dt2 As New DataTable
                    da2.Fill(dt2)
                    Dim tnSub As TreeNode
                    Dim dr2 As DataRow
                    ' lGamesPerSet starts at 1, so a league with no play days divides its zero pin
                    ' total by 1. The first day replaces that 1 with the league's GamesPerSet, and
                    ' each later day adds it again. With GamesPerSet 3 and two days scoring 500
                    ' and 520, the divisor goes 3 then 6, and the average shown is 1020 / 6 =
                    ' 170.00.
                    Dim lGamesPerSet As Integer = 1
                    Dim lLeaguePins As Integer = 0
                    Dim lLeagueGames As Integer
                    For Each dr2 In dt2.Rows
                        tnSub = tnChild.Nodes.Add("", Format(dr2("PlayDate"), "Short Date"), 13, 13)
                        ' lLeagueGames receives the summed Score for this day, not a count of
                        ' games. It is added to the running pin total and shown in braces on the
                        ' day node.
                        lLeagueGames = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Sum(Score)", "LeagueID=" & dr2("LeagueDayID"), myApp.myCn), "0")
                        If lGamesPerSet = 1 Then
                            lGamesPerSet = dr("GamesPerSet")
                        Else
                            lGamesPerSet += dr("GamesPerSet")
                        End If
                        lLeaguePins += lLeagueGames
                        ' The Short Date text set when the node was added is replaced here by
                        ' PlayDate with the day's pin sum in braces. The "d" tag makes a
                        ' double-click climb to the parent league.
                        tnSub.Text = dr2("PlayDate") & " {" & lLeagueGames & "}"
                        tnSub.Tag = "d" & dr2("LeagueDayID")
                    Next
                    ' The league node is retitled with its name and the pin total divided by the
                    ' accumulated games, formatted to two decimals.
                    tnChild.Text = dr("LeagueName") & " {Avg: " & Format(clsUtilities.issSafeDivide(lLeaguePins, lGamesPerSet), "0.00") & "}"
                Next

                tn = tvwBowling.Nodes.Add("", "Tournaments", 8, 8)
                tn.Tag = "T"

                ' Tournaments repeat the league logic against tblTournaments and
                ' tblTournamentDays. They use the same divisor accumulation, tag their day nodes
                ' "d" and retitle each tournament node with its average.
                da = New OleDb.OleDbDataAdapter("SELECT TournamentID, TournamentName, GamesPerSet FROM tblTournaments " & _
                    "WHERE BowlerID=" & iID, myApp.myCn)
                dt = New DataTable
                da.Fill(dt)

                For Each dr In dt.Rows
                    tnChild = tn.Nodes.Add("", dr("TournamentName"), 14, 14)
                    tnChild.Tag = "t" & dr("TournamentID")
                    Dim da2 As New OleDb.OleDbDataAdapter("SELECT TournamentDayID, PlayDate FROM tblTournamentDays WHERE TournamentID=" & dr("TournamentID"), myApp.myCn)
                    Dim dt2 As New DataTable
                    da2.Fill(dt2)
                    Dim tnSub As TreeNode
                    Dim dr2 As DataRow
                    Dim lGamesPerSet As Integer = 1
                    Dim lTournamentPins As Integer = 0
                    Dim lTournamentGames As Integer
                    For Each dr2 In dt2.Rows
                        tnSub = tnChild.Nodes.Add("", Format(dr2("PlayDate"), "Short Date"), 13, 13)
                        lTournamentGames = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Sum(Score)", "TournamentID=" & dr2("TournamentDayID"), myApp.myCn), "0")
                        If lGamesPerSet = 1 Then
                            lGamesPerSet = dr("GamesPerSet")
                        Else
                            lGamesPerSet += dr("GamesPerSet")
                        End If
                        lTournamentPins += lTournamentGames
                        tnSub.Text = dr2("PlayDate") & " {" & lTournamentGames & "}"
                        tnSub.Tag = "d" & dr2("TournamentDayID")
                    Next
                    tnChild.Text = dr("TournamentName") & " {Avg: " & Format(clsUtilities.issSafeDivide(lTournamentPins, lGamesPerSet), "0.00") & "}"
                Next

                ' Report leaves carry "r" plus a report number, which double-click passes to
                ' basReports.issPrintReport. Group nodes such as Bowler Info, Scores and Money
                ' have no Tag, so double-clicking them does nothing.
                Dim tnChildHead As TreeNode = tvwBowling.Nodes.Add("", "Reports", 18, 18)
                tn = tnChildHead.Nodes.Add("", "Bowler Info", 0, 0)
                tnChild = tn.Nodes.Add("", "Print Bowler Info", 18, 18)
                tnChild.Tag = "r3"
                tnChild = tn.Nodes.Add("", "Print Ball Info", 18, 18)
                tnChild.Tag = "r5"
                tn = tnChildHead.Nodes.Add("", "Scores", 5, 5)
                tnChild = tn.Nodes.Add("", "Consecutive X's", 5, 5)
                ' One call returns both streaks. The x fields fill the Consecutive X's branch and
                ' the s fields fill the Consecutive Mark's branch, each as a count node followed
                ' by start and end nodes without tags.
                Dim x As basMain.Consecutive_Score = basMain.issGetConsecutiveMarks(txtBowlerID.Text)
                tnChild.Nodes.Add(CStr(x.xNum))
                tnChild.Nodes.Add("Start:  " & x.xStart)
                tnChild.Nodes.Add("End:  " & x.xEnd)
                tnChild = tn.Nodes.Add("", "Consecutive Mark's", 5, 5)
                tnChild.Nodes.Add(CStr(x.sNum))
                tnChild.Nodes.Add("Start:  " & x.sStart)
                tnChild.Nodes.Add("End:  " & x.sEnd)
                tnChild = tn.Nodes.Add("", "Print Score Sheet", 19, 19)
                tnChild.Tag = "r1"
                tnChild = tn.Nodes.Add("", "All Scores Report", 18, 18)
                tnChild.Tag = "r2"
                tnChild = tn.Nodes.Add("", "Missed Spares", 18, 18)
                tnChild.Tag = "r6"
                tn = tnChildHead.Nodes.Add("", "Money", 1, 1)
                tnChild = tn.Nodes.Add("", "Profit / Loss", 18, 18)
                tnChild.Tag = "r4"

                ' The mobile branch is added only when the sync check passes. The Using block
                ' disposes the RAPI object whichever inner branch runs.
                If basSystemInfo.issCheckForActiveSync() Then
                    tnChildHead = tvwBowling.Nodes.Add("", "MireVan Mobile", 15, 15)
                    Using lRAPI As New OpenNETCF.Desktop.Communication.RAPI
                    If lRAPI.DevicePresent Then
                        lRAPI.Connect()
                        Dim sAppPath As String = "\Program files\FenreVio"
                        ' If the program's executable exists on the device, its Practices, Leagues
                        ' and Tournaments folders are listed in turn, each under its own folder
                        ' node.
                        If lRAPI.DeviceFileExists(sAppPath & "\FenreVio.exe") Then
                            tnChildHead = tnChildHead.Nodes.Add("", "Device with MireVan Mobile", 15, 15)
                            tn = tnChildHead.Nodes.Add("", "Practices", 16, 16)
                            Dim flist1 As OpenNETCF.Desktop.Communication.FileList = lRAPI.EnumFiles(sAppPath & "\Practices\*.*")
                            If Not flist1 Is Nothing Then
                                Dim i As Integer
                                For i = 0 To flist1.Count - 1
                                    Dim sVer1 As String = flist1.Item(i).FileName
                                    ' Only file names with at least three dot-separated parts are
                                    ' shown, as "first second - third"; for "a.b.c.dat" the node
                                    ' reads "a b - c". The full name is kept in the Tag after "x".
                                    Dim sSplit1() As String = sVer1.Split(".")
                                    If sSplit1.Length > 2 Then
                                        tnChild = tn.Nodes.Add("", sSplit1(0) & " " & sSplit1(1) & " - " & sSplit1(2), 17, 17)
                                        tnChild.Tag = "x" & sVer1
                                    End If
                                Next i
                            End If
                            tn = tnChildHead.Nodes.Add("", "Leagues", 16, 16)
                            ' The Leagues folder uses the same three-part name filter and "x"
                            ' tagging as the practice files.
                            flist1 = lRAPI.EnumFiles(sAppPath & "\Leagues\*.*")
                            If Not flist1 Is Nothing Then
                                Dim i As Integer
                                For i = 0 To flist1.Count - 1
                                    Dim sVer1 As String = flist1.Item(i).FileName
                                    Dim sSplit1() As String = sVer1.Split(".")
                                    If sSplit1.Length > 2 Then
                                        tnChild = tn.Nodes.Add("", sSplit1(0) & " " & sSplit1(1) & " - " & sSplit1(2), 17, 17)
                                        tnChild.Tag = "x" & sVer1
                                    End If
                                Next i
                            End If
                            tn = tnChildHead.Nodes.Add("", "Tournaments", 16, 16)
                            ' The Tournaments folder is listed the same way; RAPI is disconnected
                            ' only after all three folders have been read.
                            flist1 = lRAPI.EnumFiles(sAppPath & "\Tournaments\*.*")
                            If Not flist1 Is Nothing Then
                                Dim i As Integer
                                For i = 0 To flist1.Count - 1
                                    Dim sVer1 As String = flist1.Item(i).FileName
                                    Dim sSplit1() As String = sVer1.Split(".")
                                    If sSplit1.Length > 2 Then
                                        tnChild = tn.Nodes.Add("", sSplit1(0) & " " & sSplit1(1) & " - " & sSplit1(2), 17, 17)
                                        tnChild.Tag = "x" & sVer1
                                    End If
                                Next i
                            End If
                            lRAPI.Disconnect()
                        Else
                            ' The "m" tag marks a device that lacks the program; none of the
                            ' double-click cases handle it.
                            tnChild = tnChildHead.Nodes.Add("", "{Device found without MireVan Mobile}", 15, 15)
                            tnChild.Tag = "m"
                        End If
                    Else
                        ' This node has no Tag, so it is only a status line.
                        tnChildHead.Nodes.Add("", "{Mobile Device Not Connected}", 15, 15)
                    End If
                    End Using
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            tvwBowling.EndUpdate()
        End Try
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmBowlerInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The switch button's icon is taken from the first image in img32x32 when the form loads.
        btnSwitch.Image = img32x32.Images(0)
    End Sub

    Private Sub tvwBowling_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwBowling.AfterSelect

    End Sub

    Private Sub XpLinkedLabelIcon5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewPractice.Load

    End Sub

    ''' <summary>
    ''' A new practice is created by passing ID 0 along with the bowler ID. After the modal dialog
    ''' closes, the tree is rebuilt so the new session appears.
    ''' </summary>
    Private Sub btnNewPractice_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewPractice.LinkClicked
        Dim frm As New frmPractice
        frm.issLoadData(0, txtBowlerID.Text)
        frm.ShowDialog()
        issLoadBowler(txtBowlerID.Text)
    End Sub

    Private Sub XpLinkedLabelIcon6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewPractice.Load

    End Sub

    ''' <summary>
    ''' CStr of a Nothing tag gives "", and OrElse stops there, so Substring never runs on an
    ''' untagged node. Any selection not starting with "p" gets a prompt. Otherwise the ID after the
    ''' prefix goes to the dialog, and the tree reloads once the dialog closes.
    ''' </summary>
    Private Sub XpLinkedLabelIcon6_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewPractice.LinkClicked
        If tvwBowling.SelectedNode Is Nothing Then Exit Sub
        If CStr(tvwBowling.SelectedNode.Tag) = "" OrElse tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1) <> "p" Then
            MessageBox.Show("Please select a practice session to view.")
            Exit Sub
        End If
        Dim frm As New frmPractice
        frm.issLoadData(tvwBowling.SelectedNode.Tag.ToString.Substring(1), txtBowlerID.Text)
        frm.ShowDialog()
        issLoadBowler(txtBowlerID.Text)
    End Sub

    ''' <summary>
    ''' Routes a double-click by the first letter of the selected node's Tag to the matching view
    ''' handler or report. Untagged nodes and letters with no case are ignored, and any exception is
    ''' shown in a message box.
    ''' </summary>
    Private Sub tvwBowling_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tvwBowling.DoubleClick
        Try
            If Not tvwBowling.SelectedNode Is Nothing Then
                If CStr(tvwBowling.SelectedNode.Tag) <> "" Then
                    Select Case tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1)
                        Case "p"
                            XpLinkedLabelIcon6_LinkClicked(sender, e)
                        Case "t"
                            btnViewTournament_LinkClicked(sender, e)
                        Case "l"
                            btnViewLeague_LinkClicked(sender, e)
                        Case "d"
                            ' A day node opens its parent. The selection moves up to the league or
                            ' tournament and this handler runs again, which then reaches the "l"
                            ' or "t" case. The parent's Tag is read late-bound.
                            Dim sTemp As String = tvwBowling.SelectedNode.Parent.Tag.substring(0, 1)
                            If sTemp = "t" Then
                                tvwBowling.SelectedNode = tvwBowling.SelectedNode.Parent
                                tvwBowling_DoubleClick(sender, e)
                            ElseIf sTemp = "l" Then
                                tvwBowling.SelectedNode = tvwBowling.SelectedNode.Parent
                                tvwBowling_DoubleClick(sender, e)
                            End If
                        Case "r"
                            ' The text after "r" is the report number, and it is passed together
                            ' with the current bowler ID.
                            basReports.issPrintReport(tvwBowling.SelectedNode.Tag.ToString.Substring(1), txtBowlerID.Text)
                    End Select
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub XpLinkedLabelIcon1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifyInfo.Load

    End Sub

    ''' <summary>
    ''' Opens the bowler dialog for the current ID with 1 as the second argument, then reloads so
    ''' edited details and the header show.
    ''' </summary>
    Private Sub btnModifyInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifyInfo.LinkClicked
        Dim frm As New frmNewBowler
        frm.issLoadData(txtBowlerID.Text, 1)
        frm.ShowDialog()
        issLoadBowler(txtBowlerID.Text)
    End Sub

    Private Sub btnNewLeague_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewLeague.Load

    End Sub

    ''' <summary>
    ''' A new league is created by passing ID 0 and the bowler ID; the tree reloads after the dialog
    ''' closes so the league and its average appear.
    ''' </summary>
    Private Sub btnNewLeague_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewLeague.LinkClicked
        Dim frm As New frmLeagueSetup
        frm.issLoadData(0, txtBowlerID.Text)
        frm.ShowDialog()
        issLoadBowler(txtBowlerID.Text)
    End Sub

    Private Sub XpLinkedLabelIcon2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewLeague.Load

    End Sub

    ''' <summary>
    ''' Unlike the practice view, a selection that is not a league is ignored here without any
    ''' prompt.
    ''' </summary>
    Private Sub btnViewLeague_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewLeague.LinkClicked
        If tvwBowling.SelectedNode Is Nothing Then Exit Sub
        If CStr(tvwBowling.SelectedNode.Tag) <> "" AndAlso tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1) = "l" Then
            Dim frm As New frmLeagueSetup
            frm.issLoadData(tvwBowling.SelectedNode.Tag.ToString.Substring(1), txtBowlerID.Text)
            frm.ShowDialog()
            issLoadBowler(txtBowlerID.Text)
        End If
    End Sub

    Private Sub btnNewTournament_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTournament.Load

    End Sub

    ''' <summary>
    ''' A new tournament is started with ID 0 in the same way as a new league, followed by a reload.
    ''' </summary>
    Private Sub btnNewTournament_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTournament.LinkClicked
        Dim frm As New frmTourneySetup
        frm.issLoadData(0, txtBowlerID.Text)
        frm.ShowDialog()
        issLoadBowler(txtBowlerID.Text)
    End Sub

    Private Sub btnViewTournament_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewTournament.Load

    End Sub

    ''' <summary>
    ''' Opens the tournament dialog only for nodes tagged "t", passing the ID after the prefix.
    ''' Other selections are ignored, and the tree reloads after the dialog closes.
    ''' </summary>
    Private Sub btnViewTournament_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewTournament.LinkClicked
        If tvwBowling.SelectedNode Is Nothing Then Exit Sub
        If CStr(tvwBowling.SelectedNode.Tag) <> "" AndAlso tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1) = "t" Then
            Dim frm As New frmTourneySetup
            frm.issLoadData(tvwBowling.SelectedNode.Tag.ToString.Substring(1), txtBowlerID.Text)
            frm.ShowDialog()
            issLoadBowler(txtBowlerID.Text)
        End If
    End Sub

    Private Sub XpLinkedLabelIcon4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewBall.Load

    End Sub

    Private Sub btnAddBall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddBall.Load

    End Sub
End Class
