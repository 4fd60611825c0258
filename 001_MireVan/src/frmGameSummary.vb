' Fills a game summary from database lookups: the game number, the score, the strike, spare and
' single-pin ratios and the count of opens. Each ratio is shown as a percentage followed by its
' made/chances counts. Paint draws a horizontal green gradient with a border. Button2 finds the
' next game number in the same practice, league or tournament, stores that game's ID in giGameID
' and closes the form.
Option Explicit On 

Public Class frmGameSummary

    ''' <summary>
    ''' Holds the ID loaded by issLoadSummaryInfo until Button2 replaces it with the next game's ID,
    ''' or 0 when no such game exists.
    ''' </summary>
    Public giGameID As Integer = 0
    Public Sub issLoadSummaryInfo(ByVal iGameID As Integer)
        Dim iStrikes() As Integer, iSpares() As Integer
        Dim iSinglePins() As Integer

        Try

            giGameID = iGameID
            lblGame.Text = "G A M E   " & clsUtilities.nz(clsUtilities.issDlookup("tblGames", "GameNo", "GameID=" & iGameID, myApp.myCn), "?")
            lblScore.Text = "SCORE:  " & clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Score", "GameID=" & iGameID, myApp.myCn), "?")

            iStrikes = issGetStrikeCount(iGameID)
            ' Index 0 holds the count made and index 1 the chances. For example, (3, 9) gives
            ' 0.333, which "0.0%" shows as "33.3%  (3/9)".
            lblStrikes.Text = "STRIKES:  " & Format(clsUtilities.issSafeDivide(iStrikes(0), iStrikes(1)), "0.0%") & "  (" & iStrikes(0) & "/" & iStrikes(1) & ")"
            iSpares = issGetSpareCount(iGameID)
            lblSpares.Text = "SPARES:  " & Format(clsUtilities.issSafeDivide(iSpares(0), iSpares(1)), "0.0%") & "  (" & iSpares(0) & "/" & iSpares(1) & ")"
            iSinglePins = issGetSinglePinSpareCount(iGameID)
            lblSinglePins.Text = "SINGLE PIN:  " & Format(clsUtilities.issSafeDivide(iSinglePins(0), iSinglePins(1)), "0.0%") & "  (" & iSinglePins(0) & "/" & iSinglePins(1) & ")"
            lblOpens.Text = "OPENS:  " & issGetOpenCount(iGameID)

        Catch ex As Exception
            ' Labels filled before the failure keep their new text.
            MessageBox.Show(ex.ToString)

        End Try

    End Sub

    Private Sub frmGameSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub frmGameSummary_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim g As Graphics = e.Graphics
        Dim rec As Rectangle
        Dim fillGreen As Drawing2D.LinearGradientBrush
        Dim newPen As New Pen(Color.FromArgb(141, 231, 46), 1)

        rec = New Rectangle(0, 0, Me.Width, Me.Height)

        fillGreen = New Drawing2D.LinearGradientBrush(Me.DisplayRectangle, Color.FromArgb(141, 231, 46), Color.FromArgb(42, 133, 9), Drawing2D.LinearGradientMode.Horizontal)
        g.FillRectangle(fillGreen, rec)
        g.DrawRectangle(newPen, rec)
        ' The brush and pen are made on every paint, so they are disposed here.
        fillGreen.Dispose()
        newPen.Dispose()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim lGameNo As Integer
        Dim sCriteria As String
        Dim oTable As DataTable
        Dim oRow As DataRow

        ' "G A M E   4" loses "G A M E  ", and Trim removes the remaining space, giving 4 + 1 = 5.
        lGameNo = CInt(lblGame.Text.Replace("G A M E  ", "").Trim) + 1
        sCriteria = "GameNo=" & lGameNo

        oTable = csiGetDataTable("SELECT * FROM tblGames WHERE GameID=" & giGameID, myApp.myCn)
        oRow = oTable.Rows(0)
        ' PracticeID is checked before LeagueID, with TournamentID as the fallback. A null value
        ' counts as 0.
        If clsUtilities.nz(oRow("PracticeID"), "0") <> 0 Then
            giGameID = CInt(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "GameID", "GameNo=" & lGameNo & " AND PracticeID=" & oRow("PracticeID"), myApp.myCn), "0"))
        ElseIf clsUtilities.nz(oRow("LeagueID"), "0") <> 0 Then
            giGameID = CInt(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "GameID", "GameNo=" & lGameNo & " AND LeagueID=" & oRow("LeagueID"), myApp.myCn), "0"))
        Else
            giGameID = CInt(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "GameID", "GameNo=" & lGameNo & " AND TournamentID=" & oRow("TournamentID"), myApp.myCn), "0"))
        End If

        Me.Close()

    End Sub

End Class
