Option Strict On
Option Explicit On

Imports System.Data.OleDb
Imports System.IO

Module basDatabase

    ''' <summary>
    ''' Path of the template database, relative to Application.StartupPath; issCreateNewDatabase
    ''' appends it to that folder and copies the file found there.
    ''' </summary>
    Dim _sNewDb As String = "\Initialize\newdb.cat"

    ''' <summary>
    ''' Changes the type of one column, but only when the column's current type differs from
    ''' sNewType, so calling it again with the same arguments does nothing. Any error, including a
    ''' missing table or field, is shown in a message box and not passed to the caller.
    ''' </summary>
    Sub issSwitchFieldType(ByVal sTable As String, ByVal sField As String, ByVal sNewType As OleDbType, ByVal iSize As Integer)

        Try
            Dim dt As DataTable
            Dim sSQL As String
            Dim cmd As OleDbCommand

            ' The WHERE 1=0 filter returns no rows, so only the schema is fetched; Columns(0) is
            ' the requested field, whose .NET type is then mapped for comparison with sNewType.
            dt = csiGetDataTable("SELECT " & sField & " FROM " & sTable & " WHERE 1=0", myApp.myCn)

            If TypeToOleDbType(dt.Columns(0).DataType) <> sNewType Then

                ' The type name comes from the enum member's name, for example sTable tblFrames,
                ' sField Notes, sNewType VarChar and iSize 100 give ALTER TABLE tblFrames ALTER
                ' COLUMN Notes VarChar(100).
                sSQL = "ALTER TABLE " & sTable & " ALTER COLUMN " & sField & " " & sNewType.ToString
                ' A size of zero or less adds no length suffix, for types that take none.
                If iSize > 0 Then
                    sSQL = sSQL & "(" & iSize & ")"
                End If


                cmd = New OleDbCommand(sSQL, myApp.myCn)

                ' The connection is opened only around this one command, and the Finally closes it
                ' even when the ALTER fails; the outer Catch then reports that failure.
                myApp.OpenMycn()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    myApp.CloseMyCn()
                End Try

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Creates a fresh database at sFileName by copying the template file. If a file already exists
    ''' the user must confirm; answering No leaves it untouched and returns without copying.
    ''' </summary>
    Sub issCreateNewDatabase(ByVal sFileName As String)
        Try
            If File.Exists(sFileName) Then
                If MessageBox.Show("You already have a database for this application.  Do you want to overwrite it?  (by selecting yes, you will replace any existing data that you may have)", _
                                   "Overwrite", MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    ' The existing file is deleted first because the two-argument File.Copy throws
                    ' when the destination already exists.
                    File.Delete(sFileName)
                Else
                    Exit Sub
                End If
            End If
            ' If the template is missing from the startup folder, File.Copy throws and the Catch
            ' shows the error; the success message and Refresh are then skipped.
            File.Copy(Application.StartupPath & _sNewDb, sFileName)
            MessageBox.Show("New Database created!")
            myApp.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Copies a chosen database file over the program's fixed Data.mdb in the startup folder, with
    ''' the same overwrite prompt as issCreateNewDatabase; errors, such as a missing source file,
    ''' are shown in a message box.
    ''' </summary>
    Sub issCopyDatabase(ByVal sFileToCopy As String)
        Try
            If File.Exists(Application.StartupPath & "\Data.mdb") Then
                If MessageBox.Show("You already have a database for this application.  Do you want to overwrite it?  (by selecting yes, you will replace any existing data that you may have)", _
                                   "Overwrite", MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    File.Delete(Application.StartupPath & "\Data.mdb")
                Else
                    Exit Sub
                End If
            End If
            File.Copy(sFileToCopy, Application.StartupPath & "\Data.mdb")
            MessageBox.Show("Database copied created!")
            myApp.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces Data.mdb with the given file, then brings its schema up to date in place: it
    ''' creates the award, frame, note and pattern tables and adds columns to the practice, league
    ''' day and tournament day tables. Each step has its own Try, so a step that fails, for example
    ''' because the table or column is already there, is passed over and the later steps still run;
    ''' on an already upgraded copy the failing steps are skipped and tblAwardScores is refilled.
    ''' </summary>
    Sub issUpgradeDatabase(ByVal sDBToUpgrade As String)
        Try
            If File.Exists(Application.StartupPath & "\Data.mdb") Then
                If MessageBox.Show("You already have a database for this application.  Do you want to overwrite it?  (by selecting yes, you will replace any existing data that you may have)", _
                                   "Overwrite", MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    File.Delete(Application.StartupPath & "\Data.mdb")
                Else
                    Exit Sub
                End If
            End If

            ' True lets the copy replace any Data.mdb still present.
            File.Copy(sDBToUpgrade, Application.StartupPath & "\Data.mdb", True)
            myApp.Refresh()
            ' One connection is opened here and shared by every command below; it stays open until
            ' the CloseMyCn after the last ALTER step.
            myApp.OpenMycn()

            Dim cmd As OleDbCommand
            Dim sSQL As String

            Try
                sSQL = "CREATE TABLE [tblAwardScores] ("
                ' IDENTITY(1,1) makes the key number itself from 1 upward in steps of 1, so the
                ' inserts below leave AwardScoreID out.
                sSQL = sSQL & " [AwardScoreID] INTEGER IDENTITY(1,1) PRIMARY KEY,"
                sSQL = sSQL & " [AwardScore] INTEGER,"
                sSQL = sSQL & " [GameOrSeries] INTEGER,"
                sSQL = sSQL & " [AwardText] TEXT (255) NULL"
                sSQL = sSQL & " )"

                cmd = New OleDbCommand(sSQL, myApp.myCn)
                cmd.ExecuteNonQuery()
            Catch exp As Exception
            End Try

            Try

                ' Emptying the table first means a repeated upgrade ends with exactly the rows
                ' below rather than duplicates. All the inserts share one Try, so if one fails the
                ' rest are skipped while rows already inserted stay.
                cmd = New OleDbCommand("DELETE FROM tblAwardScores", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (300,1,'Perfect Game')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (299,1,'Almost')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (298,1,'Almost')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (297,1,'11 in a row')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (296,1,'11 in a row')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (295,1,'11 in a row')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (294,1,'11 in a row')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (293,1,'11 in a row')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (292,1,'11 in a row')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (291,1,'11 in a row')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (290,1,'11 in a row')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (800,1,' Award Series')", myApp.myCn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("INSERT INTO tblAwardScores (AwardScore,GameOrSeries,AwardText) VALUES (900,1,'Perfect Series')", myApp.myCn)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try

            Try
                ' Ball1 to Ball3 are stored as text while the pins missed, score, target and lane
                ' columns are integers; the BIT columns hold per-frame true/false flags.
                sSQL = "CREATE TABLE [tblFrames] ("
                sSQL = sSQL & " [FrameID] INTEGER IDENTITY(1,1) PRIMARY KEY,"
                sSQL = sSQL & " [GameID] INTEGER,"
                sSQL = sSQL & " [BallID] INTEGER,"
                sSQL = sSQL & " [FrameNo] INTEGER,"
                sSQL = sSQL & " [Ball1] TEXT (50) NULL,"
                sSQL = sSQL & " [Ball2] TEXT (50) NULL,"
                sSQL = sSQL & " [Ball3] TEXT (50) NULL,"
                sSQL = sSQL & " [FrameScore] INTEGER,"
                sSQL = sSQL & " [Ball1PinsMissed] INTEGER,"
                sSQL = sSQL & " [Ball2PinsMissed] INTEGER,"
                sSQL = sSQL & " [Ball3PinsMissed] INTEGER,"
                sSQL = sSQL & " [Split] BIT,"
                sSQL = sSQL & " [Ball1Speed] FLOAT,"
                sSQL = sSQL & " [Ball2Speed] FLOAT,"
                sSQL = sSQL & " [TargetArea] INTEGER,"
                sSQL = sSQL & " [TargetBoard] INTEGER,"
                sSQL = sSQL & " [TargetResult] INTEGER,"
                sSQL = sSQL & " [FeetBoard] INTEGER,"
                sSQL = sSQL & " [Notes] TEXT (255) NULL,"
                sSQL = sSQL & " [LaneNo] INTEGER,"
                sSQL = sSQL & " [PocketHit] BIT,"
                sSQL = sSQL & " [UseTargetArea] BIT,"
                sSQL = sSQL & " [UseFeetStart] BIT,"
                sSQL = sSQL & " [UseBallSpeed] BIT,"
                sSQL = sSQL & " [UseBallSelection] BIT"
                sSQL = sSQL & " )"
                cmd = New OleDbCommand(sSQL, myApp.myCn)
                cmd.ExecuteNonQuery()
            Catch exp As Exception
            End Try

            Try
                sSQL = "CREATE TABLE [tblNotes] ("
                sSQL = sSQL & " [NoteID] INTEGER IDENTITY(1,1) PRIMARY KEY,"
                sSQL = sSQL & " [Note] TEXT (255) NULL"
                sSQL = sSQL & " )"
                cmd = New OleDbCommand(sSQL, myApp.myCn)
                cmd.ExecuteNonQuery()
            Catch exp As Exception
            End Try

            Try
                sSQL = "CREATE TABLE [tblPatterns] ("
                sSQL = sSQL & " [PatternID] INTEGER IDENTITY(1,1) PRIMARY KEY,"
                sSQL = sSQL & " [PatternName] TEXT (50) NULL,"
                sSQL = sSQL & " [Description] TEXT (50) NULL,"
                sSQL = sSQL & " [OilLength] TEXT (50) NULL,"
                sSQL = sSQL & " [OilWeight] TEXT (50) NULL"
                sSQL = sSQL & " )"
                cmd = New OleDbCommand(sSQL, myApp.myCn)
                cmd.ExecuteNonQuery()
            Catch exp As Exception
            End Try

            Try
                ' All new columns are added by one ALTER statement, so a single error, such as one
                ' column already existing, makes the whole step throw and be skipped.
                sSQL = "ALTER TABLE [tblPractices] ADD "
                sSQL = sSQL & "[PatternID] INTEGER,"
                sSQL = sSQL & "[EntryFeeCost] FLOAT,"
                sSQL = sSQL & "[EntryFeeWon] FLOAT,"
                sSQL = sSQL & "[BracketsCost] FLOAT,"
                sSQL = sSQL & "[BracketsWon] FLOAT,"
                sSQL = sSQL & "[SidePotsCost] FLOAT,"
                sSQL = sSQL & "[SidePotsWon] FLOAT,"
                sSQL = sSQL & "[Comments] TEXT (255),"
                sSQL = sSQL & " [OilLength] TEXT (50) NULL,"
                sSQL = sSQL & "[MotelCosts] FLOAT,"
                sSQL = sSQL & "[ScoreStyle] INTEGER,"
                sSQL = sSQL & "[FoodCosts] FLOAT,"
                sSQL = sSQL & "[DryCleaning] FLOAT,"
                sSQL = sSQL & "[Gas] FLOAT,"
                sSQL = sSQL & "[Equipment] FLOAT,"
                sSQL = sSQL & "[OtherCosts] FLOAT"
                cmd = New OleDbCommand(sSQL, myApp.myCn)
                cmd.ExecuteNonQuery()
            Catch exp As Exception
            End Try

            Try
                ' tblLeagueDays and tblTournamentDays get the same column set as each other; it is
                ' the tblPractices set without the entry fee, bracket, side pot and Comments
                ' columns.
                sSQL = "ALTER TABLE [tblLeagueDays] ADD "
                sSQL = sSQL & "[PatternID] INTEGER,"
                sSQL = sSQL & "[ScoreStyle] INTEGER,"
                sSQL = sSQL & " [OilLength] TEXT (50) NULL,"
                sSQL = sSQL & "[MotelCosts] FLOAT,"
                sSQL = sSQL & "[FoodCosts] FLOAT,"
                sSQL = sSQL & "[DryCleaning] FLOAT,"
                sSQL = sSQL & "[Gas] FLOAT,"
                sSQL = sSQL & "[Equipment] FLOAT,"
                sSQL = sSQL & "[OtherCosts] FLOAT"
                cmd = New OleDbCommand(sSQL, myApp.myCn)
                cmd.ExecuteNonQuery()
            Catch exp As Exception
            End Try

            Try
                sSQL = "ALTER TABLE [tblTournamentDays] ADD "
                sSQL = sSQL & "[PatternID] INTEGER,"
                sSQL = sSQL & "[ScoreStyle] INTEGER,"
                sSQL = sSQL & " [OilLength] TEXT (50) NULL,"
                sSQL = sSQL & "[MotelCosts] FLOAT,"
                sSQL = sSQL & "[FoodCosts] FLOAT,"
                sSQL = sSQL & "[DryCleaning] FLOAT,"
                sSQL = sSQL & "[Gas] FLOAT,"
                sSQL = sSQL & "[Equipment] FLOAT,"
                sSQL = sSQL & "[OtherCosts] FLOAT"
                cmd = New OleDbCommand(sSQL, myApp.myCn)
                cmd.ExecuteNonQuery()
            Catch exp As Exception
            End Try

            ' Closes the connection opened before the first step; it is reached even when steps
            ' fail, because every step catches its own errors.
            myApp.CloseMyCn()

            MessageBox.Show("Conversion complete!")
            myApp.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

End Module
