Public Class frmCatchUp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' League whose days are created by Go; the caller sets it through iLeagueID before the form is
    ''' used.
    ''' </summary>
    Dim _iLeagueID As Integer
    ''' <summary>
    ''' Games bowled per week; it drives the inner loop and the pinfall limit, so it must be set
    ''' before Go.
    ''' </summary>
    Dim _iGames As Integer

    Public Property iLeagueID() As Integer
        Get
            iLeagueID = _iLeagueID
        End Get
        Set(ByVal Value As Integer)
            _iLeagueID = Value
        End Set
    End Property

    Public Property iGames() As Integer
        Get
            iGames = _iGames
        End Get
        Set(ByVal Value As Integer)
            _iGames = Value
        End Set
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Try
            Dim cmd As OleDb.OleDbCommand
            Dim i, j As Integer
            Dim dDateValue As DateTime
            Dim iTempScore As Integer
            Dim iTotalScores As Integer = 0

            ' lets extract the total number of weeks
            ' and multiply by the games and 300 for our total possible

            If txtPinFall.Text < txtWeeks.Text * iGames * 300 Then
                ' calculate average pinfall
                iTempScore = clsUtilities.issSafeDivide(txtPinFall.Text, (txtWeeks.Text * iGames))
                ' Every command below reuses this shared connection, which the Finally block
                ' closes.
                myApp.OpenMycn()

                ' pre-load league
                For i = 0 To txtWeeks.Text - 1
                    ' One play day per week, seven days apart from the chosen start date.
                    dDateValue = dtStart.Value.AddDays(i * 7)
                    cmd = New OleDb.OleDbCommand( _
                      "INSERT INTO tblLeagueDays (LeagueID, PlayDate) VALUES (?, ?)", myApp.myCn)
                    cmd.Parameters.Add("?", OleDb.OleDbType.Integer).Value = iLeagueID
                    cmd.Parameters.Add("?", OleDb.OleDbType.Date).Value = dDateValue
                    cmd.ExecuteNonQuery()
                    ' @@Identity on the same connection returns the key of the play-day row just
                    ' inserted, which links that day's games.
                    cmd = New OleDb.OleDbCommand( _
                      "SELECT @@Identity", myApp.myCn)
                    Dim iPlayDayID As Integer = cmd.ExecuteScalar

                    For j = 1 To iGames
                        iTotalScores += iTempScore

                        ' get fudge factor
                        If i = txtWeeks.Text - 1 And j = iGames Then
                            iTempScore += txtPinFall.Text - iTotalScores
                        End If

                        cmd = New OleDb.OleDbCommand( _
                          "INSERT INTO tblGames (LeagueID, GameNo, Score, ScoreStyle) VALUES (?, ?, ?, 1)", myApp.myCn)
                        cmd.Parameters.Add("?", OleDb.OleDbType.Integer).Value = iPlayDayID
                        cmd.Parameters.Add("?", OleDb.OleDbType.Integer).Value = j
                        cmd.Parameters.Add("?", OleDb.OleDbType.Integer).Value = iTempScore
                        cmd.ExecuteNonQuery()
                    Next
                Next
            Else
                ' Rejected when the pinfall reaches or exceeds 300 per game, a perfect score in
                ' every game.
                MessageBox.Show("Invalid data entered")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            ' This runs on success, on rejected input and on errors alike, so the form always
            ' closes after Go.
            myApp.CloseMyCn()
            Me.Close()
        End Try
    End Sub


End Class
