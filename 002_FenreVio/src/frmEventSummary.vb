''' <summary>
''' Statistics of one event: a practice, a league or a tournament, told apart by the tables of the
''' data set handed in. Totals, the share of frames each pin was missed in, and the games' scores.
''' </summary>
Public Class frmEventSummary

    ''' <summary>
    ''' Counts the event's latest iMaxGames games. A league's or tournament's games hang on its days,
    ''' a practice's on the practice itself.
    ''' </summary>
    Public Sub issLoadEventSummary(ByVal ds As DataSet, ByVal iEventID As Integer, ByVal iMaxGames As Integer)
        Try
            Dim sFilter As String
            If ds.Tables.Contains("tblTournamentDays") Then
                sFilter = "TournamentID IN (" & issGetDayList(ds.Tables("tblTournamentDays"), "TournamentDayID", "TournamentID=" & iEventID) & ")"
            ElseIf ds.Tables.Contains("tblLeagueDays") Then
                sFilter = "LeagueID IN (" & issGetDayList(ds.Tables("tblLeagueDays"), "LeagueDayID", "LeagueID=" & iEventID) & ")"
            Else
                sFilter = "PracticeID=" & iEventID
            End If

            Dim iGames, iTotal, iHigh, iLow, iOpens As Integer
            Dim iStrikes(1), iSpares(1), iSingles(1), iSplits(1), iPocket(1) As Integer
            Dim dPins(10) As Double
            Dim iRes() As Integer
            Dim iScore As Integer
            iLow = 999
            lstGames.Items.Clear()

            ' Newest first, so the first iMaxGames rows are the latest games.
            For Each drGame As DataRow In ds.Tables("tblGames").Select(sFilter, "GameID DESC")
                If iGames >= iMaxGames Then Exit For
                Dim iGameID As Integer = drGame("GameID")
                iGames += 1
                iScore = nz(drGame("Score"), "0")
                iTotal += iScore
                If iScore > iHigh Then iHigh = iScore
                If iScore < iLow Then iLow = iScore
                lstGames.Items.Insert(0, "Game " & nz(drGame("GameNo"), "") & ":  " & iScore)

                iRes = issGetStrikeCount(ds, iGameID)
                iStrikes(0) += iRes(0) : iStrikes(1) += iRes(1)
                iRes = issGetSpareCount(ds, iGameID)
                iSpares(0) += iRes(0) : iSpares(1) += iRes(1)
                iRes = issGetSinglePinSpareCount(ds, iGameID)
                iSingles(0) += iRes(0) : iSingles(1) += iRes(1)
                iRes = issGetSplitCount(ds, iGameID)
                iSplits(0) += iRes(0) : iSplits(1) += iRes(1)
                iRes = issGetPocketHitCount(ds, iGameID)
                iPocket(0) += iRes(0) : iPocket(1) += iRes(1)
                iOpens += issGetOpenCount(ds, iGameID, "")
                For iPin As Integer = 1 To 10
                    dPins(iPin) += issCalcMissPinPercentage(ds, iPin, iGameID)
                Next
            Next
            If iGames = 0 Then iLow = 0

            lstTotals.Items.Clear()
            lstTotals.Items.Add("Games:   " & iGames)
            lstTotals.Items.Add("Pins:    " & iTotal)
            lstTotals.Items.Add("Average: " & Format(issSafeDivide(iTotal, iGames), "0.0"))
            lstTotals.Items.Add("High:    " & iHigh)
            lstTotals.Items.Add("Low:     " & iLow)
            lstTotals.Items.Add(issGetRateText("Strikes: ", iStrikes))
            lstTotals.Items.Add(issGetRateText("Spares:  ", iSpares))
            lstTotals.Items.Add(issGetRateText("Single:  ", iSingles))
            lstTotals.Items.Add(issGetRateText("Splits:  ", iSplits))
            lstTotals.Items.Add(issGetRateText("Pocket:  ", iPocket))
            lstTotals.Items.Add("Opens:   " & iOpens)

            ' Each game gives the share of its frames the pin was missed in; the event shows their
            ' mean.
            For iPin As Integer = 1 To 10
                issGetControlByName("lblPin" & iPin, TabPage2).Text = iPin & vbCrLf & Format(issSafeDivide(dPins(iPin), iGames), "Percent")
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ' The IDs of the event's days as a list for IN (...); the leading 0 keeps it valid when there
    ' are none.
    Private Function issGetDayList(ByVal dtDays As DataTable, ByVal sIDField As String, ByVal sWhere As String) As String
        Dim sList As String = "0"
        For Each drw As DataRow In dtDays.Select(sWhere)
            sList &= "," & CInt(drw(sIDField))
        Next
        Return sList
    End Function

    ' For example, 3 of 10 gives "Strikes: 30.00% (3/10)".
    Private Function issGetRateText(ByVal sLabel As String, ByVal iRes() As Integer) As String
        Return sLabel & Format(issSafeDivide(iRes(0), iRes(1)), "Percent") & " (" & iRes(0) & "/" & iRes(1) & ")"
    End Function

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub
End Class
