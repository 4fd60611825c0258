' Copies league or tournament play days from a handheld device into the local OleDb database. On
' load the form turns the event named in lblHeader into a local ID, using frmSelectEvent when that
' name is not found; the "{none of these" choice creates a new event first. It then copies the
' device's event, bowler and center XML files over RAPI into DataSets and lists the event's play
' dates. For each checked date, Transfer deletes any local day row for that date and inserts a new
' one, followed by its games and frames, remapping ball and pattern IDs by model and pattern name.
' issGetEventID must create dsInput before issDownloadXMLFile reads into it, and the download must
' happen before any transfer.
Imports OpenNETCF.Desktop.Communication
Public Class frmDateTransfer
    ''' <summary>
    ''' Local LeagueID or TournamentID found by issGetEventID; it becomes the owner of every day row
    ''' written during a transfer, and is 0 when the name is not found.
    ''' </summary>
    Private _iEventID As Integer
    Private iSelectedEventID As Integer = 0
    ''' <summary>
    ''' Bowler passed to frmSelectEvent to list events, and used by issCreateEvent as the owner of a
    ''' new event.
    ''' </summary>
    Public giBowlerID As Integer = 0
    ''' <summary>
    ''' Compared after Trim and ToLower against "leagues", "practices" and "tournaments"; the raw
    ''' value is appended to _sDevPath, and its first letter is passed to frmSelectEvent.
    ''' </summary>
    Public sEventType As String = ""
    Public sFileName As String = ""
    ''' <summary>
    ''' Device folder that holds the event file; issGetEventID adds the event type as a subfolder.
    ''' </summary>
    Dim _sDevPath As String = "\Program files\FenreVio"
    Dim _sLocalFile As String = Application.StartupPath & "\tmp.xml"
    ''' <summary>
    ''' Created by issGetEventID as the typed DataSet for the event type, then filled from the
    ''' device's event XML; its day, game and frame tables feed the transfer methods.
    ''' </summary>
    Dim dsInput As DataSet
    ''' <summary>
    ''' Both stay Nothing until issDownloadXMLFile fills them, and the ball and pattern remap
    ''' functions return 0 while they do, so transferred IDs become 0.
    ''' </summary>
    Dim dsBowlerInfo As DataSet
    Dim dsCenter As DataSet
    ''' <summary>
    ''' Replaces one league day: it deletes the local day row for this league and date, adds a row
    ''' built from the device's day iEventDayID, then adds that day's games and, under each game,
    ''' its frames, reading back each new local ID to link the children.
    ''' </summary>
    Public Sub issLoadLeagueEventData(ByVal iEventDayID As Integer, ByVal sEventDate As String)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim da As OleDb.OleDbDataAdapter
            ' sEventDate is the list item's Short Date text, written into a #...# date literal as month first.
            da = basDataAccess.csiGetDataAdapter("tblLeagueDays", basMain.myApp.myCn, "LeagueDayID", "LeagueID=" & _iEventID & " AND PlayDate=#" & CDate(sEventDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#", , True)
            Dim dt As DataTable = New DataTable
            da.Fill(dt)
            ' Only the first matching row is deleted, so a second transfer of the same date
            ' replaces the day row rather than adding a duplicate; games and frames linked to the
            ' deleted day are not removed here.
            If dt.Rows.Count > 0 Then
                dt.Rows(0).Delete()
                da.Update(dt)
            End If
            Dim dr As DataRow
            Dim drRemote As DataRow
            ' NewRow on the table the adapter filled gives the local schema, so the device row is
            ' copied into local column names.
            dr = dt.NewRow
            dr.Item("LeagueID") = _iEventID
            ' Select(...)(0) throws when the device data has no day with this ID; the Catch below
            ' reports it and nothing is written for this date.
            drRemote = dsInput.Tables("tblLeagueDays").Select("LeagueDayID=" & iEventDayID)(0)
            ' The columns of the device table drive the copy. Empty Case branches skip the device
            ' key, Document11_Id and LeagueID, so the local key and owner are kept. Food, Hotel
            ' and Cleaning go to differently named local columns, and ScoreStyle is always 2.
            ' Every other device column must exist locally under the same name, or Item throws.
            For Each dc As DataColumn In dsInput.Tables("tblLeagueDays").Columns
                Select Case dc.ColumnName
                    Case "LeagueDayID"
                    Case "Document11_Id"
                    Case "Lanes"
                        dr.Item("Lanes") = clsUtilities.ez(drRemote.Item("Lanes"), DBNull.Value)
                    Case "Comments"
                        dr.Item("Comments") = clsUtilities.ez(drRemote.Item("Comments"), DBNull.Value)
                    Case "Food"
                        dr.Item("FoodCosts") = clsUtilities.nz(drRemote.Item("Food"), "0")
                    Case "Hotel"
                        dr.Item("MotelCosts") = clsUtilities.nz(drRemote.Item("Hotel"), "0")
                    Case "Cleaning"
                        dr.Item("DryCleaning") = clsUtilities.nz(drRemote.Item("Cleaning"), "0")
                    Case "ScoreStyle"
                        dr.Item("ScoreStyle") = 2
                    Case "PatternID"
                        dr.Item(dc.ColumnName) = issGetPatternIDForTransfer(clsUtilities.nz(drRemote.Item(dc.ColumnName), "0"))
                    Case "LeagueID"
                    Case Else
                        dr.Item(dc.ColumnName) = drRemote.Item(dc.ColumnName)
                End Select
            Next
            dt.Rows.Add(dr)
            da.Update(dt)
            Dim iNewEventDayID As Integer
            ' The new local day ID is read back with a lookup ordered by LeagueDayID descending,
            ' so the row added above must hold the highest ID.
            iNewEventDayID = clsUtilities.nz(clsUtilities.issDlookup("tblLeagueDays", "LeagueDayID", "1=1 ORDER BY LeagueDayID DESC", myApp.myCn), 1)
            Dim dtGames As DataTable
            Dim daGames As OleDb.OleDbDataAdapter
            ' The "1=0" filter fills an empty table that carries only the schema, to hold the
            ' inserted games; the same is done for frames below.
            daGames = basDataAccess.csiGetDataAdapter("tblGames", basMain.myApp.myCn, "GameID", "1=0", , True)
            dtGames = New DataTable
            daGames.Fill(dtGames)
            Dim dtFrames As DataTable
            Dim daFrames As OleDb.OleDbDataAdapter
            daFrames = basDataAccess.csiGetDataAdapter("tblFrames", basMain.myApp.myCn, "FrameID", "1=0", , True)
            dtFrames = New DataTable
            daFrames.Fill(dtFrames)

            Dim drGame As DataRow
            Dim drFrame As DataRow
            Dim iNewGameID As Integer
            Dim iLocalBallID As Integer
            ' On the device, a game's LeagueID column holds the device LeagueDayID, so this
            ' selects the games of the day being copied.
            For Each drGame In dsInput.Tables("tblGames").Select("LeagueID=" & iEventDayID)
                dr = dtGames.NewRow
                dr.Item("GameNo") = drGame.Item("GameNo")
                dr.Item("LeagueID") = iNewEventDayID
                dr.Item("ScoreStyle") = 2
                dr.Item("Score") = drGame.Item("Score")
                dtGames.Rows.Add(dr)
                ' Each game is saved right away, so the GameID lookup on the next line finds it;
                ' its frames need that ID.
                daGames.Update(dtGames)
                iNewGameID = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "GameID", "1=1 ORDER BY GameID DESC", myApp.myCn), 1)
                ' The frames are matched on the device GameID, not the new local one.
                For Each drFrame In dsInput.Tables("tblFrames").Select("GameID=" & drGame.Item("GameID"))
                    iLocalBallID = issGetlocalBallID(clsUtilities.nz(drFrame.Item("BallID"), "0"))
                    dr = dtFrames.NewRow
                    ' Here the local frame columns drive the copy: BallID is remapped, GameID
                    ' points at the new game, and every other local column is copied by name from
                    ' the device frame, so the device frame must carry all of them.
                    For Each dc As DataColumn In dtFrames.Columns
                        Select Case dc.ColumnName
                            Case "BallID"
                                dr.Item("BallID") = iLocalBallID
                            Case "GameID"
                                dr.Item("GameID") = iNewGameID
                            Case "Notes"
                                ' The device column is read as "notes"; the DataRow lookup by name
                                ' ignores case when only one column matches.
                                dr.Item("Notes") = clsUtilities.ez(drFrame.Item("notes"), DBNull.Value)
                            Case Else
                                dr.Item(dc.ColumnName) = drFrame.Item(dc.ColumnName)
                        End Select
                    Next
                    dtFrames.Rows.Add(dr)
                    ' Frames are saved one at a time, in step with the games.
                    daFrames.Update(dtFrames)
                Next

            Next
            MessageBox.Show("Data Transfered!")
            ' The form closes after each date is copied; btnTransfer_Click's loop still passes
            ' this method the next checked date.
            Me.Close()
        Catch ex As Exception
            ' Rows already saved by earlier Update calls stay in the database when a later step
            ' throws.
            MessageBox.Show(ex.ToString)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Tournament version of issLoadLeagueEventData. Column names are matched in lower case, most
    ''' other columns pass through ez, empty lanes become "1-2", and new games and frames are
    ''' collected and saved in two batch updates after the loop instead of row by row.
    ''' </summary>
    Public Sub issLoadTournamentEventData(ByVal iEventDayID As Integer, ByVal sEventDate As String)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim da As OleDb.OleDbDataAdapter
            da = basDataAccess.csiGetDataAdapter("tblTournamentDays", basMain.myApp.myCn, "TournamentDayID", "TournamentID=" & _iEventID & " AND PlayDate=#" & CDate(sEventDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#", , True)
            Dim dt As DataTable = New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                dt.Rows(0).Delete()
                da.Update(dt)
            End If
            Dim dr As DataRow
            Dim drRemote As DataRow
            dr = dt.NewRow
            dr.Item("TournamentID") = _iEventID
            drRemote = dsInput.Tables("tblTournamentDays").Select("TournamentDayID=" & iEventDayID)(0)
            For Each dc As DataColumn In dsInput.Tables("tblTournamentDays").Columns
                ' Lower-casing the names makes each Case match the device column in any letter
                ' case.
                Select Case dc.ColumnName.ToLower
                    Case "tournamentdayid"
                    Case "food"
                        dr.Item("FoodCosts") = clsUtilities.nz(drRemote.Item("Food"), "0")
                    Case "hotel"
                        dr.Item("MotelCosts") = clsUtilities.nz(drRemote.Item("Hotel"), "0")
                    Case "cleaning"
                        dr.Item("DryCleaning") = clsUtilities.nz(drRemote.Item("Cleaning"), "0")
                    Case "patternid"
                        ' As in the league path, the pattern is matched by name, with null
                        ' becoming "0".
                        dr.Item(dc.ColumnName) = issGetPatternIDForTransfer(clsUtilities.nz(drRemote.Item(dc.ColumnName), "0"))
                    Case "document3_id"
                    Case "tournamentid"
                    Case "lanes"
                        ' A null or empty value from the device becomes "1-2".
                        dr.Item(dc.ColumnName) = clsUtilities.ez(clsUtilities.nz(drRemote.Item(dc.ColumnName), "1-2"), "1-2")
                    Case Else
                        dr.Item(dc.ColumnName) = clsUtilities.ez(drRemote.Item(dc.ColumnName), DBNull.Value)
                End Select
            Next
            dt.Rows.Add(dr)
            da.Update(dt)
            Dim iNewEventDayID As Integer
            iNewEventDayID = clsUtilities.nz(clsUtilities.issDlookup("tblTournamentDays", "TournamentDayID", "1=1 ORDER BY TournamentDayID DESC", myApp.myCn), 1)
            Dim dtGames As DataTable
            Dim daGames As OleDb.OleDbDataAdapter
            daGames = basDataAccess.csiGetDataAdapter("tblGames", basMain.myApp.myCn, "GameID", "1=0", , True)
            dtGames = New DataTable
            daGames.Fill(dtGames)
            Dim dtFrames As DataTable
            Dim daFrames As OleDb.OleDbDataAdapter
            daFrames = basDataAccess.csiGetDataAdapter("tblFrames", basMain.myApp.myCn, "FrameID", "1=0", , True)
            dtFrames = New DataTable
            daFrames.Fill(dtFrames)

            Dim drGame As DataRow
            Dim drFrame As DataRow
            Dim iNewGameID As Integer
            Dim iLocalBallID As Integer
            ' Tournament games carry the device TournamentDayID in their TournamentID column.
            For Each drGame In dsInput.Tables("tblGames").Select("TournamentID=" & iEventDayID)
                dr = dtGames.NewRow
                dr.Item("GameNo") = drGame.Item("GameNo")
                dr.Item("TournamentID") = iNewEventDayID
                dr.Item("ScoreStyle") = 2
                dr.Item("Score") = drGame.Item("Score")
                dtGames.Rows.Add(dr)
                daGames.Update(dtGames)
                iNewGameID = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "GameID", "1=1 ORDER BY GameID DESC", myApp.myCn), 1)
                For Each drFrame In dsInput.Tables("tblFrames").Select("GameID=" & drGame.Item("GameID"))
                    iLocalBallID = issGetlocalBallID(clsUtilities.nz(drFrame.Item("BallID"), "0"))
                    dr = dtFrames.NewRow
                    For Each dc As DataColumn In dtFrames.Columns
                        Select Case dc.ColumnName
                            Case "BallID"
                                dr.Item("BallID") = iLocalBallID
                            Case "GameID"
                                dr.Item("GameID") = iNewGameID
                            Case Else
                                dr.Item(dc.ColumnName) = drFrame.Item(dc.ColumnName)
                        End Select
                    Next
                    dtFrames.Rows.Add(dr)
                Next
            Next
            ' Games are saved before frames, the same parent-then-child order as in the league
            ' path.
            daGames.Update(dtGames)
            daFrames.Update(dtFrames)
            MessageBox.Show("Data Transfered!")
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Maps a device BowlerBallID to a local one through the ball's Model. It finds the model in
    ''' the device tblBowlerBalls table, then the local tblBowlerBalls row with that same model;
    ''' quotes are doubled for the SQL literal. It returns 0 when the bowler data or its ball table
    ''' is missing, and after an exception it shows the message and returns the Integer default, 0.
    ''' Example: device ball 7 with a model named X, where local X is row 12, gives 12.
    ''' </summary>
    Public Function issGetlocalBallID(ByVal iRemoteID As Integer) As Integer
        Try
            If Not dsBowlerInfo Is Nothing Then
                If dsBowlerInfo.Tables.Contains("tblBowlerBalls") Then
                    Dim sBall As String
                    sBall = clsUtilities.nz(clsUtilities.issDlookup("Model", "BowlerBallID=" & iRemoteID, "", dsBowlerInfo.Tables("tblBowlerBalls")), "")
                    Dim iLocalBallID As Integer
                    iLocalBallID = clsUtilities.nz(clsUtilities.issDlookup("tblBowlerBalls", "BowlerBallID", "Model='" & sBall.Replace("'", "''") & "'", myApp.myCn), "0")
                    Return iLocalBallID
                Else
                    Return 0
                End If
            Else
                Return 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Maps a device PatternID to a local one through PatternName, like the ball mapping. When a
    ''' named pattern is missing locally, it inserts the pattern with the device's description and
    ''' oil values and returns the highest local PatternID, taken to be the row just added. It
    ''' returns 0 when the center data is absent, and the Integer default 0 after a shown exception.
    ''' </summary>
    Public Function issGetPatternIDForTransfer(ByVal iRemoteID As Integer) As Integer
        Try
            If Not dsCenter Is Nothing Then

                If dsCenter.Tables.Contains("tblPatterns") Then
                    Dim sPattern As String
                    sPattern = clsUtilities.nz(clsUtilities.issDlookup("PatternName", "PatternID=" & iRemoteID, "", dsCenter.Tables("tblPatterns")), "")
                    Dim iLocalPatternID As Integer
                    iLocalPatternID = clsUtilities.nz(clsUtilities.issDlookup("tblPatterns", "PatternID", "PatternName='" & sPattern.Replace("'", "''") & "'", myApp.myCn), "0")
                    ' An insert happens only when the device pattern has a name and no local
                    ' pattern has that name; an empty name goes to the Else branch and returns the
                    ' lookup result as is.
                    If sPattern <> "" And iLocalPatternID = 0 Then
                        Dim dr As DataRow
                        dr = dsCenter.Tables("tblPatterns").Select("PatternID=" & iRemoteID)(0)
                        Dim cmd As OleDb.OleDbCommand
                        cmd = New OleDb.OleDbCommand( _
                            "INSERT INTO tblPatterns (PatternName,Description,OilLength,OilWeight) VALUES (?, ?, ?, ?)", myApp.myCn)
                        cmd.Parameters.AddWithValue("@PatternName", sPattern)
                        cmd.Parameters.AddWithValue("@Description", clsUtilities.nz(dr.Item("Description"), ""))
                        cmd.Parameters.AddWithValue("@OilLength", clsUtilities.nz(dr.Item("OilLength"), ""))
                        cmd.Parameters.AddWithValue("@OilWeight", clsUtilities.nz(dr.Item("OilWeight"), ""))
                        ' The connection is opened only around the insert and closed in Finally,
                        ' even when the insert fails.
                        myApp.OpenMycn()
                        Try
                            cmd.ExecuteNonQuery()
                        Finally
                            myApp.CloseMyCn()
                        End Try
                        Return clsUtilities.nz(clsUtilities.issDlookup("tblPatterns", "PatternID", "1=1 ORDER BY PatternID DESC", myApp.myCn), "0")
                    Else
                        Return iLocalPatternID
                    End If
                Else
                    Return 0
                End If
            Else
                Return 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Looks up the local event whose name matches lblHeader (lowercased, with quotes doubled),
    ''' stores its ID in _iEventID, and always replaces dsInput with a fresh typed DataSet for the
    ''' event type. It returns True only when a row is found. Practices and unknown types run no
    ''' query, so dt stays Nothing and the result is False.
    ''' </summary>
    Public Function issGetEventID() As Boolean
        Try
            Dim dt As DataTable
            Select Case sEventType.Trim.ToLower
                Case "leagues"
                    dt = basDataAccess.csiGetDataTable("SELECT LeagueID FROM tblLeagues WHERE LeagueName='" & lblHeader.Text.ToLower.Replace("'", "''") & "'", basMain.myApp.myCn)
                    dsInput = New sollatraLeagues
                Case "practices"
                    dsInput = New sollatraPractices
                Case "tournaments"
                    dt = basDataAccess.csiGetDataTable("SELECT TournamentID FROM tblTournaments WHERE TournamentName='" & lblHeader.Text.ToLower.Replace("'", "''") & "'", basMain.myApp.myCn)
                    dsInput = New sollatraTournaments
            End Select

            If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then
                _iEventID = dt.Rows(0).Item(0)
                ' The event type is appended on every successful call. Load succeeds at most once,
                ' so the path gets one extra folder, for example "\Program
                ' files\FenreVio\leagues".
                _sDevPath = _sDevPath & "\" & sEventType
                Return True
            Else
                _iEventID = 0
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Inserts a league or tournament owned by iBowlerID and named with lblHeader's text as it
    ''' stands, without lowercasing; practices insert nothing. The connection is closed in Finally
    ''' on every path.
    ''' </summary>
    Public Sub issCreateEvent(ByVal iBowlerID As Integer, ByVal sEventType As String)
        Try
            Dim cmd As System.Data.OleDb.OleDbCommand
            Select Case sEventType.Trim.ToLower
                Case "leagues"
                    cmd = New OleDb.OleDbCommand("INSERT INTO tblLeagues (BowlerID, LeagueName) VALUES (?, ?)", myApp.myCn)
                    cmd.Parameters.AddWithValue("@BowlerID", iBowlerID)
                    cmd.Parameters.AddWithValue("@LeagueName", lblHeader.Text)
                    myApp.OpenMycn()
                    cmd.ExecuteNonQuery()
                Case "practices"
                Case "tournaments"
                    cmd = New OleDb.OleDbCommand("INSERT INTO tblTournaments (BowlerID, TournamentName) VALUES (?, ?)", myApp.myCn)
                    cmd.Parameters.AddWithValue("@BowlerID", iBowlerID)
                    cmd.Parameters.AddWithValue("@TournamentName", lblHeader.Text)
                    myApp.OpenMycn()
                    cmd.ExecuteNonQuery()
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            myApp.CloseMyCn()
        End Try
    End Sub
    ''' <summary>
    ''' Fills lstEvents with the device's play days, newest first. Each item's text is the PlayDate
    ''' as a short date, and its Tag is the device day ID; btnTransfer_Click passes both to the
    ''' transfer methods, which parse the text back with CDate.
    ''' </summary>
    Public Sub issLoadDates()
        Try
            lstEvents.Items.Clear()
            Dim lvi As ListViewItem
            Dim sType As String = sEventType.ToLower.Trim
            Select Case sType
                Case "leagues"
                    Dim dr As DataRow
                    Dim colDR() As DataRow = dsInput.Tables("tblLeagueDays").Select("", "PlayDate DESC")
                    For Each dr In colDR
                        lvi = lstEvents.Items.Add(Format(dr.Item("PlayDate"), "Short Date"))
                        lvi.Tag = dr.Item("LeagueDayID")
                    Next
                Case "practices"
                Case "tournaments"
                    Dim dr As DataRow
                    Dim colDR() As DataRow = dsInput.Tables("tblTournamentDays").Select("", "PlayDate DESC")
                    For Each dr In colDR
                        lvi = lstEvents.Items.Add(Format(dr.Item("PlayDate"), "Short Date"))
                        lvi.Tag = dr.Item("TournamentDayID")
                    Next
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the event file plus the device's bowler and center files into local temp files, then
    ''' fills the DataSets and the date list. Nothing is read when the event file is missing on the
    ''' device; the center file is read only when the device has one.
    ''' </summary>
    Public Sub issDownloadXMLFile()
        Dim psr As RAPI = Nothing
        Try
            psr = New RAPI
            psr.Connect()
            Dim sRemote As String = _sDevPath & "\" & sFileName
            Dim sBowlers As String = Application.StartupPath & "\tmpBowlers.xml"
            Dim sHouses As String = Application.StartupPath & "\tmpHouses.xml"
            ' The old temp files are deleted first, so each download writes fresh copies.
            If System.IO.File.Exists(_sLocalFile) Then
                System.IO.File.Delete(_sLocalFile)
            End If
            If System.IO.File.Exists(sBowlers) Then
                System.IO.File.Delete(sBowlers)
            End If
            If System.IO.File.Exists(sHouses) Then
                System.IO.File.Delete(sHouses)
            End If

            If psr.DeviceFileExists(sRemote) Then
                psr.CopyFileFromDevice(_sLocalFile, sRemote)
                psr.CopyFileFromDevice(sBowlers, "\program files\fenrevio\dsBowlers.xml")
                dsBowlerInfo = New DataSet
                dsBowlerInfo.ReadXml(sBowlers)
                If psr.DeviceFileExists("\program files\fenrevio\dsCenters.xml") Then
                    psr.CopyFileFromDevice(sHouses, "\program files\fenrevio\dsCenters.xml")
                    dsCenter = New DataSet
                    dsCenter.ReadXml(sHouses)
                End If

                ' InferSchema lets the file add tables or columns that the typed DataSet does not
                ' declare.
                dsInput.ReadXml(_sLocalFile, XmlReadMode.InferSchema)
                issLoadDates()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            ' psr is Nothing only when the RAPI constructor threw; otherwise the device is
            ' disconnected even after an error.
            If Not psr Is Nothing Then
                psr.Disconnect()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Shows the date list and downloads the data when the header's event exists locally. Otherwise
    ''' it asks the user to pick an event or create one, then tries once more, and shows lblNO if
    ''' that also fails.
    ''' </summary>
    Private Sub frmDateTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If issGetEventID() Then
            lblYES.Visible = True
            lblNO.Visible = False
            lstEvents.Visible = True
            issDownloadXMLFile()
        Else
            Dim frmSelect As New frmSelectEvent
            ' Passes only the first letter of the event type, for example "l" for "leagues".
            frmSelect.csiLoadEvents(giBowlerID, sEventType.Trim.ToLower.Substring(0, 1))
            frmSelect.ShowDialog()
            If Not frmSelect.sSelected = "" Then
                ' Choosing the "{none of these" entry creates an event under the current header
                ' text, then keeps that text as the selection, so the second issGetEventID finds
                ' the new row.
                If frmSelect.sSelected.ToLower.Contains("{none of these") Then
                    issCreateEvent(giBowlerID, sEventType)
                    frmSelect.sSelected = lblHeader.Text
                End If
                lblHeader.Text = frmSelect.sSelected
                If issGetEventID() Then
                    lblYES.Visible = True
                    lblNO.Visible = False
                    lstEvents.Visible = True
                    issDownloadXMLFile()
                Else
                    lblNO.Visible = True
                    lblYES.Visible = False
                    lstEvents.Visible = False
                End If
            Else
                lblNO.Visible = True
                lblYES.Visible = False
                lstEvents.Visible = False
            End If
        End If
    End Sub
    Private Sub frmDateTransfer_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim g As Graphics
        g = e.Graphics
        Dim p As Pen
        Dim r As Rectangle
        ' The gradient runs horizontally from light green to dark green across the display
        ' rectangle, and a 1-pixel border in the light color is drawn over the whole form area;
        ' the brush and pen are disposed once drawing is done.
        p = New Pen(Color.FromArgb(141, 231, 46), 1)
        r = New Rectangle(0, 0, Me.Width, Me.Height)
        Dim glb As System.Drawing.Drawing2D.LinearGradientBrush
        glb = New System.Drawing.Drawing2D.LinearGradientBrush(Me.DisplayRectangle, Color.FromArgb(141, 231, 46), Color.FromArgb(42, 133, 9), Drawing2D.LinearGradientMode.Horizontal)
        g.FillRectangle(glb, r)
        g.DrawRectangle(p, r)
        glb.Dispose()
        p.Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends each checked date to the transfer method for the event type, passing the device day ID
    ''' from Tag and the date text; practices are skipped.
    ''' </summary>
    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        Try
            For Each li As ListViewItem In lstEvents.CheckedItems
                Select Case sEventType.Trim.ToLower
                    Case "practices"
                    Case "leagues"
                        issLoadLeagueEventData(li.Tag, li.Text)
                    Case "tournaments"
                        issLoadTournamentEventData(li.Tag, li.Text)
                End Select
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
End Class
