' Loads one row of tblGames into the form's da and dt fields and works the controls that edit and
' report on that game. issSetupGameDA replaces da with an adapter whose four commands map table
' columns to DataTable columns by name. It also hooks issGetAccessID so that inserted rows receive
' their database ID. The radio buttons choose how many detail panels are visible, and the score
' box keeps numeric input between 0 and 300 before raising UpdateScore. Each of the ten percentage
' boxes triggers issCalcPinPerc. Closing the form and printing both call issSaveGame first, and
' printing then writes an HTML report to the startup folder and opens it.
Imports System.ComponentModel
Imports System.IO
Imports System.Data.OleDb

Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Members take the default values 0, 1 and 2 in declaration order.
    ''' </summary>
    Public Enum tGameStyle
        Practice
        League
        Tournament
    End Enum
    ''' <summary>
    ''' Handlers with this signature receive no sender and no event data.
    ''' </summary>
    Public Delegate Sub UpdateScoreEventHandler()

    ''' <summary>
    ''' Gives da and dt fresh objects, so anything holding the old adapter or table is left
    ''' detached. If no row has GameID equal to iGameID, dt gets the table's columns but no rows.
    ''' Any exception is shown in a message box and not rethrown, so callers can't tell that setup
    ''' failed. A failure before dt is reassigned leaves the previous dt in place.
    ''' </summary>
    Public Sub issSetupGameDA(ByVal iGameID As Integer)
        Try
            'if data, fill
            da = New System.Data.OleDb.OleDbDataAdapter
            ' The integer is joined into the SQL text directly. SELECT * gives dt every tblGames
            ' column, including GameID, which the update, delete and identity code below read
            ' back.
            Dim cmdSelect As New System.Data.OleDb.OleDbCommand _
                ("SELECT * FROM tblGames WHERE GameID=" & iGameID, myApp.myCn)

            'construct the dataadapter for updating the dataset
            da.SelectCommand = cmdSelect

            ' OleDb binds by position and ignores parameter names, so the column list, the
            ' placeholders and the 47 parameters added below must match in count and order. GameID
            ' is left out so the database generates it, and issGetAccessID writes the new value
            ' back into the row.
            Dim cmdInsert As New System.Data.OleDb.OleDbCommand _
               ("INSERT INTO tblGames(GameNo, PracticeID, LeagueID, TournamentID, ScoreStyle, Frame1x1, Frame1x2, Frame1Pins, Frame2x1, Frame2x2, Frame2Pins, Frame3x1, Frame3x2, Frame3Pins, " & _
                                      "Frame4x1, Frame4x2, Frame4Pins, Frame5x1, Frame5x2, Frame5Pins,  Frame6x1, Frame6x2, Frame6Pins, Frame7x1,Frame7x2,Frame7Pins, Frame8x1, Frame8x2, Frame8Pins, " & _
                                      "Frame9x1, Frame9x2, Frame9Pins, Frame10x1, Frame10x2, Frame10x3, Frame10Pins, Score, Pin1Perc, " & _
                                      "Pin2Perc, Pin3Perc, Pin4Perc, Pin5Perc, Pin6Perc, Pin7Perc, Pin8Perc, Pin9Perc, Pin10Perc) " & _
                    " VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", myApp.myCn)

            ' The last argument of each parameter names the DataTable column it reads from the row
            ' being saved. Sizes are 1 for the x fields, 50 for the Pins fields, 4 for integers
            ' and 8 for the doubles.
            With cmdInsert.Parameters
                .Add(New OleDbParameter("@GameNo", OleDbType.Integer, 4, "GameNo"))
                .Add(New OleDbParameter("@PracticeID", OleDbType.Integer, 4, "PracticeID"))
                .Add(New OleDbParameter("@LeagueID", OleDbType.Integer, 4, "LeagueID"))
                .Add(New OleDbParameter("@TournamentID", OleDbType.Integer, 4, "TournamentID"))
                .Add(New OleDbParameter("@ScoreStyle", OleDbType.Integer, 4, "ScoreStyle"))
                .Add(New OleDbParameter("@Frame1x1", OleDbType.Char, 1, "Frame1x1"))
                .Add(New OleDbParameter("@Frame1x2", OleDbType.Char, 1, "Frame1x2"))
                .Add(New OleDbParameter("@Frame1Pins", OleDbType.Char, 50, "Frame1Pins"))
                .Add(New OleDbParameter("@Frame2x1", OleDbType.Char, 1, "Frame2x1"))
                .Add(New OleDbParameter("@Frame2x2", OleDbType.Char, 1, "Frame2x2"))
                .Add(New OleDbParameter("@Frame2Pins", OleDbType.Char, 50, "Frame2Pins"))
                .Add(New OleDbParameter("@Frame3x1", OleDbType.Char, 1, "Frame3x1"))
                .Add(New OleDbParameter("@Frame3x2", OleDbType.Char, 1, "Frame3x2"))
                .Add(New OleDbParameter("@Frame3Pins", OleDbType.Char, 50, "Frame3Pins"))
                .Add(New OleDbParameter("@Frame4x1", OleDbType.Char, 1, "Frame4x1"))
                .Add(New OleDbParameter("@Frame4x2", OleDbType.Char, 1, "Frame4x2"))
                .Add(New OleDbParameter("@Frame4Pins", OleDbType.Char, 50, "Frame4Pins"))
                .Add(New OleDbParameter("@Frame5x1", OleDbType.Char, 1, "Frame5x1"))
                .Add(New OleDbParameter("@Frame5x2", OleDbType.Char, 1, "Frame5x2"))
                .Add(New OleDbParameter("@Frame5Pins", OleDbType.Char, 50, "Frame5Pins"))

                .Add(New OleDbParameter("@Frame6x1", OleDbType.Char, 1, "Frame6x1"))
                .Add(New OleDbParameter("@Frame6x2", OleDbType.Char, 1, "Frame6x2"))
                .Add(New OleDbParameter("@Frame6Pins", OleDbType.Char, 50, "Frame6Pins"))
                .Add(New OleDbParameter("@Frame7x1", OleDbType.Char, 1, "Frame7x1"))
                .Add(New OleDbParameter("@Frame7x2", OleDbType.Char, 1, "Frame7x2"))
                .Add(New OleDbParameter("@Frame7Pins", OleDbType.Char, 50, "Frame7Pins"))
                .Add(New OleDbParameter("@Frame8x1", OleDbType.Char, 1, "Frame8x1"))
                .Add(New OleDbParameter("@Frame8x2", OleDbType.Char, 1, "Frame8x2"))
                .Add(New OleDbParameter("@Frame8Pins", OleDbType.Char, 50, "Frame8Pins"))
                .Add(New OleDbParameter("@Frame9x1", OleDbType.Char, 1, "Frame9x1"))
                .Add(New OleDbParameter("@Frame9x2", OleDbType.Char, 1, "Frame9x2"))
                .Add(New OleDbParameter("@Frame9Pins", OleDbType.Char, 50, "Frame9Pins"))
                .Add(New OleDbParameter("@Frame10x1", OleDbType.Char, 1, "Frame10x1"))
                .Add(New OleDbParameter("@Frame10x2", OleDbType.Char, 1, "Frame10x2"))
                .Add(New OleDbParameter("@Frame10x3", OleDbType.Char, 1, "Frame10x3"))
                .Add(New OleDbParameter("@Frame10Pins", OleDbType.Char, 50, "Frame10Pins"))
                .Add(New OleDbParameter("@Score", OleDbType.Integer, 4, "Score"))
                .Add(New OleDbParameter("@Pin1Perc", OleDbType.Double, 8, "Pin1Perc"))
                .Add(New OleDbParameter("@Pin2Perc", OleDbType.Double, 8, "Pin2Perc"))
                .Add(New OleDbParameter("@Pin3Perc", OleDbType.Double, 8, "Pin3Perc"))
                .Add(New OleDbParameter("@Pin4Perc", OleDbType.Double, 8, "Pin4Perc"))
                .Add(New OleDbParameter("@Pin5Perc", OleDbType.Double, 8, "Pin5Perc"))
                .Add(New OleDbParameter("@Pin6Perc", OleDbType.Double, 8, "Pin6Perc"))
                .Add(New OleDbParameter("@Pin7Perc", OleDbType.Double, 8, "Pin7Perc"))
                .Add(New OleDbParameter("@Pin8Perc", OleDbType.Double, 8, "Pin8Perc"))
                .Add(New OleDbParameter("@Pin9Perc", OleDbType.Double, 8, "Pin9Perc"))
                .Add(New OleDbParameter("@Pin10Perc", OleDbType.Double, 8, "Pin10Perc"))

            End With
            da.InsertCommand = cmdInsert

            ' The SET list follows the same order as the insert, and one extra placeholder for the
            ' WHERE clause comes last. The @GameID parameter must therefore stay the final one
            ' added.
            Dim cmdUpdate As New System.Data.OleDb.OleDbCommand _
                ("UPDATE tblGames SET GameNo=?, PracticeID=?,LeagueID=?, TournamentID=?, ScoreStyle=?, Frame1x1=?, " & _
                    "Frame1x2=?, Frame1Pins=?, Frame2x1=?, Frame2x2=?, Frame2Pins=?, Frame3x1=?, " & _
                    "Frame3x2=?, Frame3Pins=?, Frame4x1=?, Frame4x2=?, Frame4Pins=?, Frame5x1=?, Frame5x2=?, Frame5Pins=?,  " & _
                    "Frame6x1=?, Frame6x2=?, Frame6Pins=?, Frame7x1=?,Frame7x2=?,Frame7Pins=?, Frame8x1=?, Frame8x2=?, Frame8Pins=?, " & _
                    "Frame9x1=?, Frame9x2=?, Frame9Pins=?, Frame10x1=?, Frame10x2=?, Frame10x3=?, Frame10Pins=?, Score=?, Pin1Perc=?, " & _
                    "Pin2Perc=?, Pin3Perc=?, Pin4Perc=?, Pin5Perc=?, Pin6Perc=?, Pin7Perc=?, Pin8Perc=?, Pin9Perc=?, Pin10Perc=? WHERE GameID=?", myApp.myCn)

            With cmdUpdate.Parameters
                .Add(New OleDbParameter("@GameNo", OleDbType.Integer, 4, "GameNo"))
                .Add(New OleDbParameter("@PracticeID", OleDbType.Integer, 4, "PracticeID"))
                .Add(New OleDbParameter("@LeagueID", OleDbType.Integer, 4, "LeagueID"))
                .Add(New OleDbParameter("@TournamentID", OleDbType.Integer, 4, "TournamentID"))
                .Add(New OleDbParameter("@ScoreStyle", OleDbType.Integer, 4, "ScoreStyle"))

                .Add(New OleDbParameter("@Frame1x1", OleDbType.Char, 1, "Frame1x1"))
                .Add(New OleDbParameter("@Frame1x2", OleDbType.Char, 1, "Frame1x2"))
                .Add(New OleDbParameter("@Frame1Pins", OleDbType.Char, 50, "Frame1Pins"))
                .Add(New OleDbParameter("@Frame2x1", OleDbType.Char, 1, "Frame2x1"))
                .Add(New OleDbParameter("@Frame2x2", OleDbType.Char, 1, "Frame2x2"))
                .Add(New OleDbParameter("@Frame2Pins", OleDbType.Char, 50, "Frame2Pins"))
                .Add(New OleDbParameter("@Frame3x1", OleDbType.Char, 1, "Frame3x1"))
                .Add(New OleDbParameter("@Frame3x2", OleDbType.Char, 1, "Frame3x2"))
                .Add(New OleDbParameter("@Frame3Pins", OleDbType.Char, 50, "Frame3Pins"))
                .Add(New OleDbParameter("@Frame4x1", OleDbType.Char, 1, "Frame4x1"))
                .Add(New OleDbParameter("@Frame4x2", OleDbType.Char, 1, "Frame4x2"))
                .Add(New OleDbParameter("@Frame4Pins", OleDbType.Char, 50, "Frame4Pins"))
                .Add(New OleDbParameter("@Frame5x1", OleDbType.Char, 1, "Frame5x1"))
                .Add(New OleDbParameter("@Frame5x2", OleDbType.Char, 1, "Frame5x2"))
                .Add(New OleDbParameter("@Frame5Pins", OleDbType.Char, 50, "Frame5Pins"))

                .Add(New OleDbParameter("@Frame6x1", OleDbType.Char, 1, "Frame6x1"))
                .Add(New OleDbParameter("@Frame6x2", OleDbType.Char, 1, "Frame6x2"))
                .Add(New OleDbParameter("@Frame6Pins", OleDbType.Char, 50, "Frame6Pins"))
                .Add(New OleDbParameter("@Frame7x1", OleDbType.Char, 1, "Frame7x1"))
                .Add(New OleDbParameter("@Frame7x2", OleDbType.Char, 1, "Frame7x2"))
                .Add(New OleDbParameter("@Frame7Pins", OleDbType.Char, 50, "Frame7Pins"))
                .Add(New OleDbParameter("@Frame8x1", OleDbType.Char, 1, "Frame8x1"))
                .Add(New OleDbParameter("@Frame8x2", OleDbType.Char, 1, "Frame8x2"))
                .Add(New OleDbParameter("@Frame8Pins", OleDbType.Char, 50, "Frame8Pins"))
                .Add(New OleDbParameter("@Frame9x1", OleDbType.Char, 1, "Frame9x1"))
                .Add(New OleDbParameter("@Frame9x2", OleDbType.Char, 1, "Frame9x2"))
                .Add(New OleDbParameter("@Frame9Pins", OleDbType.Char, 50, "Frame9Pins"))
                .Add(New OleDbParameter("@Frame10x1", OleDbType.Char, 1, "Frame10x1"))
                .Add(New OleDbParameter("@Frame10x2", OleDbType.Char, 1, "Frame10x2"))
                .Add(New OleDbParameter("@Frame10x3", OleDbType.Char, 1, "Frame10x3"))
                .Add(New OleDbParameter("@Frame10Pins", OleDbType.Char, 50, "Frame10Pins"))
                .Add(New OleDbParameter("@Score", OleDbType.Integer, 4, "Score"))
                .Add(New OleDbParameter("@Pin1Perc", OleDbType.Double, 8, "Pin1Perc"))
                .Add(New OleDbParameter("@Pin2Perc", OleDbType.Double, 8, "Pin2Perc"))
                .Add(New OleDbParameter("@Pin3Perc", OleDbType.Double, 8, "Pin3Perc"))
                .Add(New OleDbParameter("@Pin4Perc", OleDbType.Double, 8, "Pin4Perc"))
                .Add(New OleDbParameter("@Pin5Perc", OleDbType.Double, 8, "Pin5Perc"))
                .Add(New OleDbParameter("@Pin6Perc", OleDbType.Double, 8, "Pin6Perc"))
                .Add(New OleDbParameter("@Pin7Perc", OleDbType.Double, 8, "Pin7Perc"))
                .Add(New OleDbParameter("@Pin8Perc", OleDbType.Double, 8, "Pin8Perc"))
                .Add(New OleDbParameter("@Pin9Perc", OleDbType.Double, 8, "Pin9Perc"))
                .Add(New OleDbParameter("@Pin10Perc", OleDbType.Double, 8, "Pin10Perc"))

                ' This uses the default source version, which is the row's current GameID value.
                ' The delete command below asks for the original value instead.
                .Add(New OleDbParameter("@GameID", OleDbType.Integer, 4, "GameID"))
            End With
            da.UpdateCommand = cmdUpdate

            Dim cmdDelete As _
                New System.Data.OleDb.OleDbCommand("DELETE FROM tblGames WHERE GameID=?", myApp.myCn)
            cmdDelete.Parameters.Add(New OleDbParameter("@GameID", OleDbType.Integer, 4, "GameID"))
            ' A deleted row's current values can't be read, so the key comes from its original
            ' version.
            cmdDelete.Parameters("@GameID").SourceVersion = DataRowVersion.Original
            da.DeleteCommand = cmdDelete

            'new rows get their database ID back as each insert is saved to the table
            AddHandler da.RowUpdated, AddressOf issGetAccessID
            'Use the dataadapter to fill
            dt = New DataTable
            ' Fill opens myApp.myCn if it is closed and closes it afterwards. If the connection is
            ' already open, Fill leaves it open.
            da.Fill(dt)
        Catch ex As Exception
            ' ToString includes the exception type and stack trace, and the method then returns
            ' normally.
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Sub issGetAccessID(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)
        Dim iID As Integer = 0
        If e.StatementType = StatementType.Insert Then
            Dim cmd As New OleDbCommand("SELECT @@IDENTITY", myApp.myCn)
            iID = CInt(cmd.ExecuteScalar)
            e.Row(0) = iID
        End If

    End Sub

    Private Sub frmGame_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' These three handlers choose how much of the form shows: rb1 shows neither extra panel, rb2
    ''' shows pnlAdvanced only, and rb3 shows both. None of them tests Checked, so each also runs
    ''' when its button is being cleared.
    ''' </summary>
    Private Sub rb1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb1.CheckedChanged
        pnlAdvanced.Visible = False
        pnlExtended.Visible = False
    End Sub

    Private Sub rb2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb2.CheckedChanged
        pnlExtended.Visible = False
        pnlAdvanced.Visible = True
    End Sub

    Private Sub rb3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb3.CheckedChanged
        ' Showing pnlExtended also shows pnlPerc through pnlExtended_VisibleChanged.
        pnlExtended.Visible = True
        pnlAdvanced.Visible = True
    End Sub

    Private Sub frmGame_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Every close saves, whatever caused it. This handler leaves e.Cancel untouched.
        issSaveGame()
    End Sub

    Private Sub txtScore_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtScore.TextChanged
        ' Numeric text is kept within 0 to 300: 350 becomes "300" and -5 becomes "0". Setting Text
        ' re-enters this handler, the inner pass finds the value in range and raises UpdateScore,
        ' and the outer pass raises it again, so a clamped entry raises the event twice. Text that
        ' isn't numeric is left as typed and still raises the event.
        If IsNumeric(txtScore.Text) Then
            If CInt(txtScore.Text) > 300 Then txtScore.Text = "300"
            If CInt(txtScore.Text) < 0 Then txtScore.Text = "0"
        End If
        RaiseEvent UpdateScore()
    End Sub

    ''' <summary>
    ''' This runs on every text change, so issCalcPinPerc also sees unfinished input such as an
    ''' empty box in the middle of an edit.
    ''' </summary>
    Private Sub txtF1PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF1PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub

    Private Sub pnlExtended_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlExtended.VisibleChanged
        ' Mirroring the event rather than setting pnlPerc in each radio handler keeps pnlPerc in
        ' step whichever code changes pnlExtended.Visible.
        pnlPerc.Visible = pnlExtended.Visible
    End Sub

    Private Sub txtF2PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF2PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub
    Private Sub txtF3PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF3PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub
    Private Sub txtF4PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF4PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub

    Private Sub txtF5PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF5PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub

    Private Sub txtF6PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF6PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub

    Private Sub txtF7PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF7PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub

    Private Sub txtF8PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF8PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub

    Private Sub txtF9PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF9PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub

    ''' <summary>
    ''' This is the last of ten identical handlers for txtF1PC through txtF10PC. Any further
    ''' percentage box needs its own handler like these for the total to be recalculated.
    ''' </summary>
    Private Sub txtF10PC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF10PC.TextChanged
        'ensure the total percentage is 100%
        issCalcPinPerc()
    End Sub

    Private Sub txtScore_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtScore.KeyPress

    End Sub

    Private Sub txtScore_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScore.KeyDown

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Saving comes first because the report body is built from a clsGameData loaded by the ID
        ' in txtGameID, not from the form's controls.
        issSaveGame()
        'Prepare the game report 
        Using outStream As New IO.StreamWriter(Application.StartupPath & "\Report.htm")
        With outStream
            .WriteLine("<html>")
            .WriteLine("<head>")
            .WriteLine("<meta http-equiv= Content-Type  content= text/html; charset=iso-8859-1 >")
            .WriteLine("<meta name= Author  content= Jane Doe >")
            .WriteLine("<meta name= GENERATOR  content= Mirevan 2006 [Jane Doe] Reports >")
            .WriteLine("<title>Mirevan 2006 Game Detail Report</title>")
            .WriteLine("</head>")
            .WriteLine("<body text=#000000 bgcolor=#FFFFFF link=#0000FF vlink=#0000FF alink=#0000FF>")

            .WriteLine("<center><b><font size=+2 color= #000000 >Game Details</font></b></center>")
            Dim myGameData As New clsGameData
            ' txtGameID must hold an integer. Otherwise CInt throws, and nothing in this handler
            ' catches the exception.
            myGameData.issLoadData(CInt(txtGameID.Text))
            ' The game body goes into the same open stream, after the title line and before the
            ' footer written below.
            basReportGen.issPrintGameWithOutHeader(outStream, CInt(txtGameID.Text), myGameData)

            'do some more formatting to close the page
            .WriteLine("<p></p><br><center><font size=-1>This Report Was Processed by Mirevan 2006 Software. Copyrighted")
            .WriteLine("<br>For More Information Visit <a href= http://www.bowlingsoft.example >Mirevan</a></font></center>")
            .WriteLine("</body>")
            .WriteLine("</html>")
            .Close()
        End With
        End Using
        ' By this point the Using block has closed the file, so the page opens with the complete
        ' report.
        clsUtilities.issLaunchWebPage(Application.StartupPath & "\Report.htm")

    End Sub
End Class
