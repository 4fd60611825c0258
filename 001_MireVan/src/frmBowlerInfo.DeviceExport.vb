' Exports one practice or one league from the local database to a handheld over RAPI as an XML
' file. Each export reads the event's row, its games and their frames from the local connection,
' swaps local bowler, house and ball IDs for the IDs the device uses, and fills a typed dataset.
' The device's bowler dataset is loaded once per export and shared by the bowler and ball lookups,
' which add missing rows to it in memory; it is written back to the device only after the event
' file is copied. The house lookup instead reads the device's centers file on every call and
' rewrites it whenever it adds a house.
Imports OpenNETCF.Desktop.Communication
Imports System.IO

Partial Public Class frmBowlerInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the device bowler whose name matches sName exactly, doubling apostrophes for the
    ''' Select filter; if none exists, a row is added in memory with the next ID. The new ID is the
    ''' highest BowlerID from the descending lookup plus one, with an empty table counting as 0: IDs
    ''' 3 and 7 give 8, no rows give 1. Any exception is shown and the function returns 0.
    ''' </summary>
    Public Function issGetRemoteBowlerID(ByRef dsRemote As sollatraBowlers, ByVal sName As String) As Integer

        Try
            Dim dRows() As DataRow = dsRemote.Tables("tblBowlers").Select("BowlerName='" & Replace(sName, "'", "''") & "'")
            If dRows.GetUpperBound(0) >= 0 Then
                Return dRows(0)("BowlerID")
            Else
                Dim drAdd As DataRow = dsRemote.Tables("tblBowlers").NewRow
                drAdd("BowlerName") = sName
                drAdd("BowlerID") = clsUtilities.nz(clsUtilities.issDlookup("BowlerID", "1=1", "BowlerID DESC", dsRemote.Tables("tblBowlers")), "0") + 1
                ' The row goes only into the in-memory dataset; it reaches the device only when
                ' the caller writes dsRemote back.
                dsRemote.Tables("tblBowlers").Rows.Add(drAdd)

                Return drAdd("BowlerID")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Unlike the bowler lookup, this works directly on the device's centers file: it copies the
    ''' file to a local temp file, searches tblHouses by name and, for a new house, appends a row
    ''' and replaces the device file. Returns 0 when the device has no centers file, and 0 after
    ''' showing any exception.
    ''' </summary>
    Public Function issGetRemoteHouseID(ByVal myDevice As RAPI, ByVal sName As String) As Integer
        Try
            Dim sRemoteFile = "\Program files\FenreVio\dsCenters.xml"
            Dim LocalFile As String = Application.StartupPath & "\tmpDevice.xml"
            ' Clears any temp copy left by an earlier call; File.Delete does not throw when the
            ' file is absent.
            File.Delete(LocalFile)
            Dim drExists As Boolean = myDevice.DeviceFileExists(sRemoteFile)

            ' then again, there might not be an xml file there, and everything still works
            If drExists Then

                myDevice.CopyFileFromDevice(LocalFile, sRemoteFile)
                Dim dsLocal = New DataSet
                dsLocal.ReadXml(LocalFile, XmlReadMode.InferSchema)
                Dim dRows() As DataRow = dsLocal.Tables("tblHouses").Select("HouseName='" & Replace(sName, "'", "''") & "'")
                If dRows.GetUpperBound(0) >= 0 Then
                    Return dRows(0)("HouseID")
                Else
                    Dim drAdd As DataRow = dsLocal.Tables("tblHouses").NewRow
                    drAdd("HouseName") = sName
                    ' The file's columns are read as text, so the highest ID is found by number, not by
                    ' text order, in which 9 comes after 10.
                    Dim iMaxHouseID As Integer = 0
                    For Each drHouse As DataRow In dsLocal.Tables("tblHouses").Rows
                        If CInt(drHouse("HouseID")) > iMaxHouseID Then iMaxHouseID = CInt(drHouse("HouseID"))
                    Next
                    drAdd("HouseID") = iMaxHouseID + 1
                    ' Lane count comes from the local database's house of the same name,
                    ' defaulting to 12 when none is found.
                    drAdd("NumberLanes") = clsUtilities.nz(clsUtilities.issDlookup("tblHouses", "NumberLanes", "HouseName='" & Replace(sName, "'", "''") & "'", myApp.myCn), 12)
                    dsLocal.Tables("tblHouses").Rows.Add(drAdd)
                    dsLocal.WriteXml(LocalFile)
                    ' The device file is deleted before copying so the rewritten local XML
                    ' replaces it.
                    myDevice.DeleteDeviceFile(sRemoteFile)
                    myDevice.CopyFileToDevice(LocalFile, sRemoteFile)
                    Return drAdd("HouseID")
                End If
            Else
                ' With no centers file the house ID stays 0 and no file is created on the device.
                Return 0
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' A new ball gets the highest BowlerBallID in the whole table plus one, not per bowler, so IDs
    ''' stay unique across bowlers. As with the bowler lookup, new rows exist only in ds until the
    ''' caller writes it to the device; any exception is shown and 0 is returned.
    ''' </summary>
    Public Function issGetRemoteBallID(ByRef ds As sollatraBowlers, ByVal iBowlerID As Integer, ByVal iRemoteBowlerID As Integer, ByVal sName As String) As Integer
        Try
            ' Balls are matched by model name among the device bowler's own balls.
            Dim dRows() As DataRow = ds.Tables("tblBowlerBalls").Select("BowlerID=" & iRemoteBowlerID & " AND Model='" & Replace(sName, "'", "''") & "'")
            If dRows.GetUpperBound(0) >= 0 Then
                Return dRows(0)("BowlerBallID")
            Else
                Dim drAdd As DataRow = ds.Tables("tblBowlerBalls").NewRow
                drAdd("BowlerID") = iRemoteBowlerID
                drAdd("Model") = sName
                drAdd("BowlerBallID") = clsUtilities.nz(clsUtilities.issDlookup("BowlerBallID", "1=1", "BowlerBallID DESC", ds.Tables("tblBowlerBalls")), "0") + 1

                ds.Tables("tblBowlerBalls").Rows.Add(drAdd)

                Return drAdd("BowlerBallID")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try


    End Function

    ''' <summary>
    ''' Builds a practice file for the device from one local practice, its games and their frames,
    ''' then copies it and the updated bowler dataset to the handheld. Columns are copied by name,
    ''' so each selected column must exist in the matching sollatraPractices table; only BowlerID,
    ''' HouseID and BallID are remapped to device IDs, while PracticeID, GameID and FrameID keep
    ''' their local values.
    ''' </summary>
    Sub issExportPractice(ByVal iPracticeID As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim myDS As New sollatraPractices
            Dim myNewRow As DataRow, mydr As DataRow
            Dim myDT As DataTable

            myDT = csiGetDataTable("SELECT PracticeID, HouseID, BowlerID, BallID, PracticeDate, Description, Status, LaneNos, LaneCondition, WantedAvg,NumberOfGames, EntryFeeCost, EntryFeeWon, BracketsCost, BracketsWon, SidePotsCost, SidePotsWon, Comments, PatternID FROM tblPractices WHERE PracticeID=" & iPracticeID, myApp.myCn)
            Dim myc As DataColumn
            Dim mydevice As New RAPI, sRemoteBowl, sRemoteDB As String
            Dim sRemoteDir = "\Program files\FenreVio\Practices"
            Dim sFileName As String
            ' The practice row must exist. Without it, Rows(0) throws into the Catch before the
            ' device is connected. The date is written as the handheld names its practice files
            ' (MM-dd-yyyy), so the games scored there are saved back into this file.
            sFileName = XpSoftBarrier1.HeaderText.Trim.ToLower.Replace(" ", ".") & "." & Format(myDT.Rows(0)("PracticeDate"), "MM-dd-yyyy")
            Dim sLocalDir = Application.StartupPath & "\Temp"
            Dim iRemoteBowlerID As Integer
            Dim iRemoteHouseID As Integer
            Dim dsRemoteBowler As sollatraBowlers
            ' The connection is opened before any lookup because both the house lookup and
            ' issgetRemoteBowlerDS talk to the device; the bowler dataset fetched here is shared
            ' by every lookup below.
            mydevice.Connect()
            dsRemoteBowler = issgetRemoteBowlerDS(mydevice)

            For Each mydr In myDT.Rows
                myNewRow = myDS.Tables("tblPractices").NewRow
                iRemoteBowlerID = issGetRemoteBowlerID(dsRemoteBowler, clsUtilities.nz(clsUtilities.issDlookup("tblBowlers", "BowlerName", "BowlerID=" & mydr("BowlerID"), myApp.myCn), ""))

                iRemoteHouseID = issGetRemoteHouseID(mydevice, clsUtilities.nz(clsUtilities.issDlookup("tblHouses", "HouseName", "HouseID=" & clsUtilities.nz(mydr("HouseID"), 0), myApp.myCn), ""))
                ' The ball is looked up under the device bowler ID just resolved, so a model
                ' missing for that bowler is added to that bowler.
                Dim iRemoteBallID As Integer = issGetRemoteBallID(dsRemoteBowler, txtBowlerID.Text, iRemoteBowlerID, clsUtilities.nz(clsUtilities.issDlookup("tblBowlerBalls", "Model", "BowlerBallID=" & clsUtilities.nz(mydr("BallID"), 0), myApp.myCn), ""))

                For Each myc In myDT.Columns
                    Select Case myc.ColumnName
                        Case "BowlerID"
                            myNewRow(myc.ColumnName) = iRemoteBowlerID
                        Case "HouseID"
                            myNewRow(myc.ColumnName) = iRemoteHouseID
                        Case "BallID"
                            myNewRow(myc.ColumnName) = iRemoteBallID
                        Case Else
                            myNewRow(myc.ColumnName) = mydr(myc.ColumnName)
                    End Select
                Next
                myDS.Tables("tblPractices").Rows.Add(myNewRow)
            Next

            ' myDT is reused for this practice's games, which are copied with their local IDs
            ' unchanged.
            myDT = New DataTable
            myDT = csiGetDataTable("SELECT GameID, GameNo, PracticeID, Score FROM tblGames WHERE PracticeID=" & iPracticeID, myApp.myCn)

            Dim myCFDR As DataTable, myFDR As DataRow
            For Each mydr In myDT.Rows
                myNewRow = myDS.Tables("tblGames").NewRow
                For Each myc In myDT.Columns
                    myNewRow(myc.ColumnName) = mydr(myc.ColumnName)
                Next
                myDS.Tables("tblGames").Rows.Add(myNewRow)

                ' Frames are fetched per game, and each frame's own BallID is remapped separately
                ' because a frame can use a different ball than the practice.
                myCFDR = csiGetDataTable("SELECT FrameID, tblFrames.GameID, BallID, FrameNo, Ball1, Ball2, Ball3, FrameScore, Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed, Split, Ball1Speed, Ball2Speed, TargetArea,TargetBoard, TargetResult, FeetBoard, Notes, LaneNo, PocketHit, UseTargetArea, UseFeetStart, UseBallSpeed, UseBallSelection FROM tblFrames WHERE GameID=" & mydr("GameID"), myApp.myCn)

                For Each myFDR In myCFDR.Rows
                    ' iRemoteBowlerID still holds the value set in the practice loop above, which
                    ' reads a single practice row.
                    Dim iRemoteBall As Integer = issGetRemoteBallID(dsRemoteBowler, txtBowlerID.Text, iRemoteBowlerID, clsUtilities.nz(clsUtilities.issDlookup("tblBowlerBalls", "Model", "BowlerBallID=" & clsUtilities.nz(myFDR("BallID"), 0), myApp.myCn), ""))
                    myNewRow = myDS.Tables("tblFrames").NewRow
                    For Each myc In myCFDR.Columns
                        Select Case myc.ColumnName
                            Case "BallID"
                                myNewRow(myc.ColumnName) = iRemoteBall
                            Case Else
                                myNewRow(myc.ColumnName) = myFDR(myc.ColumnName)
                        End Select
                    Next
                    myDS.Tables("tblFrames").Rows.Add(myNewRow)
                Next
            Next

            If Not Directory.Exists(sLocalDir) Then
                Directory.CreateDirectory(sLocalDir)
            End If
            ' Example: a header of 'Team One' gives 'team.one.' plus the MM-dd-yyyy date plus
            ' '.xml'; sLocalDir then becomes the full local file path.
            sFileName = sFileName & ".xml"
            sLocalDir = sLocalDir & "\" & sFileName
            myDS.WriteXml(sLocalDir)

            sRemoteBowl = sRemoteDir & "\" & sFileName

            ' Any exception from creating the device folder is swallowed, so an already existing
            ' folder does not stop the export.
            Try
                mydevice.CreateDeviceDirectory(sRemoteDir)
            Catch ex As Exception

            End Try

            If mydevice.DeviceFileExists(sRemoteBowl) Then
                ' Answering No disconnects and exits before the bowler file is written, so bowlers
                ' and balls added in memory during this export are not saved to the device; the
                ' Finally block still resets the cursor.
                If MessageBox.Show("This event already exists on your mobile device.  Do you want to overwrite it?", "Overwrite", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    mydevice.Disconnect()
                    Exit Sub
                End If
                mydevice.DeleteDeviceFile(sRemoteBowl)
            End If
            mydevice.CopyFileToDevice(sLocalDir, sRemoteBowl)
            sRemoteDB = "\Program files\FenreVio\dsBowlers.xml"
            Dim sDBLocal As String = Application.StartupPath & "\tmpBowler.xml"

            ' Written after all lookups so the device gets every bowler and ball row added during
            ' this export; the old device file is deleted first so the copy replaces it.
            dsRemoteBowler.WriteXml(sDBLocal)
            If mydevice.DeviceFileExists(sRemoteDB) Then
                mydevice.DeleteDeviceFile(sRemoteDB)
            End If
            mydevice.CopyFileToDevice(sDBLocal, sRemoteDB)
            mydevice.Disconnect()
            MessageBox.Show("Data Tranfered")

        Catch ex As Exception
            ' Any failure, including a missing practice row, is shown as the full exception text;
            ' files already copied to the device stay there.
            MessageBox.Show(ex.ToString)


        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as issExportPractice for a league: the league row, its league days, and the games
    ''' and frames of all those days go into a sollatraLeagues dataset, saved under the header text
    ''' plus the league name.
    ''' </summary>
    Sub issExportLeague(ByVal iLeagueID As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim myDS As New sollatraLeagues
            Dim myNewRow As DataRow, mydr As DataRow
            Dim myDT As DataTable

            myDT = csiGetDataTable("SELECT LeagueID, HouseID, BowlerID, LeagueName, Status, StartDate, EndDate, WantedAvg, TeamName, Member1, Member2, Member3, Member4, GamesPerSet FROM tblLeagues WHERE LeagueID=" & iLeagueID, myApp.myCn)
            Dim myc As DataColumn
            Dim mydevice As New RAPI, sRemoteBowl, sRemoteDB As String
            Dim sRemoteDir = "\Program files\FenreVio\Leagues"
            Dim sFileName As String
            ' Rows(0) requires the league to exist; LeagueName is used as is, so its spaces and
            ' case stay in the file name, unlike the header part.
            sFileName = XpSoftBarrier1.HeaderText.Trim.ToLower.Replace(" ", ".") & "." & myDT.Rows(0)("LeagueName").ToString
            Dim sLocalDir = Application.StartupPath & "\Temp"
            Dim iRemoteBowlerID As Integer
            Dim iRemoteHouseID As Integer
            Dim dsRemoteBowler As sollatraBowlers
            mydevice.Connect()
            dsRemoteBowler = issgetRemoteBowlerDS(mydevice)

            For Each mydr In myDT.Rows
                myNewRow = myDS.Tables("tblLeagues").NewRow
                iRemoteBowlerID = issGetRemoteBowlerID(dsRemoteBowler, clsUtilities.nz(clsUtilities.issDlookup("tblBowlers", "BowlerName", "BowlerID=" & mydr("BowlerID"), myApp.myCn), ""))

                iRemoteHouseID = issGetRemoteHouseID(mydevice, clsUtilities.nz(clsUtilities.issDlookup("tblHouses", "HouseName", "HouseID=" & mydr("HouseID"), myApp.myCn), ""))

                For Each myc In myDT.Columns
                    Select Case myc.ColumnName
                        Case "BowlerID"
                            myNewRow(myc.ColumnName) = iRemoteBowlerID
                        Case "HouseID"
                            myNewRow(myc.ColumnName) = iRemoteHouseID
                        Case Else
                            myNewRow(myc.ColumnName) = mydr(myc.ColumnName)
                    End Select
                Next
                myDS.Tables("tblLEagues").Rows.Add(myNewRow)
            Next

            myDT = New DataTable
            ' The cost columns are aliased so their names match the device table's columns, since
            ' rows are copied by column name.
            myDT = csiGetDataTable("SELECT LeagueDayID, LeagueID, BallID, PlayDate, Lanes, Comments, PointsWon, PointsLost, EntryFeeCost, EntryFeeWon, BracketsCost, BracketsWon, SidePotsCost, SidePotsWon, PatternID, MotelCosts AS Hotel, FoodCosts AS Food, DryCleaning AS Cleaning, Gas, Equipment, OtherCosts FROM tblLeagueDays WHERE LeagueID=" & iLeagueID, myApp.myCn)
            Dim iRemoteBallID As Integer
            For Each mydr In myDT.Rows
                myNewRow = myDS.Tables("tblLeagueDays").NewRow
                ' Every league day's ball is looked up under the bowler of the league row read
                ' above.
                iRemoteBallID = issGetRemoteBallID(dsRemoteBowler, txtBowlerID.Text, iRemoteBowlerID, clsUtilities.nz(clsUtilities.issDlookup("tblBowlerBalls", "Model", "BowlerBallID=" & clsUtilities.nz(mydr("BallID"), 0), myApp.myCn), ""))
                For Each myc In myDT.Columns
                    Select Case myc.ColumnName
                        Case "BallID"
                            myNewRow(myc.ColumnName) = iRemoteBallID
                        Case "PatternID"
                            ' A missing pattern is written as '0' rather than null.
                            myNewRow(myc.ColumnName) = clsUtilities.nz(mydr(myc.ColumnName), "0")
                        Case Else
                            myNewRow(myc.ColumnName) = mydr(myc.ColumnName)
                    End Select
                Next
                myDS.Tables("tblLEagueDays").Rows.Add(myNewRow)
            Next

            myDT = New DataTable
            ' The join matches tblGames.LeagueID to LeagueDayID, so that column holds a league
            ' day; this selects games from every day of the league and copies that day ID through
            ' unchanged.
            myDT = csiGetDataTable("SELECT GameID, GameNo, tblGames.LeagueID, Score FROM tblGames INNER JOIN tblLeagueDays ON tblGames.LeagueID=tblLeagueDays.LeagueDayID WHERE tblLeagueDays.LeagueID=" & iLeagueID, myApp.myCn)

            Dim myCFDR As DataTable, myFDR As DataRow
            For Each mydr In myDT.Rows
                myNewRow = myDS.Tables("tblGames").NewRow
                For Each myc In myDT.Columns
                    myNewRow(myc.ColumnName) = mydr(myc.ColumnName)
                Next
                myDS.Tables("tblGames").Rows.Add(myNewRow)

                myCFDR = csiGetDataTable("SELECT FrameID, tblFrames.GameID, BallID, FrameNo, Ball1, Ball2, Ball3, FrameScore, Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed, Split, Ball1Speed, Ball2Speed, TargetArea,TargetBoard, TargetResult, FeetBoard, Notes, LaneNo, PocketHit, UseTargetArea, UseFeetStart, UseBallSpeed, UseBallSelection FROM tblFrames WHERE GameID=" & mydr("GameID"), myApp.myCn)

                For Each myFDR In myCFDR.Rows
                    Dim iRemoteBall As Integer = issGetRemoteBallID(dsRemoteBowler, txtBowlerID.Text, iRemoteBowlerID, clsUtilities.nz(clsUtilities.issDlookup("tblBowlerBalls", "Model", "BowlerBallID=" & clsUtilities.nz(myFDR("BallID"), 0), myApp.myCn), ""))
                    myNewRow = myDS.Tables("tblFrames").NewRow
                    For Each myc In myCFDR.Columns
                        Select Case myc.ColumnName
                            Case "BallID"
                                myNewRow(myc.ColumnName) = iRemoteBall
                            Case Else
                                myNewRow(myc.ColumnName) = myFDR(myc.ColumnName)
                        End Select
                    Next
                    myDS.Tables("tblFrames").Rows.Add(myNewRow)
                Next
            Next

            If Not Directory.Exists(sLocalDir) Then
                Directory.CreateDirectory(sLocalDir)
            End If
            sFileName = sFileName & ".xml"
            sLocalDir = sLocalDir & "\" & sFileName
            myDS.WriteXml(sLocalDir)

            sRemoteBowl = sRemoteDir & "\" & sFileName

            Try
                mydevice.CreateDeviceDirectory(sRemoteDir)
            Catch ex As Exception

            End Try

            ' Same overwrite check as the practice export; declining here also skips saving the
            ' bowler dataset.
            If mydevice.DeviceFileExists(sRemoteBowl) Then
                If MessageBox.Show("This event already exists on your mobile device.  Do you want to overwrite it?", "Overwrite", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    mydevice.Disconnect()
                    Exit Sub
                End If
                mydevice.DeleteDeviceFile(sRemoteBowl)
            End If
            mydevice.CopyFileToDevice(sLocalDir, sRemoteBowl)
            sRemoteDB = "\Program files\FenreVio\dsBowlers.xml"
            Dim sDBLocal As String = Application.StartupPath & "\tmpBowler.xml"

            ' As in the practice export, the shared bowler dataset goes back to the device last,
            ' after the league file is in place.
            dsRemoteBowler.WriteXml(sDBLocal)
            If mydevice.DeviceFileExists(sRemoteDB) Then
                mydevice.DeleteDeviceFile(sRemoteDB)
            End If
            mydevice.CopyFileToDevice(sDBLocal, sRemoteDB)
            mydevice.Disconnect()
            MessageBox.Show("Data Tranfered")

        Catch ex As Exception
            MessageBox.Show(ex.ToString)


        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
End Class
