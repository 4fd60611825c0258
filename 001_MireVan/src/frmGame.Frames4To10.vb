' Validates bowling ball entries typed into the frame 4 to 10 boxes, writes each accepted entry to
' the matching myGame FrameNBall property, then redraws the running scores. For frames 4 to 9, the
' first-ball handler accepts a count, "-" (rewritten as 0) or "X" for a strike. The second-ball
' handler accepts a count, "/" or "-", turns a count that clears the rack into "/", and rejects
' one that exceeds the pins left. The tenth frame has three boxes, txtF10 to txtF12, whose checks
' depend on the balls before them. After each stored ball, issCalcScores reads every frame's score
' string back from myGame. Focus moves forward after each ball, and rewriting a box's own text
' re-enters its handler before the outer call finishes.
Partial Public Class frmGame

    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region
#Region " scoring methods"
    ''' <summary>
    ''' First ball of frame 4. The second box and pnlF4 are unlocked on every change, so replacing
    ''' an "X" with a count reopens the second ball; only the strike case locks them again.
    ''' </summary>
    Private Sub txtF4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF4.TextChanged
        Try
            txtF4a.ReadOnly = False
            pnlF4.Enabled = True
            Select Case True
                Case IsNumeric(txtF4.Text)

                    txtF4a.Focus()
                Case txtF4.Text = "-"
                    ' Writing 0 re-enters this handler with "0", which stores it and recalculates;
                    ' the outer call then continues, moves focus and stores "0" a second time.
                    txtF4.Text = 0
                    txtF4a.Focus()
                ' A strike uses the whole rack, so the second ball is emptied and locked and entry
                ' skips straight to frame 5's first box.
                Case txtF4.Text = "X"
                    txtF4a.Text = ""
                    txtF4a.ReadOnly = True
                    txtF5.Focus()
                    pnlF4.Enabled = False
                Case txtF4.Text = ""
                    ' An emptied box is stored as empty so the scores follow it.
                Case Else
                    ' Clearing the box re-enters this handler with an empty string, which is
                    ' stored as empty by that nested call.
                    txtF4.Text = ""
                    Beep()
                    ' Rejected text itself never reaches myGame; the nested call stores the
                    ' empty box instead.
                    Exit Sub
            End Select
            ' Reached only with a count, "0", "X" or an empty box, and the value is stored before
            ' issCalcScores so the redrawn scores include it.
            myGame.Frame4Ball1 = txtF4.Text
            issCalcScores()

        Catch ex As Exception
            ' Any exception raised while validating or storing is shown with its full text instead
            ' of ending the program.
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Second ball of frame 4. Text other than a count, "/" or "-" is wiped with a beep. A typed
    ''' "/" or "-" skips the pin check and is stored exactly as typed, so "-" reaches myGame here as
    ''' "-" rather than 0.
    ''' </summary>
    Private Sub txtF4a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF4a.TextChanged
        Try
            If IsNumeric(txtF4a.Text) Or _
               txtF4a.Text = "/" Or txtF4a.Text = "-" Then
                If IsNumeric(txtF4a.Text) Then
                    Select Case True
                        ' A second ball is rejected while the first box holds no count. Example:
                        ' with a first ball of 7, a second ball of 4 or more is rejected.
                        Case Not IsNumeric(txtF4.Text), CInt(txtF4a.Text) > 10 - CDbl(txtF4.Text)
                            txtF4a.Text = ""
                            Beep()
                            Exit Sub
                        ' A count that clears the rack becomes a spare. Example: first ball 3,
                        ' second 7; 7 = 10 - 3, so the box is rewritten as "/", which re-enters
                        ' this handler through the non-numeric path and stores "/" before this
                        ' call stores it again.
                        Case CInt(txtF4a.Text) = 10 - CDbl(txtF4.Text)
                            txtF4a.Text = "/"
                            txtF5.Focus()
                        ' Example: first ball 3, second 5 leaves pins standing, so 5 is stored
                        ' unchanged and entry moves on to frame 5.
                        Case Else
                            txtF5.Focus()
                    End Select
                Else
                    txtF5.Focus()
                End If
            Else
                txtF4a.Text = ""
                Beep()
                Exit Sub
            End If
            myGame.Frame4Ball2 = txtF4a.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' First ball of frame 5, under the same rules as frame 4; a strike here locks txtF5a and pnlF5
    ''' and sends focus to txtF6.
    ''' </summary>
    Private Sub txtF5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF5.TextChanged
        Try
            txtF5a.ReadOnly = False
            pnlF5.Enabled = True

            Select Case True
                Case IsNumeric(txtF5.Text)
                    txtF5a.Focus()
                Case txtF5.Text = "-"
                    txtF5.Text = 0
                    txtF5a.Focus()
                Case txtF5.Text = "X"
                    txtF5a.Text = ""
                    txtF5a.ReadOnly = True
                    txtF6.Focus()
                    pnlF5.Enabled = False
                Case txtF5.Text = ""
                Case Else
                    txtF5.Text = ""
                    Beep()
                    Exit Sub
            End Select
            myGame.Frame5Ball1 = txtF5.Text
            issCalcScores()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Second ball of frame 5. It is rejected when it is above 10 minus the first ball, or when it
    ''' is any count while txtF5 is empty or "X". An exact remainder becomes "/", and every kept
    ''' value moves focus to frame 6.
    ''' </summary>
    Private Sub txtF5a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF5a.TextChanged
        Try
            If IsNumeric(txtF5a.Text) Or _
              txtF5a.Text = "/" Or txtF5a.Text = "-" Then
                If IsNumeric(txtF5a.Text) Then
                    Select Case True
                        Case Not IsNumeric(txtF5.Text), CInt(txtF5a.Text) > 10 - CDbl(txtF5.Text)
                            txtF5a.Text = ""
                            Beep()
                            Exit Sub
                        Case CInt(txtF5a.Text) = 10 - CDbl(txtF5.Text)
                            txtF5a.Text = "/"
                            txtF6.Focus()
                        Case Else
                            txtF6.Focus()
                    End Select
                Else
                    txtF6.Focus()
                End If
            Else
                txtF5a.Text = ""
                Beep()
                Exit Sub
            End If
            myGame.Frame5Ball2 = txtF5a.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' First ball of frame 6; a strike locks txtF6a and pnlF6 and moves focus to txtF7.
    ''' </summary>
    Private Sub txtF6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF6.TextChanged
        Try
            txtF6a.ReadOnly = False
            pnlF6.Enabled = True
            Select Case True
                Case IsNumeric(txtF6.Text)
                    txtF6a.Focus()
                Case txtF6.Text = "-"
                    txtF6.Text = 0
                    txtF6a.Focus()
                Case txtF6.Text = "X"
                    txtF6a.Text = ""
                    txtF6a.ReadOnly = True
                    txtF7.Focus()
                    pnlF6.Enabled = False
                Case txtF6.Text = ""
                Case Else
                    txtF6.Text = ""
                    Beep()
                    Exit Sub
            End Select
            myGame.Frame6Ball1 = txtF6.Text
            issCalcScores()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Second ball of frame 6, checked against txtF6. Example: a first ball typed as "-" is held as
    ''' 0, so a second ball of 10 equals 10 - 0 and becomes "/".
    ''' </summary>
    Private Sub txtF6a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF6a.TextChanged
        Try
            If IsNumeric(txtF6a.Text) Or _
             txtF6a.Text = "/" Or txtF6a.Text = "-" Then
                If IsNumeric(txtF6a.Text) Then
                    Select Case True
                        Case Not IsNumeric(txtF6.Text), CInt(txtF6a.Text) > 10 - CDbl(txtF6.Text)
                            txtF6a.Text = ""
                            Beep()
                            Exit Sub
                        Case CInt(txtF6a.Text) = 10 - CDbl(txtF6.Text)
                            txtF6a.Text = "/"
                            txtF7.Focus()
                        Case Else
                            txtF7.Focus()
                    End Select
                Else
                    txtF7.Focus()
                End If
            Else
                txtF6a.Text = ""
                Beep()
                Exit Sub
            End If
            myGame.Frame6Ball2 = txtF6a.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' First ball of frame 7; a strike locks txtF7a and pnlF7 and moves focus to txtF8.
    ''' </summary>
    Private Sub txtF7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF7.TextChanged
        Try
            txtF7a.ReadOnly = False
            pnlF7.Enabled = True
            Select Case True
                Case IsNumeric(txtF7.Text)
                    txtF7a.Focus()
                Case txtF7.Text = "-"
                    txtF7.Text = 0
                    txtF7a.Focus()
                Case txtF7.Text = "X"
                    txtF7a.Text = ""
                    txtF7a.ReadOnly = True
                    txtF8.Focus()
                    pnlF7.Enabled = False
                Case txtF7.Text = ""
                Case Else
                    txtF7.Text = ""
                    Beep()
                    Exit Sub
            End Select
            myGame.Frame7Ball1 = txtF7.Text
            issCalcScores()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Second ball of frame 7. Example: first ball 6, second 5; 5 &gt; 4, so the box is emptied
    ''' with a beep and Frame7Ball2 is not updated by this call.
    ''' </summary>
    Private Sub txtF7a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF7a.TextChanged
        Try
            If IsNumeric(txtF7a.Text) Or _
             txtF7a.Text = "/" Or txtF7a.Text = "-" Then
                If IsNumeric(txtF7a.Text) Then
                    Select Case True
                        Case Not IsNumeric(txtF7.Text), CInt(txtF7a.Text) > 10 - CDbl(txtF7.Text)
                            txtF7a.Text = ""
                            Beep()
                            Exit Sub
                        Case CInt(txtF7a.Text) = 10 - CDbl(txtF7.Text)
                            txtF7a.Text = "/"
                            txtF8.Focus()
                        Case Else
                            txtF8.Focus()
                    End Select
                Else
                    txtF8.Focus()
                End If
            Else
                txtF7a.Text = ""
                Beep()
                Exit Sub
            End If
            myGame.Frame7Ball2 = txtF7a.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' First ball of frame 8; a strike locks txtF8a and pnlF8 and moves focus to txtF9.
    ''' </summary>
    Private Sub txtF8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF8.TextChanged
        Try
            txtF8a.ReadOnly = False
            pnlF8.Enabled = True

            Select Case True
                Case IsNumeric(txtF8.Text)
                    txtF8a.Focus()
                Case txtF8.Text = "-"
                    txtF8.Text = 0
                    txtF8a.Focus()
                Case txtF8.Text = "X"
                    txtF8a.Text = ""
                    txtF8a.ReadOnly = True
                    txtF9.Focus()
                    pnlF8.Enabled = False
                Case txtF8.Text = ""
                Case Else
                    txtF8.Text = ""
                    Beep()
                    Exit Sub
            End Select
            myGame.Frame8Ball1 = txtF8.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Second ball of frame 8, checked against txtF8 in the same way as the earlier frames, with
    ''' focus moving to txtF9.
    ''' </summary>
    Private Sub txtF8a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF8a.TextChanged
        Try
            If IsNumeric(txtF8a.Text) Or _
              txtF8a.Text = "/" Or txtF8a.Text = "-" Then
                If IsNumeric(txtF8a.Text) Then
                    Select Case True
                        Case Not IsNumeric(txtF8.Text), CInt(txtF8a.Text) > 10 - CDbl(txtF8.Text)
                            txtF8a.Text = ""
                            Beep()
                            Exit Sub
                        Case CInt(txtF8a.Text) = 10 - CDbl(txtF8.Text)
                            txtF8a.Text = "/"
                            txtF9.Focus()
                        Case Else
                            txtF9.Focus()
                    End Select
                Else
                    txtF9.Focus()
                End If
            Else
                txtF8a.Text = ""
                Beep()
                Exit Sub
            End If
            myGame.Frame8Ball2 = txtF8a.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' First ball of frame 9; a strike locks txtF9a and pnlF9 and sends focus to txtF10, the first
    ''' box of the tenth frame.
    ''' </summary>
    Private Sub txtF9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF9.TextChanged
        Try
            txtF9a.ReadOnly = False
            pnlF9.Enabled = True
            Select Case True
                Case IsNumeric(txtF9.Text)
                    txtF9a.Focus()
                Case txtF9.Text = "-"
                    txtF9.Text = 0
                    txtF9a.Focus()
                Case txtF9.Text = "X"
                    txtF9a.Text = ""
                    txtF9a.ReadOnly = True
                    txtF10.Focus()
                    pnlF9.Enabled = False
                Case txtF9.Text = ""
                Case Else
                    txtF9.Text = ""
                    Beep()
                    Exit Sub
            End Select

            myGame.Frame9Ball1 = txtF9.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Second ball of frame 9. Every path that keeps the ball moves focus to txtF10.
    ''' </summary>
    Private Sub txtF9a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF9a.TextChanged
        Try
            If IsNumeric(txtF9a.Text) Or _
                txtF9a.Text = "/" Or txtF9a.Text = "-" Then
                If IsNumeric(txtF9a.Text) Then
                    Select Case True
                        Case Not IsNumeric(txtF9.Text), CInt(txtF9a.Text) > 10 - CDbl(txtF9.Text)
                            txtF9a.Text = ""
                            Beep()
                            Exit Sub
                        Case CInt(txtF9a.Text) = 10 - CDbl(txtF9.Text)
                            txtF9a.Text = "/"
                            txtF10.Focus()
                        Case Else
                            txtF10.Focus()
                    End Select
                Else
                    txtF10.Focus()
                End If
            Else
                txtF9a.Text = ""
                Beep()
                Exit Sub
            End If

            myGame.Frame9Ball2 = txtF9a.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' First ball of the tenth frame. No box or panel is locked here, because every outcome, a
    ''' strike included, leads on to txtF11. Any accepted value also clears txtF11 and txtF12, so
    ''' the later balls are re-entered against the new first ball.
    ''' </summary>
    Private Sub txtF10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF10.TextChanged
        Try

            Select Case True
                Case IsNumeric(txtF10.Text)
                    txtF11.Text = ""
                    txtF12.Text = ""
                    txtF11.Focus()
                Case txtF10.Text = "-"
                    txtF10.Text = 0
                    txtF11.Text = ""
                    txtF12.Text = ""
                    txtF11.Focus()
                Case txtF10.Text = "X"
                    txtF11.Text = ""
                    txtF12.Text = ""
                    txtF11.Focus()
                ' Emptying this box still clears the later balls but leaves focus where it is.
                Case txtF10.Text = ""
                    txtF11.Text = ""
                    txtF12.Text = ""
                Case Else
                    txtF10.Text = ""
                    Beep()
                    Exit Sub
            End Select
            ' Frame10Ball2 and Frame10Ball3 are reset directly because the cleared boxes' own
            ' handlers do not always store their empty text. For example, txtF11 rejects an empty
            ' string when the first ball is a count.
            myGame.Frame10Ball1 = txtF10.Text
            myGame.Frame10Ball2 = ""
            myGame.Frame10Ball3 = ""
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Second ball of the tenth frame, checked against txtF10. txtF12 is unlocked first, so an
    ''' earlier open-frame lock is lifted whenever this ball changes.
    ''' </summary>
    Private Sub txtF11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF11.TextChanged
        Try
            txtF12.ReadOnly = False

            Select Case True
                ' After a first-ball strike the rack is full again. A count, "-" (rewritten as 0)
                ' or "X" is accepted, and the third ball is cleared for entry.
                Case txtF10.Text = "X"
                    Select Case True
                        Case IsNumeric(txtF11.Text)
                            txtF12.Text = ""
                            txtF12.Focus()
                        Case txtF11.Text = "-"
                            txtF11.Text = 0
                            txtF12.Text = ""
                            txtF12.Focus()
                        Case txtF11.Text = "X"
                            txtF12.Text = ""
                            txtF12.Focus()
                        Case Else
                            txtF11.Text = ""
                            Beep()
                            Exit Sub
                    End Select

                Case IsNumeric(txtF10.Text), txtF10.Text = "-"
                    Select Case True
                        Case IsNumeric(txtF11.Text)
                            Select Case True

                                ' The text is compared with a number, so it is converted to a
                                ' number first. Example: first ball 3, second 4; 4 < 7 is an open
                                ' frame, so no third ball is allowed, txtF12 is locked and focus
                                ' goes to txtScore.
                                Case txtF11.Text < 10 - CInt(txtF10.Text)
                                    txtF12.ReadOnly = True
                                    txtScore.Focus()

                                ' Example: 3 then 7 equals the remainder, so the box becomes "/"
                                ' and the third ball is opened. The nested call for "/" moves
                                ' focus to txtF12 and stores "/" first.
                                Case txtF11.Text = 10 - CInt(txtF10.Text)
                                    txtF11.Text = "/"
                                    txtF12.Focus()
                                Case Else
                                    txtF11.Text = ""
                                    Beep()
                                    Exit Sub
                            End Select
                        Case txtF11.Text = "/"
                            txtF12.Focus()
                        Case txtF11.Text = "-"
                            ' The "0" written here re-enters this handler as a count and goes
                            ' through the open-frame and spare checks above, which also move
                            ' focus.
                            txtF11.Text = "0"
                        Case Else
                            txtF11.Text = ""
                            Beep()
                            Exit Sub
                    End Select
                ' An empty first box leaves the second ball unchecked. This is the path taken when
                ' txtF10's handler clears this box after txtF10 is emptied.
                Case Else
            End Select
            myGame.Frame10Ball2 = txtF11.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Third ball of the tenth frame, validated against txtF11. pnlF10 is re-enabled on every
    ''' change and disabled only after a third strike.
    ''' </summary>
    Private Sub txtF12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF12.TextChanged
        Try
            pnlF10.Enabled = True
            Select Case True
                Case txtF11.Text = "X"
                    Select Case True
                        ' After a second-ball strike, any count or "-" is accepted as typed, so
                        ' "-" is stored here as "-" and not as 0. A further "X" completes the
                        ' frame.
                        Case IsNumeric(txtF12.Text), txtF12.Text = "-"
                            txtScore.Focus()
                        Case txtF12.Text = "X"
                            txtScore.Focus()
                            pnlF10.Enabled = False
                        Case Else
                            txtF12.Text = ""
                            Beep()
                            Exit Sub
                    End Select
                Case IsNumeric(txtF11.Text), txtF11.Text = "-"
                    Select Case True
                        Case IsNumeric(txtF12.Text)
                            Select Case True
                                ' The third ball shares a rack with the second here. Example:
                                ' second ball 6, third 4; 4 equals 10 - 6 and becomes "/", while a
                                ' third ball of 5 is rejected.
                                Case txtF12.Text < 10 - CInt(txtF11.Text)
                                    txtScore.Focus()
                                Case txtF12.Text = 10 - CInt(txtF11.Text)
                                    txtF12.Text = "/"
                                    txtScore.Focus()
                                Case Else
                                    txtF12.Text = ""
                                    Beep()
                                    Exit Sub
                            End Select
                        ' A typed "/" or "-" is accepted without comparing it to the second ball.
                        Case txtF12.Text = "/", txtF12.Text = "-"
                            txtScore.Focus()
                        Case Else
                            txtF12.Text = ""
                            Beep()
                            Exit Sub
                    End Select
                ' Other second-ball values, such as "/" after a spare or an empty box, leave the
                ' third ball unchecked, so a fill ball of "X" after a spare is stored through this
                ' path.
                Case Else
            End Select
            myGame.Frame10Ball3 = txtF12.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
#End Region
#Region "Scores"
    ''' <summary>
    ''' Redraws the score boxes from myGame after any accepted ball. Frames 1 to 9 are read with
    ''' issGetFrameScore and frame 10 with issGet10thFrameScore. Each returned string is shown as
    ''' is, and frame 10's string is also copied into txtScore.
    ''' </summary>
    Public Sub issCalcScores()
        Dim i As Integer
        Dim strScore As String

        Try
            For i = 1 To 10
                If i = 10 Then
                    strScore = myGame.issGet10thFrameScore()
                Else
                    strScore = myGame.issGetFrameScore(i)
                End If

                ' The loop stops at the first frame whose score string is empty, so that frame's
                ' box and later ones are not written on this pass and keep their previous text. In
                ' VB a Nothing string also compares equal to "" here.
                If strScore = "" Then Exit For

                Select Case i
                    Case 1
                        txtF1s.Text = strScore
                    Case 2
                        txtF2s.Text = strScore
                    Case 3
                        txtF3s.Text = strScore
                    Case 4
                        txtF4s.Text = strScore
                    Case 5
                        txtF5s.Text = strScore
                    Case 6
                        txtF6s.Text = strScore
                    Case 7
                        txtF7s.Text = strScore
                    Case 8
                        txtF8s.Text = strScore
                    Case 9
                        txtF9s.Text = strScore
                    Case 10
                        txtF10s.Text = strScore
                        txtScore.Text = strScore
                End Select
            Next

        Catch ex As Exception
            ' Any exception from myGame or a control is caught here, so the calling handler
            ' continues as if the recalculation had finished.
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
#End Region
End Class
