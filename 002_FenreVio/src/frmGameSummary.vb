' Shows statistics for one game row and lets the user move on to the next game of the same
' practice, league or tournament. issLoadSummaryInfo must run first: it keeps the DataSet and game
' row in fields, totals the counts returned by the basMain helpers and fills the labels. MenuItem2
' then reads those fields and the game number from lblGame, finds the next game and sets iGameID
' before closing, so the caller reads iGameID after the form closes.
Imports System.Windows
Imports System.Windows.Forms
Public Class frmGameSummary
    'DOCUMENTED
    Public iGameID As Integer = 0
    Private _drGame As DataRow
    Private _ds As DataSet
    'DOCUMENTED
    Sub issLoadSummaryInfo(ByVal ds As DataSet, ByVal drGame As DataRow)
        Try
            'LOAD UN-DOCUMENTED VARIABLES
            Dim iGameCnt As Integer
            Dim iOpens As Integer
            Dim iPocketTries As Integer
            Dim iPocketHits As Integer
            Dim iTotalPins As Integer
            Dim iSinglePinTries As Integer
            Dim iSinglePinCnt As Integer
            Dim iSpareThrows As Integer
            Dim iSpareCnt As Integer
            Dim iSplitTries As Integer
            Dim iSplitCount As Integer
            Dim iStrikeThrows As Integer
            Dim iStrikeCnt As Integer
            Dim iRes() As Integer

            'LOAD INTO MODULE-LEVEL VARIABLE
            _drGame = drGame

            'LOAD STRIKE VARIABLES FOR GAME
            iStrikeThrows = 0
            iStrikeCnt = 0
            iSpareThrows = 0
            iSpareCnt = 0
            iGameCnt = 0
            iTotalPins = 0
            iPocketHits = 0
            iPocketTries = 0
            iSinglePinCnt = 0
            iSinglePinTries = 0
            iSplitCount = 0
            iSplitTries = 0
            iOpens = 0

            ' Each basMain helper returns an array whose element 0 is the success count and
            ' element 1 is the number of attempts.
            iGameID = drGame("GameID")
            iGameCnt = iGameCnt + 1
            iTotalPins = iTotalPins + clsUtilities.nz(drGame("Score"), "0")
            iRes = basMain.issGetStrikeCount(ds, drGame("GameID"))
            iStrikeCnt = iStrikeCnt + iRes(0)
            iStrikeThrows = iStrikeThrows + iRes(1)
            iRes = basMain.issGetSpareCount(ds, drGame("GameID"))
            iSpareThrows = iSpareThrows + iRes(1)
            iSpareCnt = iSpareCnt + iRes(0)
            iRes = basMain.issGetPocketHitCount(ds, drGame("GameID"))
            iPocketHits = iPocketHits + iRes(0)
            iPocketTries = iPocketTries + iRes(1)
            iRes = basMain.issGetSinglePinSpareCount(ds, drGame("GameID"))
            iSinglePinCnt = iSinglePinCnt + iRes(0)
            iSinglePinTries = iSinglePinTries + iRes(1)
            iRes = basMain.issGetSplitCount(ds, drGame("GameID"))
            iSplitCount = iSplitCount + iRes(0)
            iSplitTries = iSplitTries + iRes(1)
            iOpens = iOpens + basMain.issGetOpenCount(ds, drGame("GameID"), "")

            lblGame.Text = "G A M E   " & drGame("GameNo")
            lblScore.Text = "Score:  " & drGame("Score")
            ' issSafeDivide covers zero throws. Format "Percent" turns 3 strikes in 10 throws into
            ' "Strikes:  30.00% (3/10)".
            lblStrikes.Text = "Strikes:  " & Format(clsUtilities.issSafeDivide(iStrikeCnt, iStrikeThrows), "Percent") & " (" & iStrikeCnt & "/" & iStrikeThrows & ")"
            lblSpares.Text = "Spares:  " & Format(clsUtilities.issSafeDivide(iSpareCnt, iSpareThrows), "Percent") & " (" & iSpareCnt & "/" & iSpareThrows & ")"
            lblSinglePins.Text = "Single Pins:  " & Format(clsUtilities.issSafeDivide(iSinglePinCnt, iSinglePinTries), "Percent") & " (" & iSinglePinCnt & "/" & iSinglePinTries & ")"
            lblOpens.Text = "Opens:  " & iOpens
            ' _ds is set last, so if an earlier step throws on the first load, _ds stays Nothing
            ' and MenuItem2 closes with -1.
            _ds = ds
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        If _ds Is Nothing OrElse _drGame Is Nothing Then
            iGameID = -1
            Me.Close()
            Return
        End If
        ' Depends on the label format set in issLoadSummaryInfo: "G A M E   5" minus the two-space
        ' pattern leaves " 5", Trim gives "5", and VB converts it to an Integer.
        Dim iGame As Integer = lblGame.Text.Replace("G A M E  ", "").Trim
        Dim strFlter As String
        Dim dra() As DataRow

        iGame = iGame + 1
        strFlter = "GameNo=" & iGame
        ' Scope is chosen in order: practice, then league, else tournament, with 0 for a null ID.
        ' For example, PracticeID 0, LeagueID 7 and game 3 give "GameNo=4 AND LeagueID=7".
        If clsUtilities.nz(_drGame("PracticeID"), "0") <> 0 Then
            strFlter &= " AND PracticeID=" & _drGame("PracticeID")
            dra = _ds.Tables("tblGames").Select(strFlter)
        ElseIf clsUtilities.nz(_drGame("LeagueID"), "0") <> 0 Then
            strFlter &= " AND LeagueID=" & _drGame("LeagueID")
            dra = _ds.Tables("tblGames").Select(strFlter)
        Else
            strFlter &= " AND TournamentID=" & clsUtilities.nz(_drGame("TournamentID"), "0")
            dra = _ds.Tables("tblGames").Select(strFlter)
        End If
        ' An empty result has an upper bound of -1. Otherwise the first matching row supplies the
        ' ID.
        If dra.GetUpperBound(0) >= 0 Then
            iGameID = dra(0)("GameID")
        Else
            iGameID = -1
        End If

        Me.Close()
    End Sub
End Class
