' Partial form code that installs the mobile companion program on a connected Windows CE device
' over RAPI, exports one tournament to that device, opens the import dialog, and manages oil
' patterns from the tree. The export reads the tournament, its days, games and frames from the
' local database, copies them into a sollatraTournaments dataset and remaps bowler, house and ball
' IDs to the device's IDs. The remapping works by looking up names and ball models, not by reusing
' local IDs. The dataset is written as XML to a local Temp folder, copied to the device, and then
' the device's bowler XML is replaced. Every device step sits between RAPI Connect and Disconnect,
' and most handlers call issLoadBowler afterwards to refresh the form. Tree nodes carry a tag
' whose first character marks the node kind, and the rest of the tag is an ID or file name.
Imports System.IO
Imports System.Data.OleDb
Imports OpenNETCF.Desktop.Communication

Partial Public Class frmBowlerInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the install folder on the device, replaces FenreVio.exe and Splits.txt with the
    ''' copies in the FenreVio folder under the startup path, and adds a Start Menu shortcut only
    ''' when none exists.
    ''' </summary>
    Private Sub cmInstall_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmInstall.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Every RAPI call below needs this connection, which Connect opens and Disconnect ends
            ' once all copies are done.
            Dim MobileRapi As New RAPI
            MobileRapi.Connect()
            Dim sDestDir As String
            Dim sSource As String
            sDestDir = "\Program files\FenreVio"
            sSource = Application.StartupPath() & "\FenreVio"
            'first create the directory
            MobileRapi.CreateDeviceDirectory(sDestDir)

            'now try to delete previous files
            If MobileRapi.DeviceFileExists(sDestDir & "\FenreVio.exe") = True Then
                MobileRapi.DeleteDeviceFile(sDestDir & "\FenreVio.exe")
            End If
            If MobileRapi.DeviceFileExists(sDestDir & "\Splits.txt") = True Then
                MobileRapi.DeleteDeviceFile(sDestDir & "\Splits.txt")
            End If


            ' The old files were deleted just above, so these copies put fresh files in place of
            ' the previous install.
            MobileRapi.CopyFileToDevice(sSource & "\FenreVio.exe", sDestDir & "\FenreVio.exe")
            MobileRapi.CopyFileToDevice(sSource & "\Splits.txt", sDestDir & "\Splits.txt")
            ' The shortcut target is wrapped in quotes so the space in "\Program files" stays part
            ' of a single path.
            If MobileRapi.DeviceFileExists("\windows\start menu\programs\fenreVio.lnk") = False Then
                MobileRapi.CreateDeviceShortcut("\Windows\Start Menu\Programs\FenreVio.lnk", _
                        """" & sDestDir & "\FenreVio.exe" & """")
            End If
            MobileRapi.Disconnect()
            MessageBox.Show("MireVan Mobile has been installed on your mobile device!")
            ' Reloads the current bowler so the form shows data as it stands after the install.
            issLoadBowler(txtBowlerID.Text)
            Cursor.Current = Cursors.Default
        Catch exp As Exception
            MessageBox.Show(exp.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Exports the tournament with the given ID. If the user declines to overwrite an existing
    ''' device file, it disconnects and leaves before the bowler file is updated; the Finally block
    ''' still resets the cursor.
    ''' </summary>
    Public Sub issExportTournament(ByVal iTournamentID As Integer)
        ' --- export a single event to mobile
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim dsTournament As New sollatraTournaments
            Dim dtCur As DataTable
            ' The WHERE clause matches one TournamentID, and the file name is built from Rows(0).
            ' If no row is found, the resulting exception is caught and shown.
            dtCur = basDataAccess.csiGetDataTable("SELECT TournamentID, BowlerID, TournamentName, Status, StartDate, EndDate, WantedAvg, TeamName, Member1, Member2, Member3, Member4 FROM tblTournaments WHERE TournamentID=" & iTournamentID, myApp.myCn)
            Dim odrCur As DataRow
            Dim odrNew As DataRow
            Dim odcCur As DataColumn
            Dim iNewBowlerID As Integer
            Dim sDest As String
            Dim sSource As String
            Dim sNewFile As String
            Dim sExports As String
            Dim iNewHouseID As Integer
            ' --- setup the name of the file  
            sNewFile = XpSoftBarrier1.HeaderText.Trim.ToLower.Replace(" ", ".") & "." & dtCur.Rows(0).Item("TournamentName").ToString
            ' --- get this bowlers info in a dataset
            Dim MobileRapi As New RAPI

            MobileRapi.Connect()

            Dim dsBowlers As sollatraBowlers

            ' The device's bowler dataset is passed to every ID lookup below and is written back
            ' to the device at the end of the export.
            dsBowlers = issgetRemoteBowlerDS(MobileRapi)

            ' --- add tournaments
            For Each odrCur In dtCur.Rows
                odrNew = dsTournament.Tables("tblTournaments").NewRow
                ' Turns the local BowlerID into a name, with nz giving "" for a missing name, and
                ' then into the device's BowlerID. iNewBowlerID is reused later when ball lookups
                ' are done for days and frames.
                iNewBowlerID = issGetRemoteBowlerID(dsBowlers, clsUtilities.nz(clsUtilities.issDlookup("tblBowlers", "BowlerName", "BowlerID=" & odrCur.Item("BowlerID"), myApp.myCn), ""))
                ' Columns are copied by name into the matching device table, and only BowlerID is
                ' replaced with the remapped value.
                For Each odcCur In dtCur.Columns
                    Select Case odcCur.ColumnName
                        Case "BowlerID"
                            odrNew.Item(odcCur.ColumnName) = iNewBowlerID
                        Case Else
                            odrNew.Item(odcCur.ColumnName) = odrCur.Item(odcCur.ColumnName)
                    End Select
                Next
                dsTournament.Tables("tblTournaments").Rows.Add(odrNew)
            Next

            ' --- Add TournamentDays
            dtCur = New DataTable
            ' The column copy below matches columns by name, so the aliases (Food, Cleaning,
            ' Hotel) must match the column names of tblTournamentDays in sollatraTournaments, or the
            ' assignment fails.
            dtCur = basDataAccess.csiGetDataTable("SELECT TournamentDayID, TournamentID, HouseID, BallID, PlayDate, Lanes, Comments, PointsWon, PointsLost, EntryFeeCost, EntryFeeWon, BracketsCost, BracketsWon, SidePotsCost, SidePotsWon, NumberOfGames, PatternID, Gas, FoodCosts AS Food, DryCleaning AS Cleaning, Equipment, OtherCosts, MotelCosts AS Hotel FROM tblTournamentDays WHERE TournamentID=" & iTournamentID, myApp.myCn)
            Dim iBallID As Integer
            For Each odrCur In dtCur.Rows
                odrNew = dsTournament.Tables("tblTournamentDays").NewRow
                ' A null HouseID becomes 0 before the name lookup, and a missing house name
                ' becomes "", before the device house ID is fetched.
                iNewHouseID = issGetRemoteHouseID(MobileRapi, clsUtilities.nz(clsUtilities.issDlookup("tblHouses", "HouseName", "HouseID=" & clsUtilities.nz(odrCur.Item("HouseID"), 0), myApp.myCn), ""))
                ' The local ball is resolved to its Model, and the model is resolved to a device
                ' ball ID for this bowler.
                iBallID = issGetRemoteBallID(dsBowlers, txtBowlerID.Text, _
                        iNewBowlerID, clsUtilities.nz(clsUtilities.issDlookup("tblBowlerBalls", "Model", "BowlerBallID=" & clsUtilities.nz(odrCur.Item("BallID"), 0), myApp.myCn), ""))
                For Each odcCur In dtCur.Columns
                    Select Case odcCur.ColumnName
                        Case "BallID"
                            odrNew.Item(odcCur.ColumnName) = iBallID
                        ' These columns get "0" when the local value is null; every other column
                        ' is copied as it is.
                        Case "PatternID", "Hotel", "Food", "Cleaning", "Gas", "Equipment", "OtherCosts", "NumberOfGames"
                            odrNew.Item(odcCur.ColumnName) = clsUtilities.nz(odrCur.Item(odcCur.ColumnName), "0")
                        Case "HouseID"
                            odrNew.Item(odcCur.ColumnName) = iNewHouseID
                        Case Else
                            odrNew.Item(odcCur.ColumnName) = odrCur.Item(odcCur.ColumnName)
                    End Select
                Next
                dsTournament.Tables("tblTournamentDays").Rows.Add(odrNew)
            Next

            ' --- get the games
            dtCur = New DataTable
            ' Games link to a tournament day through their TournamentID column, which is joined to
            ' TournamentDayID. This collects every game of every day of the tournament.
            dtCur = basDataAccess.csiGetDataTable("SELECT GameID, GameNo, tblGames.TournamentID, Score " & _
                        "FROM tblGames INNER JOIN tblTournamentDays ON tblGames.TournamentID=tblTournamentDays.TournamentDayID " & _
                        "WHERE tblTournamentDays.TournamentID=" & iTournamentID, myApp.myCn)
            For Each odrCur In dtCur.Rows
                Dim odrNewFrame As DataRow
                Dim dtFrames As DataTable
                odrNew = dsTournament.Tables("tblGames").NewRow
                For Each odcCur In dtCur.Columns
                    ' Games keep their local GameID, so the frames copied below still point to the
                    ' right game rows.
                    odrNew.Item(odcCur.ColumnName) = odrCur.Item(odcCur.ColumnName)
                Next
                dsTournament.Tables("tblGames").Rows.Add(odrNew)
                ' --- now cycle thru the frames
                dtFrames = basDataAccess.csiGetDataTable( _
                    "SELECT FrameID, tblFrames.GameID, BallID, FrameNo, Ball1, Ball2, Ball3, FrameScore, Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed, " & _
                    "Split, Ball1Speed, Ball2Speed, TargetArea,TargetBoard, TargetResult, FeetBoard, " & _
                    "Notes, LaneNo, PocketHit, UseTargetArea, UseFeetStart, UseBallSpeed, UseBallSelection " & _
                    "FROM tblFrames " & _
                    "WHERE GameID=" & odrCur.Item("GameID"), myApp.myCn)
                ' Each game's frames are queried separately, and each frame's BallID is remapped
                ' to the device ball in the same way as the day's ball.
                Dim iNewBall As Integer
                For Each odrNewFrame In dtFrames.Rows
                    iNewBall = issGetRemoteBallID(dsBowlers, txtBowlerID.Text, _
                            iNewBowlerID, clsUtilities.nz(clsUtilities.issDlookup("tblBowlerBalls", "Model", "BowlerBallID=" & clsUtilities.nz(odrNewFrame.Item("BallID"), 0), myApp.myCn), ""))
                    odrNew = dsTournament.Tables("tblFrames").NewRow
                    For Each odcCur In dtFrames.Columns
                        Select Case odcCur.ColumnName
                            Case "BallID"
                                odrNew.Item("BallID") = iNewBall
                            Case Else
                                odrNew.Item(odcCur.ColumnName) = odrNewFrame.Item(odcCur.ColumnName)
                        End Select
                    Next
                    dsTournament.Tables("tblFrames").Rows.Add(odrNew)
                Next
            Next
            ' --- made this far save to file
            sDest = Application.StartupPath & "\" & "Temp"
            ' The Temp folder under the startup path is created on first use.
            If Directory.Exists(sDest) = False Then
                Directory.CreateDirectory(sDest)
            End If
            ' Worked example: a header of "Jane Doe" and a tournament named "Open" give
            ' "jane.doe.Open", and this line makes it "jane.doe.Open.xml".
            sNewFile = sNewFile & ".xml"
            sDest = sDest & "\" & sNewFile
            ' Writes every table of the tournament dataset into the single XML file.
            dsTournament.WriteXml(sDest)
            sExports = "\Program files\FenreVio\Tournaments"
            ' --- create the directory if not there
            Try
                ' An exception here is swallowed, so an existing Tournaments folder does not stop
                ' the export.
                MobileRapi.CreateDeviceDirectory(sExports)
            Catch exp As Exception
                ' --- directory already there delete file and transfer
            End Try
            ' --- if there already delete it
            If MobileRapi.DeviceFileExists(sExports & "\" & sNewFile) = True Then
                ' On No, nothing is copied. The local XML stays in Temp, and the device bowler
                ' file is left unchanged.
                If MessageBox.Show("This event already exists on your mobile device.  Do you want to overwrite it?", _
                    "Overwrite", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    MobileRapi.Disconnect()
                    Exit Sub
                Else
                    MobileRapi.DeleteDeviceFile(sExports & "\" & sNewFile)
                End If
            End If
            ' Any earlier copy was removed above, so this puts the new event file in its place.
            MobileRapi.CopyFileToDevice(sDest, sExports & "\" & sNewFile)

            ' --- add the new bowler
            sSource = "\Program files\FenreVio\dsBowlers.xml"

            ' --- had to start saving local xml to handle different languages
            sNewFile = Application.StartupPath & "\tmpBowler.xml"
            ' The bowler dataset, including anything the ID lookups did to it, replaces
            ' dsBowlers.xml on the device.
            dsBowlers.WriteXml(sNewFile)

            If MobileRapi.DeviceFileExists(sSource) = True Then
                MobileRapi.DeleteDeviceFile(sSource)
            End If
            MobileRapi.CopyFileToDevice(sNewFile, sSource)
            MobileRapi.Disconnect()
            MessageBox.Show("Data Tranfered")
        Catch exp As Exception
            MessageBox.Show(exp.ToString)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Opens the transfer dialog for the selected node. The parent node's text gives the event
    ''' type, and the tag minus its first character gives the file name. If no node is selected, or
    ''' the node has no parent, the exception is caught and shown.
    ''' </summary>
    Private Sub cmImport_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles cmImport.Click
        Try
            Dim tvnCur As TreeNode
            tvnCur = Me.tvwBowling.SelectedNode

            Dim xCur As New frmDateTransfer
            xCur.sEventType = tvnCur.Parent.Text
            ' The node shows "first last - event"; issGetEventID looks the event up by its name.
            xCur.lblHeader.Text = tvnCur.Text.Substring(tvnCur.Text.IndexOf(" - ") + 3)
            xCur.sFileName = tvnCur.Tag.ToString.Substring(1)
            xCur.giBowlerID = txtBowlerID.Text
            xCur.ShowDialog()
            ' Reloads the bowler after the dialog closes, so imported events show up in the form.
            issLoadBowler(txtBowlerID.Text)
        Catch exp As Exception
            MessageBox.Show(exp.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the print selection form set to the all-games report.
    ''' </summary>
    Private Sub btnALlScores_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmP As frmPrintSelect = New frmPrintSelect
        frmP.issLoadReportSelection(frmPrintSelect.iReport.AllGames)
        frmP.ShowDialog()
    End Sub
    Private Sub XpTaskBoxSpecial5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub XpTaskBoxSpecial5_Load_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Opens the oil pattern form loaded with pattern ID 0, then reloads the bowler so any saved
    ''' pattern shows up in the tree.
    ''' </summary>
    Private Sub XpLinkedLabelIcon4_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpLinkedLabelIcon4.LinkClicked
        Dim xCur As New frmOilPatterns
        xCur.issLoadOil(0)
        xCur.ShowDialog()
        ' --- reload
        issLoadBowler(txtBowlerID.Text)
    End Sub
    Private Sub XpLinkedLabelIcon4_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpLinkedLabelIcon4.Load
    End Sub
    Private Sub XpLinkedLabelIcon3_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpLinkedLabelIcon3.LinkClicked
        ' --- open selected oil pattern
        If Not Me.tvwBowling.SelectedNode Is Nothing Then
            ' Only nodes whose tag starts with "o" are oil patterns. Other nodes, untagged ones
            ' included, are ignored.
            If CStr(Me.tvwBowling.SelectedNode.Tag) <> "" AndAlso Me.tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1) = "o" Then
                Dim xCur As New frmOilPatterns
                ' Substring(1) drops the "o" prefix, so a tag of "o12" loads pattern 12.
                xCur.issLoadOil(Me.tvwBowling.SelectedNode.Tag.ToString.Substring(1))
                xCur.ShowDialog()
                ' --- reload
                issLoadBowler(txtBowlerID.Text)
            End If
        End If
    End Sub
    Private Sub XpLinkedLabelIcon3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpLinkedLabelIcon3.Load
    End Sub
    ''' <summary>
    ''' Deletes the selected oil pattern after confirmation. Only nodes whose tag starts with "o"
    ''' are acted on, and patterns that are still in use need a second confirmation.
    ''' </summary>
    Private Sub XpLinkedLabelIcon2_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpLinkedLabelIcon2.LinkClicked
        ' --- delete selected oil pattern
        Try
            If Not Me.tvwBowling.SelectedNode Is Nothing Then
                If Me.tvwBowling.SelectedNode.Tag.ToString.Length > 0 Then
                    If Me.tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1) = "o" Then
                        ' After OK, row counts that use this pattern are read from practices,
                        ' league days and tournament days, with nz treating a null count as "0".
                        ' All three lookups run because the test uses Or, and any count above zero
                        ' brings up the second Yes/No prompt.
                        If MessageBox.Show("Ok to delete this oil pattern?", "Delete", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                            ' --- check if anything using this pattern
                            If clsUtilities.nz(clsUtilities.issDlookup("tblPractices", "Count(PracticeID)", "PatternID=" & Me.tvwBowling.SelectedNode.Tag.ToString.Substring(1), myApp.myCn), "0") > 0 Or _
                                clsUtilities.nz(clsUtilities.issDlookup("tblLeagueDays", "Count(LeagueDayID)", "PatternID=" & Me.tvwBowling.SelectedNode.Tag.ToString.Substring(1), myApp.myCn), "0") > 0 Or _
                                clsUtilities.nz(clsUtilities.issDlookup("tblTournamentDays", "Count(TournamentDayID)", "PatternID=" & Me.tvwBowling.SelectedNode.Tag.ToString.Substring(1), myApp.myCn), "0") > 0 Then
                                If MessageBox.Show("This Pattern is being used on one or more Practices / Leagues / Tournaments." & vbCrLf & _
                                                "Are you sure you still want to do this?", "Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                                    ' Exit Sub still passes through the Finally block, which
                                    ' closes the connection only if it is open.
                                    Exit Sub
                                End If
                            End If
                            ' The pattern ID is passed as a positional OleDb parameter, converted
                            ' with CInt from the tag without its prefix.
                            Dim myDelCmd As New OleDbCommand("DELETE FROM tblPatterns WHERE patternID=?", myApp.myCn)
                            myDelCmd.Parameters.Add(New OleDbParameter("?", CInt(Me.tvwBowling.SelectedNode.Tag.ToString.Substring(1))))
                            ' The shared connection is opened only for this command and is closed
                            ' again in the Finally block.
                            myApp.myCn.Open()
                            myDelCmd.ExecuteNonQuery()
                            ' The node is removed from the tree directly, without reloading the
                            ' bowler, once the DELETE has run.
                            Me.tvwBowling.SelectedNode.Remove()
                        End If
                    End If
                End If
            End If
        Catch exp As Exception
            ' Any failure, including a node with no tag, is shown as exception text, and the
            ' Finally block then closes the connection.
            MessageBox.Show(exp.ToString)
        Finally
            If myApp.myCn.State = ConnectionState.Open Then
                myApp.myCn.Close()
            End If
        End Try
    End Sub
    Private Sub XpLinkedLabelIcon2_Load_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles XpLinkedLabelIcon2.Load
    End Sub
End Class
