' Loads and saves the program's data as XML files and keeps it in shared module fields: one
' bowlers set, one settings table, one splits table, and a practice, league or tournament set for
' a single bowler. Each practice, league or tournament load sets the other two of those fields to
' Nothing, so only one session kind is held at a time, and the lookups and saves for that kind
' need its load to have run first. Every member catches its own exceptions and shows them in a
' message box rather than passing them to the caller.
Option Strict Off
Imports System.IO
Imports System.Data
Imports System.Xml

Module basData
    Public dsBowlers As sollatraBowlers
    Public dsPractice As sollatraPractices
    Public dsLeague As sollatraLeagues
    Public dsTournaments As sollatraTournaments
    Public dtSplits As DataTable
    Public dtSettings As DataTable
    ''' <summary>
    ''' Fills the lane combo for one game. Lanes run from 1 to 12 unless the game's practice, league
    ''' day or tournament day gives a range. A practice or tournament gives its house's NumberLanes
    ''' as the end. A league day gives a "start-end" text: "5-8" yields lanes 5, 6, 7 and 8. The
    ''' branches are checked in the order practice, league, tournament, and the data set of the
    ''' chosen branch must be the one currently loaded.
    ''' </summary>
    Public Sub issLoadLanes(ByVal dtGames As DataTable, _
                    ByVal iGameID As Integer, _
                    ByVal cboLane As ComboBox)
        Try
            Dim drw As DataRow
            Dim drws As DataRow() = dtGames.Select("GameID=" & iGameID)
            Dim iStartLane As Integer = 1
            ' If no game row matches, the combo is left as it was rather than cleared.
            If drws.GetUpperBound(0) >= 0 Then
                drw = drws(0)
                Dim iEndLane As Integer = 12
                Dim iID As Integer = 0
                ' The centers file is read again from disk on each call.
                Dim dsCenters As DataSet = issLoadCentersDS()
                If nz(drw("PracticeID"), "0") <> 0 Then
                    iID = drw("PracticeID")
                    iEndLane = nz(issDlookup("NumberLanes", "HouseID=" & nz(issDlookup("HouseID", "PracticeID=" & iID, "", dsPractice.Tables("tblPractices")), "0"), "", dsCenters.Tables("tblHouses")), 12)
                ElseIf nz(drw("LeagueID"), "0") <> 0 Then
                    iID = drw("LeagueID")
                    Dim stLanes As String = ez(nz(issDlookup("Lanes", "LeagueDayID=" & iID, "", dsLeague.Tables("tblLeagueDays")), "3-4"), "3-4")
                    ' Split yields strings. They become Integer here because Option Strict is Off.
                    iStartLane = stLanes.Split("-"c)(0)
                    iEndLane = stLanes.Split("-"c)(1)
                ElseIf nz(drw("TournamentID"), "0") <> 0 Then
                    iID = drw("TournamentID")
                    iEndLane = nz(issDlookup("NumberLanes", "HouseID=" & nz(issDlookup("HouseID", "TournamentDayID=" & iID, "", dsTournaments.Tables("tblTournamentDays")), "0"), "", dsCenters.Tables("tblHouses")), 12)
                End If
                Dim iLane As Integer = 0
                ' The old lane items are cleared only once a game row has been found, just before
                ' the new range is added.
                cboLane.Items.Clear()
                For iLane = iStartLane To iEndLane
                    cboLane.Items.Add(iLane)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Replaces dtSplits with a fresh one-column table and adds one row for each line of Splits.txt
    ''' in the application folder. Each line is stored as an Integer. If a line fails, the rows read
    ''' before it stay in the table.
    ''' </summary>
    Public Sub issLoadSplits()
        Try
            dtSplits = New DataTable
            dtSplits.Columns.Add("Split", GetType(Integer))
            Dim stPath As String = issGetAppPath() & "Splits.txt"
            Using stReader As New StreamReader(stPath)
            Dim stLine As String = ""
            While stReader.Peek >= 0
                stLine = stReader.ReadLine
                Dim drwSplit As DataRow = dtSplits.NewRow
                drwSplit("Split") = stLine
                dtSplits.Rows.Add(drwSplit)
            End While
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Builds a new bowlers set and marks its ID columns as auto-increment before reading. This way
    ''' rows added later get numbers past those loaded from dsBowlers.xml. A missing file leaves the
    ''' set empty.
    ''' </summary>
    Public Sub issLoadBowlersDS()
        Try
            dsBowlers = New sollatraBowlers
            dsBowlers.Tables("tblBowlers").Columns("BowlerID").AutoIncrement = True
            dsBowlers.Tables("tblBowlerBalls").Columns("BowlerBallID").AutoIncrement = True
            Dim stPath As String = issGetAppPath() & "dsBowlers.xml"
            If File.Exists(stPath) Then
                ' IgnoreSchema reads the data into the columns the typed set already defines and
                ' skips any inline schema in the file.
                dsBowlers.ReadXml(stPath, XmlReadMode.IgnoreSchema)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Overwrites dsBowlers.xml with the current contents of dsBowlers.
    ''' </summary>
    Public Sub issSaveBowlersDS()
        Try
            Dim stPath As String = issGetAppPath() & "dsBowlers.xml"
            dsBowlers.WriteXml(stPath)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Returns the BowlerID of the first row whose name matches exactly, or 0 when none does.
    ''' Single quotes are doubled so that a name with an apostrophe stays a valid filter literal.
    ''' </summary>
    Public Function issGetBowlerID(ByVal sName As String) As Integer
        Try

            Dim drws As DataRow() = dsBowlers.Tables("tblBowlers").Select("BowlerName='" & Replace(sName, "'", "''") & "'")
            If drws.GetUpperBound(0) >= 0 Then
                issGetBowlerID = drws(0)("BowlerID")
            Else
                issGetBowlerID = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
    End Function
    ''' <summary>
    ''' The file name is the bowler name trimmed, lower-cased and with spaces turned to dots, then a
    ''' dot and sFile. For example, " Team Red " with "xml" gives Practices\team.red.xml. If the
    ''' folder or file does not exist, the set is left empty and no folder is created here.
    ''' </summary>
    Public Sub issLoadPracticeDS(ByVal sbowlername As String, ByVal sFile As String)
        Try
            dsTournaments = Nothing
            dsLeague = Nothing
            Dim stPath As String = issGetAppPath() & "Practices\" & _
                sbowlername.ToLower.Trim.Replace(" ", ".") & "." & _
                sFile
            ' Auto-increment is set on the practice, game and frame IDs before reading, for the
            ' same reason as in the bowlers load.
            dsPractice = New sollatraPractices
            dsPractice.Tables("tblPractices").Columns("PracticeID").AutoIncrement = True
            dsPractice.Tables("tblGames").Columns("GameID").AutoIncrement = True
            dsPractice.Tables("tblFrames").Columns("FrameID").AutoIncrement = True
            If File.Exists(stPath) Then
                dsPractice.ReadXml(stPath, XmlReadMode.IgnoreSchema)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Creates the Practices folder if needed. It builds the same file name as the load, so a save
    ''' after a load for the same bowler and sFile overwrites that file.
    ''' </summary>
    Public Sub issSavePracticeDS(ByVal sBowlerName As String, ByVal sFile As String)
        Try
            Dim stPath As String = issGetAppPath() & "Practices"
            If Directory.Exists(stPath) = False Then
                Directory.CreateDirectory(stPath)
            End If
            stPath = stPath & "\" & sBowlerName.Trim.ToLower.Replace(" ", ".") & "." & sFile
            dsPractice.WriteXml(stPath)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Works like the practice load but for leagues, and clears the tournament and practice sets.
    ''' Its league-day IDs are the ones the league branch of issLoadLanes looks up.
    ''' </summary>
    Public Sub issLoadLeagueDS(ByVal sBowlerName As String, ByVal sFile As String)
        Try
            dsTournaments = Nothing
            dsPractice = Nothing
            Dim stPath As String = issGetAppPath() & "Leagues\" & _
                sBowlerName.ToLower.Trim.Replace(" ", ".") & "." & sFile
            dsLeague = New sollatraLeagues
            dsLeague.Tables("tblLeagues").Columns("LeagueID").AutoIncrement = True
            dsLeague.Tables("tblLeagueDays").Columns("LeagueDayID").AutoIncrement = True
            dsLeague.Tables("tblGames").Columns("GameID").AutoIncrement = True
            dsLeague.Tables("tblFrames").Columns("FrameID").AutoIncrement = True
            If File.Exists(stPath) Then
                dsLeague.ReadXml(stPath, XmlReadMode.IgnoreSchema)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the practice save for the Leagues folder.
    ''' </summary>
    Public Sub issSaveLeagueDS(ByVal sBowlerName As String, ByVal sFile As String)
        Try
            Dim stPath As String = issGetAppPath() & "Leagues"
            If Directory.Exists(stPath) = False Then
                Directory.CreateDirectory(stPath)
            End If
            stPath = stPath & "\" & sBowlerName.Trim.ToLower.Replace(" ", ".") & "." & sFile
            dsLeague.WriteXml(stPath)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Works like the practice load but for tournaments, and clears the practice and league sets.
    ''' </summary>
    Public Sub issLoadTourneyDS(ByVal sBowlerName As String, ByVal sFile As String)
        Try
            dsPractice = Nothing
            dsLeague = Nothing
            Dim stPath As String = issGetAppPath() & "Tournaments\" & _
                sBowlerName.ToLower.Trim.Replace(" ", ".") & "." & _
                sFile
            dsTournaments = New sollatraTournaments
            dsTournaments.Tables("tblTournaments").Columns("TournamentID").AutoIncrement = True
            dsTournaments.Tables("tblTournamentDays").Columns("TournamentDayID").AutoIncrement = True
            dsTournaments.Tables("tblGames").Columns("GameID").AutoIncrement = True
            dsTournaments.Tables("tblFrames").Columns("FrameID").AutoIncrement = True
            If File.Exists(stPath) Then
                dsTournaments.ReadXml(stPath, XmlReadMode.IgnoreSchema)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the practice save for the Tournaments folder.
    ''' </summary>
    Public Sub issSaveTourneyDS(ByVal sBowlerName As String, ByVal sFile As String)
        Try
            Dim stPath As String = issGetAppPath() & "Tournaments"
            If Directory.Exists(stPath) = False Then
                Directory.CreateDirectory(stPath)
            End If
            stPath = stPath & "\" & sBowlerName.Trim.ToLower.Replace(" ", ".") & "." & sFile
            dsTournaments.WriteXml(stPath)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other sets, the centers set is returned to the caller rather than kept in a
    ''' module field. The caller gets a freshly read copy each time, and that copy reaches the file
    ''' only through issSaveCentersDS.
    ''' </summary>
    Public Function issLoadCentersDS() As DataSet
        Try
            Dim ds As New branoZo
            ds.Tables("tblHouses").Columns("HouseID").AutoIncrement = True
            ds.Tables("tblPatterns").Columns("PatternID").AutoIncrement = True
            Dim stPath As String = issGetAppPath() & "dsCenters.xml"
            If File.Exists(stPath) Then
                ds.ReadXml(stPath, XmlReadMode.IgnoreSchema)
            End If
            Return ds
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
        ' Reached only after an exception, so a caller gets Nothing when loading fails.
        Return Nothing
    End Function
    Public Sub issSaveCentersDS(ByVal ds As DataSet)
        Try
            Dim stPath As String = issGetAppPath() & "dsCenters.xml"
            ds.WriteXml(stPath)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the settings table as name/value string pairs and reads it from ctb08.xml in the
    ''' user's application-data folder when that file exists.
    ''' </summary>
    Public Sub issLoadSettings()
        Try
            dtSettings = New DataTable
            dtSettings.Columns.Add("SettingName", GetType(String))
            dtSettings.Columns.Add("SettingValue", GetType(String))
            ' DataTable.WriteXml refuses a table without a name, so the name must be set before
            ' any save.
            dtSettings.TableName = "tblSettings"
            Dim stPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\ctb08.xml"
            If File.Exists(stPath) Then
                dtSettings.ReadXml(stPath)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Writes the settings to two places, ctb08.xml in application data and Settings.xml in the
    ''' application folder. Only the application-data copy is read back by issLoadSettings.
    ''' </summary>
    Public Sub issSaveSettings()
        Try
            Dim stPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\ctb08.xml"
            dtSettings.WriteXml(stPath)
            stPath = issGetAppPath() & "Settings.xml"
            dtSettings.WriteXml(stPath)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Returns the value of the first row with this name. A missing setting or any error gives an
    ''' empty string.
    ''' </summary>
    Public Function issGetSetting(ByVal sName As String) As String
        Try
            Dim drws As DataRow() = dtSettings.Select("SettingName='" & Replace(sName, "'", "''") & "'")
            If drws.GetUpperBound(0) >= 0 Then
                issGetSetting = drws(0)("SettingValue")
            Else
                issGetSetting = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            issGetSetting = ""
        Finally

        End Try
    End Function
    ''' <summary>
    ''' Updates the value of an existing setting or adds a new row for it, then saves straight away,
    ''' so each call rewrites both settings files.
    ''' </summary>
    Public Sub issSetSetting(ByVal sName As String, ByVal sValue As String)
        Try
            Dim drws As DataRow() = dtSettings.Select("SettingName='" & Replace(sName, "'", "''") & "'")
            If drws.GetUpperBound(0) >= 0 Then
                drws(0)("SettingValue") = sValue
            Else
                Dim drw As DataRow = dtSettings.NewRow
                drw("SettingName") = sName
                drw("SettingValue") = sValue
                dtSettings.Rows.Add(drw)
            End If
            issSaveSettings()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' KeyPress handler that turns the top letter row Q to P into the digits 1 to 9 and 0, in
    ''' either case. Any other letter or digit is inserted as typed.
    ''' </summary>
    Public Sub issNumberKeyDown(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            Dim stNumber As String
            Dim txt As TextBox = sender
            Select Case e.KeyChar
                Case "Q"c, "q"c
                    stNumber = "1"
                Case "W"c, "w"c
                    stNumber = "2"
                Case "E"c, "e"c
                    stNumber = "3"
                Case "R"c, "r"c
                    stNumber = "4"
                Case "T"c, "t"c
                    stNumber = "5"
                Case "Y"c, "y"c
                    stNumber = "6"
                Case "U"c, "u"c
                    stNumber = "7"
                Case "I"c, "i"c
                    stNumber = "8"
                Case "O"c, "o"c
                    stNumber = "9"
                Case "P"c, "p"c
                    stNumber = "0"
                Case Else
                    stNumber = e.KeyChar
            End Select
            ' Only letters and digits are handled here. Backspace, punctuation and control keys
            ' fall through to the TextBox's own handling.
            If Char.IsLetterOrDigit(e.KeyChar) Then
                ' The selected text is replaced. With Text "12", caret at 1 and no selection,
                ' pressing "w" gives start "1" and ending "2", so Text becomes "122" and the caret
                ' moves to 2.
                Dim start As String = txt.Text.Substring(0, txt.SelectionStart)
                Dim ending As String = txt.Text.Substring(txt.SelectionStart + txt.SelectionLength)
                txt.Text = start + stNumber + ending
                txt.SelectionStart = start.Length + 1
                ' Marking the key handled stops the TextBox from also inserting the original
                ' character.
                e.Handled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub
End Module
