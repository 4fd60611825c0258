''' <summary>
''' Computes per-game bowling statistics from the tblFrames table of a DataSet and starts the
''' application behind a splash screen. Each statistic walks the frame rows for one GameID. It reads
''' the ball marks ("X" strike, "/" spare) and the pin-miss bitmasks, where bit i-1 stands for pin
''' i. Frame 10 is handled separately because its extra balls create extra chances. Most statistics
''' return a two-element array of successes and chances, and split checks go through issIsSplit.
''' Main loads data in order while advancing the splash progress bar, checks registration, then
''' shows the main form modally and exits when it closes.
''' </summary>
Module basMain

    Dim WithEvents myT As Timer
    ''' <summary>
    ''' Held at module level so Main can update the progress bar and label between loading steps; it
    ''' is released once the main form closes.
    ''' </summary>
    Dim mySplash As frmSplash
    ''' <summary>
    ''' Set to True by myT_Tick.
    ''' </summary>
    Dim fTimed As Boolean = False

    Public Function issIsSplit(ByVal iPinMissed As Integer) As Boolean

        ' Select returns an empty array when no dtSplits row has this Split value, so
        ' GetUpperBound(0) is -1 and the leave is not a split.
        If dtSplits.Select("Split=" & iPinMissed).GetUpperBound(0) >= 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Turns a pin bitmask into hyphen-joined pin numbers, lowest first. For example, 5 has bits 0
    ''' and 2 set and gives "1-3", while 0 gives an empty string. Only bits for pins 1 to 10 are
    ''' read, and on an exception the message is shown and Nothing is returned.
    ''' </summary>
    Public Function issGetPinMissString(ByVal iPins As Integer) As String

        Dim sBuild As String
        Dim i As Integer
        Try

            sBuild = ""
            For i = 1 To 10
                If (iPins And (2 ^ (i - 1))) Then
                    If sBuild <> "" Then
                        sBuild = sBuild & "-"
                    End If
                    sBuild = sBuild & i
                End If
            Next

            issGetPinMissString = sBuild

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Returns {strikes, strike chances}: every frame row is one chance and a first-ball "X" is one
    ''' strike. On an exception it shows the error and returns Nothing.
    ''' </summary>
    Public Function issGetStrikeCount(ByVal ds As DataSet, ByVal iGameID As Integer) As Integer()

        Dim row As DataRow
        Dim iFrames As Integer
        Dim iStrikes As Integer
        Dim iRets(1) As Integer
        Try

            iStrikes = 0
            iFrames = 0
            For Each row In ds.Tables("tblFrames").Select("GameID=" & iGameID)
                iFrames = iFrames + 1

                'Check for strike 1st ball
                If nz(row("Ball1"), "") = "X" Then iStrikes = iStrikes + 1
                ' Check ball 10s for strikes
                If row("FrameNo") = 10 Then
                    ' In frame 10, a first-ball strike opens a strike chance on ball 2, and a
                    ' strike or spare on ball 2 opens one on ball 3. So X X X gives three chances
                    ' and three strikes, and 9 / X gives two chances and one strike.
                    If nz(row("Ball1"), "") = "X" Then
                        iFrames = iFrames + 1
                        If nz(row("Ball2"), "") = "X" Then iStrikes = iStrikes + 1
                    End If
                    If nz(row("Ball2"), "") = "X" Or nz(row("Ball2"), "") = "/" Then
                        iFrames = iFrames + 1
                    End If

                    If nz(row("Ball3"), "") = "X" Then iStrikes = iStrikes + 1
                End If
            Next

            iRets(0) = iStrikes
            iRets(1) = iFrames

            issGetStrikeCount = iRets
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Returns {spares made, spare chances}; a chance exists only when the first ball leaves pins,
    ''' and it is made when Ball2 is "/".
    ''' </summary>
    Public Function issGetSpareCount(ByVal ds As DataSet, ByVal iGameID As Integer) As Integer()

        Dim row As DataRow
        Dim iFrames As Integer
        Dim iSpares As Integer
        Dim iRets(1) As Integer

        Try
            iSpares = 0
            iFrames = 0
            For Each row In ds.Tables("tblFrames").Select("GameID=" & iGameID)
                If nz(row("Ball1"), "") <> "X" Then iFrames = iFrames + 1
                If nz(row("Ball2"), "") = "/" Then iSpares = iSpares + 1
                If row("FrameNo") = 10 Then
                    ' After a tenth-frame strike, balls 2 and 3 form a new spare chance unless
                    ' ball 2 is also a strike. For example, X 7 / adds one chance and, through
                    ' Ball3, one spare, while X X 5 adds none.
                    If nz(row("Ball1"), "") = "X" And nz(row("ball2"), "") <> "X" Then iFrames = iFrames + 1
                    If nz(row("Ball3"), "") = "/" Then iSpares = iSpares + 1
                End If
            Next

            iRets(0) = iSpares
            iRets(1) = iFrames

            issGetSpareCount = iRets
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Returns {single-pin spares made, single-pin chances}, where a chance is a first ball of "9",
    ''' meaning one pin standing.
    ''' </summary>
    Public Function issGetSinglePinSpareCount(ByVal ds As DataSet, ByVal iGameID As Integer) As Integer()

        Dim row As DataRow
        Dim iFrames As Integer
        Dim iSpares As Integer
        Dim iRets(1) As Integer

        Try
            iSpares = 0
            iFrames = 0
            For Each row In ds.Tables("tblFrames").Select("GameID=" & iGameID)
                If nz(row("Ball1"), "") = "9" Then
                    iFrames = iFrames + 1
                    If nz(row("Ball2"), "") = "/" Then iSpares = iSpares + 1
                End If

                ' This covers the same one-pin leave on ball 2 after a strike, with ball 3 as the
                ' spare attempt.
                If nz(row("Ball1"), "") = "X" And nz(row("Ball2"), "") = "9" Then
                    iFrames = iFrames + 1
                    If nz(row("ball3"), "") = "/" Then iSpares = iSpares + 1
                End If

            Next

            iRets(0) = iSpares
            iRets(1) = iFrames

            issGetSinglePinSpareCount = iRets
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function

    Public Function issGetPocketHitCount(ByVal ds As DataSet, ByVal iGameId As Integer) As Integer()
        ' In this function, iRets(0) goes with iHits and iRets(1) is iOpens

        Dim row As DataRow
        Dim iOpens As Integer
        Dim iHits As Integer
        Dim iRets(1) As Integer
        Try
            iHits = 0
            iOpens = 0
            For Each row In ds.Tables("tblFrames").Select("GameID=" & iGameId)
                ' A PocketHit flag counts only on frames that are also marked UseTargetArea, so
                ' hits never exceed the second count.
                If CBool(nz(row("PocketHit"), False)) And CBool(nz(row("UseTargetArea"), False)) Then iHits = iHits + 1
                If nz(row("UseTargetArea"), False) Then iOpens = iOpens + 1

            Next

            iRets(0) = iHits
            iRets(1) = iOpens

            issGetPocketHitCount = iRets
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Returns the number of open frames and, through sOpens, a comma-separated list of the pins
    ''' each open frame left. For example, open frames leaving pin 10 and then pins 4 and 7 give 2
    ''' and "10,4-7". On an exception sOpens is left unchanged.
    ''' </summary>
    Public Function issGetOpenCount(ByVal ds As DataSet, ByVal iGameID As Integer, Optional ByRef sOpens As String = "") As Integer

        Dim row As DataRow
        Dim iOpens As Integer
        Dim sTemp As String
        Try
            iOpens = 0
            sTemp = ""
            ' if not, count opens
            For Each row In ds.Tables("tblFrames").Select("GameID=" & iGameID)
                If row("FrameNo") <> 10 Then
                    ' In frames 1 to 9, a frame is open when the first ball is not a strike and
                    ' the second is not a spare; the first-ball leave is the one listed.
                    If nz(row("Ball1"), "") <> "X" And nz(row("Ball2"), "") <> "/" Then
                        iOpens = iOpens + 1
                        If sTemp <> "" Then sTemp = sTemp & ","
                        sTemp = sTemp & issGetPinMissString(nz(row("Ball1PinsMissed"), "0"))
                    End If
                Else
                    ' Both tenth-frame tests need opposite Ball1 values, so a tenth-frame row adds
                    ' at most one open. After a strike, the open is judged on balls 2 and 3 and
                    ' lists the ball-2 leave.
                    If nz(row("Ball1"), "") = "X" And nz(row("Ball2"), "") <> "X" And nz(row("Ball3"), "") <> "/" Then
                        iOpens = iOpens + 1
                        If sTemp <> "" Then sTemp = sTemp & ","
                        sTemp = sTemp & issGetPinMissString(nz(row("Ball2PinsMissed"), "0"))
                    End If
                    If nz(row("Ball1"), "") <> "X" And nz(row("Ball2"), "") <> "/" Then
                        iOpens = iOpens + 1
                        If sTemp <> "" Then sTemp = sTemp & ","
                        sTemp = sTemp & issGetPinMissString(nz(row("Ball1PinsMissed"), "0"))
                    End If
                End If
            Next

            sOpens = sTemp
            issGetOpenCount = iOpens
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' iSplits counts only splits converted to a spare, while iFrames counts every split leave
    ''' faced.
    ''' </summary>
    Public Function issGetSplitCount(ByVal ds As DataSet, ByVal iGameID As Integer) As Integer()
        ' In this function, iSplits = iRets(0) and iFrames = iRets(1)

        Dim row As DataRow
        Dim iSplits As Integer
        Dim iFrames As Integer
        Dim iRets(1) As Integer

        Try
            iSplits = 0
            iFrames = 0
            For Each row In ds.Tables("tblFrames").Select("GameID=" & iGameID)
                If row("FrameNo") <> 10 Then
                    ' The first-ball leave is checked against the split table, and a following "/"
                    ' means the split was converted.
                    If issIsSplit(nz(row("Ball1PinsMissed"), 0)) Then
                        iFrames = iFrames + 1
                        If nz(row("Ball2"), "") = "/" Then iSplits = iSplits + 1
                    End If
                Else


                    If nz(row("Ball1"), "") = "X" And nz(row("Ball2"), "") <> "X" Then
                        ' strike, no second, is 3rd ball a spare?
                        If issIsSplit(nz(row("Ball2PinsMissed"), 0)) Then
                            iFrames = iFrames + 1
                            If nz(row("Ball3"), "") = "/" Then iSplits = iSplits + 1
                        End If
                    End If

                    ' Without a first-ball strike, frame 10 is judged like any other frame on
                    ' balls 1 and 2.
                    If nz(row("Ball1"), "") <> "X" Then
                        ' Check open shots
                        If issIsSplit(nz(row("Ball1PinsMissed"), 0)) Then
                            iFrames = iFrames + 1
                            If nz(row("Ball2"), "") = "/" Then iSplits = iSplits + 1
                        End If
                    End If
                End If
            Next

            iRets(0) = iSplits
            iRets(1) = iFrames

            issGetSplitCount = iRets

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Counts how often the given pin was left standing and divides by a fixed frame count through
    ''' issSafeDivide. For example, pin 7 (bit value 64) left in 4 frames gives issSafeDivide(4,
    ''' 10).
    ''' </summary>
    Public Function issCalcMissPinPercentage(ByVal ds As DataSet, ByVal iPin As Integer, ByVal iGameID As Integer) As Double

        Dim row As DataRow
        Dim iMisses As Integer
        Dim iPinVal As Integer
        Dim iPercent As Integer
        Try
            iMisses = 0
            ' The divisor starts at the ten frames of a game.
            iPercent = 10
            iPinVal = 2 ^ (iPin - 1)

            For Each row In ds.Tables("tblFrames").Select("GameID=" & iGameID)

                ' Process first ball misses
                If row("FrameNo") <> 10 Then
                    If (iPinVal And nz(row("Ball1PinsMissed"), 0)) Then
                        iMisses = iMisses + 1
                    End If
                Else
                    If nz(row("Ball1"), "") = "X" And nz(row("Ball2"), "") <> "X" Then
                        If (iPinVal And nz(row("Ball2PinsMissed"), 0)) Then
                            iMisses = iMisses + 1
                            ' It becomes 11 only when the tenth frame's second ball, after a
                            ' strike, also left this pin, since that leave counts as an extra
                            ' frame.
                            iPercent = 11
                        End If
                    End If
                    If nz(row("Ball1"), "") <> "X" Then
                        If (iPinVal And nz(row("Ball1PinsMissed"), 0)) Then
                            iMisses = iMisses + 1
                        End If
                    End If
                End If

            Next
            issCalcMissPinPercentage = issSafeDivide(iMisses, iPercent)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function


    ''' <summary>
    ''' Entry point. Each load step advances the progress bar from 1 up to its maximum of 6 before
    ''' the next step starts. Step 6 is shown only when registration is already valid.
    ''' </summary>
    Public Sub Main()

        Try

            ' Show The Splash Form
            mySplash = New frmSplash
            mySplash.Show()
            ' DoEvents lets the splash paint before the blocking load calls run.
            Application.DoEvents()

            ' Update the progress bar
            mySplash.ProgressBar1.Maximum = 6
            mySplash.ProgressBar1.Value = 1
            mySplash.Label1.Text = "Loading Bowler Info..."
            mySplash.Refresh()

            ' Load the Bowler File
            Call issLoadBowlersDS()
            mySplash.ProgressBar1.Value = 2
            mySplash.Refresh()

            ' Load Split Information
            mySplash.Label1.Text = "Loading Split Info..."
            Call issLoadSplits()
            mySplash.ProgressBar1.Value = 3
            mySplash.Refresh()

            ' Load Settings
            mySplash.Label1.Text = "Loading Settings..."
            Call issLoadSettings()
            mySplash.ProgressBar1.Value = 4
            mySplash.Refresh()

            ' Build the Main Form
            mySplash.Label1.Text = "Loading Main Form..."
            ' Load the Main Window
            Dim oMain As New frmMain
            ' The main form is constructed before the registration check but is not shown until
            ' that check has finished.
            Application.DoEvents()

            ' Start the splash form's timer
            mySplash.Timer1.Enabled = True

            mySplash.ProgressBar1.Value = 5
            mySplash.Label1.Text = "Checking Registration Info..."
            mySplash.Refresh()

            ' Check for Registration
            If Not issIsValidated() Then
                Dim oReg As New frmRegistration
                ' ShowDialog blocks here, so registration completes before the main form appears.
                oReg.ShowDialog()
            Else
                mySplash.ProgressBar1.Value = 6
                mySplash.Label1.Text = "Launching Application..."
                mySplash.Refresh()
            End If

            ' ShowDialog blocks until the main form closes, and only then does the module release
            ' the splash and exit.
            oMain.ShowDialog()

            ' Exit the Splash Form

            mySplash = Nothing
            Application.Exit()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' The timer disables itself first, so each time it is enabled it fires only once before fTimed
    ''' is set.
    ''' </summary>
    Private Sub myT_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myT.Tick
        ' Fires when the timer is triggered
        Try
            ' Disable Timer
            myT.Enabled = False

            fTimed = True
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

End Module
