' Scores a ten-pin bowling game from per-ball marks stored as text. Twenty-one string fields hold
' the marks and are set through the public properties. issGetBallCount maps a frame and ball
' number to one of those fields, and both scoring methods read marks only through it.
' issGetFrameScore builds a running total by recursing to the previous frame, then adding the
' current frame's pins and any strike or spare bonus balls found in later frames.
' issGet10thFrameScore adds the tenth frame, including its third ball, to the ninth frame's total.
Option Strict On
Option Explicit On 

Public Class clsGame

    ''' <summary>
    ''' Each mark is "X" for a strike, "/" for a spare, "-" for no pins, digit text for a pin count,
    ''' or "" when nothing has been entered yet; the scoring methods recognise only these forms.
    ''' </summary>
    Private _Frame1Ball1 As String = ""
    Private _Frame1Ball2 As String = ""
    Private _Frame2Ball1 As String = ""
    Private _Frame2Ball2 As String = ""
    Private _Frame3Ball1 As String = ""
    Private _Frame3Ball2 As String = ""
    Private _Frame4Ball1 As String = ""
    Private _Frame4Ball2 As String = ""
    Private _Frame5Ball1 As String = ""
    Private _Frame5Ball2 As String = ""
    Private _Frame6Ball1 As String = ""
    Private _Frame6Ball2 As String = ""
    Private _Frame7Ball1 As String = ""
    Private _Frame7Ball2 As String = ""
    Private _Frame8Ball1 As String = ""
    Private _Frame8Ball2 As String = ""
    Private _Frame9Ball1 As String = ""
    Private _Frame9Ball2 As String = ""
    ''' <summary>
    ''' The tenth frame alone has a third ball; issGetBallCount also returns it when asked for frame
    ''' 11 ball 1, so strike bonuses from frame 9 can reach it.
    ''' </summary>
    Private _Frame10Ball1 As String = ""
    Private _Frame10Ball2 As String = ""
    Private _Frame10Ball3 As String = ""

    ''' <summary>
    ''' Setters store the text unchecked; any mark outside the recognised forms makes a CInt call
    ''' throw inside the scoring methods.
    ''' </summary>
    Public Property Frame1Ball1() As String
        Get
            Return _Frame1Ball1
        End Get
        Set(ByVal Value As String)
            _Frame1Ball1 = Value
        End Set
    End Property

    Public Property Frame1Ball2() As String
        Get
            Return _Frame1Ball2
        End Get
        Set(ByVal Value As String)
            _Frame1Ball2 = Value
        End Set
    End Property

    Public Property Frame2Ball1() As String
        Get
            Return _Frame2Ball1
        End Get
        Set(ByVal Value As String)
            _Frame2Ball1 = Value
        End Set
    End Property

    Public Property Frame2Ball2() As String
        Get
            Return _Frame2Ball2
        End Get
        Set(ByVal Value As String)
            _Frame2Ball2 = Value
        End Set
    End Property

    Public Property Frame3Ball1() As String
        Get
            Return _Frame3Ball1
        End Get
        Set(ByVal Value As String)
            _Frame3Ball1 = Value
        End Set
    End Property

    Public Property Frame3Ball2() As String
        Get
            Return _Frame3Ball2
        End Get
        Set(ByVal Value As String)
            _Frame3Ball2 = Value
        End Set
    End Property

    Public Property Frame4Ball1() As String
        Get
            Return _Frame4Ball1
        End Get
        Set(ByVal Value As String)
            _Frame4Ball1 = Value
        End Set
    End Property

    Public Property Frame4Ball2() As String
        Get
            Return _Frame4Ball2
        End Get
        Set(ByVal Value As String)
            _Frame4Ball2 = Value
        End Set
    End Property

    Public Property Frame5Ball1() As String
        Get
            Return _Frame5Ball1
        End Get
        Set(ByVal Value As String)
            _Frame5Ball1 = Value
        End Set
    End Property

    Public Property Frame5Ball2() As String
        Get
            Return _Frame5Ball2
        End Get
        Set(ByVal Value As String)
            _Frame5Ball2 = Value
        End Set
    End Property

    Public Property Frame6Ball1() As String
        Get
            Return _Frame6Ball1
        End Get
        Set(ByVal Value As String)
            _Frame6Ball1 = Value
        End Set
    End Property

    Public Property Frame6Ball2() As String
        Get
            Return _Frame6Ball2
        End Get
        Set(ByVal Value As String)
            _Frame6Ball2 = Value
        End Set
    End Property

    Public Property Frame7Ball1() As String
        Get
            Return _Frame7Ball1
        End Get
        Set(ByVal Value As String)
            _Frame7Ball1 = Value
        End Set
    End Property

    Public Property Frame7Ball2() As String
        Get
            Return _Frame7Ball2
        End Get
        Set(ByVal Value As String)
            _Frame7Ball2 = Value
        End Set
    End Property

    Public Property Frame8Ball1() As String
        Get
            Return _Frame8Ball1
        End Get
        Set(ByVal Value As String)
            _Frame8Ball1 = Value
        End Set
    End Property

    Public Property Frame8Ball2() As String
        Get
            Return _Frame8Ball2
        End Get
        Set(ByVal Value As String)
            _Frame8Ball2 = Value
        End Set
    End Property

    Public Property Frame9Ball1() As String
        Get
            Return _Frame9Ball1
        End Get
        Set(ByVal Value As String)
            _Frame9Ball1 = Value
        End Set
    End Property

    Public Property Frame9Ball2() As String
        Get
            Return _Frame9Ball2
        End Get
        Set(ByVal Value As String)
            _Frame9Ball2 = Value
        End Set
    End Property

    Public Property Frame10Ball1() As String
        Get
            Return _Frame10Ball1
        End Get
        Set(ByVal Value As String)
            _Frame10Ball1 = Value
        End Set
    End Property

    Public Property Frame10Ball2() As String
        Get
            Return _Frame10Ball2
        End Get
        Set(ByVal Value As String)
            _Frame10Ball2 = Value
        End Set
    End Property

    Public Property Frame10Ball3() As String
        Get
            Return _Frame10Ball3
        End Get
        Set(ByVal Value As String)
            _Frame10Ball3 = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the cumulative score through iFrame as text, or "" when a mark this frame needs,
    ''' including its bonus balls, is still empty.
    ''' </summary>
    Public Function issGetFrameScore(ByVal iFrame As Integer) As String

        Try

            Dim iScore As Integer
            Dim sCurrentBallCount As String
            Dim sNextNextBallCount As String
            Dim sNextTwoBallCount As String

            ' Recursion walks back to frame 1, so frame n costs n nested calls; the previous
            ' result passes through clsUtilities.ez with "0" before CInt.
            If iFrame > 1 Then
                iScore = CInt(clsUtilities.ez(issGetFrameScore(iFrame - 1), "0"))
            End If

            sCurrentBallCount = issGetBallCount(iFrame, 1)
            Select Case sCurrentBallCount
                ' Strike: 10 plus the next two balls, e.g. X in frame 2 followed by 7 and 2 in
                ' frame 3 adds 10+7+2=19 to frame 1's total.
                Case "X" 'strike
                    iScore = iScore + 10
                    sNextNextBallCount = issGetBallCount(iFrame + 1, 1)
                    Select Case sNextNextBallCount
                        Case "X" 'strike
                            iScore = iScore + 10
                            ' After two strikes from frame 9, no frame 11 holds two balls, so the
                            ' second bonus is frame 10 ball 2; e.g. X, X, 7 adds 27 to frame 8's
                            ' total.
                            If iFrame + 2 = 11 Then
                                sNextTwoBallCount = issGetBallCount(10, 2)
                            Else
                                sNextTwoBallCount = issGetBallCount(iFrame + 2, 1)
                            End If
                        Case Is = "" 'no data entered yet
                            Return ""
                        Case Else
                            ' "-" is turned into "0" here so the later spare subtraction can use
                            ' CInt on this variable.
                            If sNextNextBallCount = "-" Then sNextNextBallCount = "0"
                            iScore = iScore + CInt(sNextNextBallCount)
                            ' A non-strike first bonus ball means the second bonus is the same
                            ' later frame's ball 2, not the frame after.
                            sNextTwoBallCount = issGetBallCount(iFrame + 1, 2)
                    End Select
                    Select Case sNextTwoBallCount
                        Case "X" 'strike
                            iScore = iScore + 10
                        Case "/" 'spare
                            ' A spare as the second bonus is worth 10 minus the first bonus ball;
                            ' e.g. X then 6 and / adds 10+6+4=20.
                            iScore = iScore + (10 - CInt(sNextNextBallCount))
                        ' A "-" second bonus adds nothing.
                        Case "-"
                        Case Is = "" 'no data entered yet
                            Return ""
                        Case Else
                            iScore = iScore + CInt(sNextTwoBallCount)
                    End Select
                Case "" 'no data entered yet
                    Return ""
                Case Else
                    ' Open or spare frame: the first ball's pins are always added before ball 2 is
                    ' checked.
                    If sCurrentBallCount = "-" Then sCurrentBallCount = "0"
                    iScore = iScore + CInt(sCurrentBallCount)
                    Dim sNextBallCount As String = ""
                    sNextBallCount = issGetBallCount(iFrame, 2)
                    Select Case sNextBallCount
                        Case "/" 'spare
                            ' Spare: the complement of ball 1 plus the next frame's first ball,
                            ' e.g. 7, / then 4 adds 7+3+4=14.
                            iScore = iScore + (10 - CInt(sCurrentBallCount))
                            Dim sTwoAwayBallCount As String = ""
                            ' For frame 10 this reads frame 11 ball 1, which issGetBallCount maps
                            ' to the tenth frame's third ball.
                            sTwoAwayBallCount = issGetBallCount(iFrame + 1, 1)
                            Select Case sTwoAwayBallCount
                                Case "X" 'strike
                                    iScore = iScore + 10
                                Case "-"
                                Case Is = "" 'no data entered yet
                                    Return ""
                                Case Else
                                    iScore = iScore + CInt(sTwoAwayBallCount)
                            End Select
                        Case "-"
                        Case Is = "" 'no data entered yet
                            Return ""
                        Case Else
                            iScore = iScore + CInt(sNextBallCount)
                    End Select
            End Select
            ' The running total is turned back to text so callers can tell it apart from the ""
            ' returned for incomplete frames.
            Return CStr(iScore)

        Catch ex As Exception
            ' After showing the exception the function ends without a Return, so the caller
            ' receives Nothing.
            MessageBox.Show(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Gives the score through frame 10 by adding that frame's three marks to issGetFrameScore(9),
    ''' since the tenth frame may use a third ball that ordinary frames do not have.
    ''' </summary>
    Public Function issGet10thFrameScore() As String

        Dim iScore As Integer
        Dim sCurrentBallCount As String
        Dim sNextBallCount As String
        Dim sNextNextBallCount As String
        Dim sTwoAwayBallCount As String

        Try

            ' This call recurses through all nine earlier frames, so every earlier frame is read
            ' on each call.
            iScore = CInt(clsUtilities.ez(issGetFrameScore(9), "0"))

            sCurrentBallCount = issGetBallCount(10, 1)

            ' Ball 1 decides the path: strike, empty, or a pin count that may become a spare on
            ' ball 2.
            Select Case sCurrentBallCount
                Case "X" 'strike
                    iScore = iScore + 10
                    sNextBallCount = issGetBallCount(10, 2)
                    Select Case sNextBallCount
                        Case "X" 'strike
                            iScore = iScore + 10
                            ' Two strikes: ball 3 adds 10 for "X" or its pin count, e.g. X, X, 8
                            ' adds 28.
                            sTwoAwayBallCount = issGetBallCount(10, 3)
                            Select Case sTwoAwayBallCount
                                Case "X" 'strike
                                    iScore = iScore + 10
                                Case Is = "" 'no data entered yet
                                    Return ""
                                Case Else
                                    ' After two strikes, a third ball that is entered but is not
                                    ' "X" and not a number adds nothing.
                                    If IsNumeric(sTwoAwayBallCount) Then iScore = iScore + CInt(sTwoAwayBallCount)
                            End Select
                        Case Is = "" 'no data entered yet
                            Return ""
                        Case Else
                            ' Strike then non-strike: ball 2's pins count, and ball 3 either
                            ' completes a spare or adds its own pins.
                            If sNextBallCount = "-" Then sNextBallCount = "0"
                            iScore = iScore + CInt(sNextBallCount)
                            sTwoAwayBallCount = issGetBallCount(10, 3)
                            Select Case sTwoAwayBallCount
                                Case "/" 'spare
                                    ' A spare on ball 3 adds 10 minus ball 2, e.g. X, 7, / adds
                                    ' 10+7+3=20.
                                    iScore = iScore + (10 - CInt(sNextBallCount))
                                Case Is = ""
                                    Return ""
                                ' A "-" third ball adds nothing.
                                Case "-"
                                Case Else
                                    iScore = iScore + CInt(sTwoAwayBallCount)
                            End Select
                    End Select
                Case "" 'no data entered yet
                    Return ""
                Case Else
                    If sCurrentBallCount = "-" Then sCurrentBallCount = "0"
                    iScore = iScore + CInt(sCurrentBallCount)
                    sNextBallCount = issGetBallCount(10, 2)
                    Select Case sNextBallCount
                        Case Is = "/" 'spare
                            ' Spare on ball 2: adds the complement of ball 1, then ball 3 as a
                            ' fill ball, e.g. 6, /, X adds 6+4+10=20.
                            iScore = iScore + (10 - CInt(sCurrentBallCount))
                            sNextNextBallCount = issGetBallCount(10, 3)
                            Select Case sNextNextBallCount
                                Case Is = "X" 'strike
                                    iScore = iScore + 10
                                Case Is = "" 'no data entered yet
                                    Return ""
                                Case Else
                                    If sNextNextBallCount = "-" Then sNextNextBallCount = "0"
                                    iScore = iScore + CInt(sNextNextBallCount)
                            End Select
                        ' An "X" on ball 2 after a non-strike first ball is treated the same as a
                        ' missing mark, so the frame shows no score.
                        Case Is = "", Is = "X" 'no data entered yet
                            Return ""
                        ' An open tenth frame ends after two balls; ball 3 is never read on this
                        ' path.
                        Case Else
                            If sNextBallCount = "-" Then sNextBallCount = "0"
                            iScore = iScore + CInt(sNextBallCount)
                    End Select
            End Select

            Return CStr(iScore)

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Returns the stored mark for a frame and ball, with frames 11 and 12 standing for balls past
    ''' the tenth frame that bonus lookups may ask for.
    ''' </summary>
    Public Function issGetBallCount(ByVal iFrame As Integer, _
                                    ByVal iBall As Integer) _
        As String

        Try

            ' The key is the two numbers joined as text, so frame 10 ball 3 becomes "103" and
            ' frame 11 ball 1 becomes "111".
            Select Case CStr(iFrame) & CStr(iBall)
                Case CStr(1) & CStr(1) : Return _Frame1Ball1
                Case CStr(1) & CStr(2) : Return _Frame1Ball2
                Case CStr(2) & CStr(1) : Return _Frame2Ball1
                Case CStr(2) & CStr(2) : Return _Frame2Ball2
                Case CStr(3) & CStr(1) : Return _Frame3Ball1
                Case CStr(3) & CStr(2) : Return _Frame3Ball2
                Case CStr(4) & CStr(1) : Return _Frame4Ball1
                Case CStr(4) & CStr(2) : Return _Frame4Ball2
                Case CStr(5) & CStr(1) : Return _Frame5Ball1
                Case CStr(5) & CStr(2) : Return _Frame5Ball2
                Case CStr(6) & CStr(1) : Return _Frame6Ball1
                Case CStr(6) & CStr(2) : Return _Frame6Ball2
                Case CStr(7) & CStr(1) : Return _Frame7Ball1
                Case CStr(7) & CStr(2) : Return _Frame7Ball2
                Case CStr(8) & CStr(1) : Return _Frame8Ball1
                Case CStr(8) & CStr(2) : Return _Frame8Ball2
                Case CStr(9) & CStr(1) : Return _Frame9Ball1
                Case CStr(9) & CStr(2) : Return _Frame9Ball2
                Case CStr(10) & CStr(1) : Return _Frame10Ball1
                Case CStr(10) & CStr(2) : Return _Frame10Ball2
                ' Frame 11 ball 1 and frame 10 ball 3 both read the third tenth-frame ball, so
                ' strike bonuses from frame 9 or 10 find it through normal next-frame lookups.
                Case CStr(11) & CStr(1), CStr(10) & CStr(3) : Return _Frame10Ball3
                ' Positions beyond the game's last ball give "0", so a bonus lookup past the end
                ' adds no pins instead of stopping the score.
                Case CStr(11) & CStr(2) : Return CStr(0)
                Case CStr(12) & CStr(1) : Return CStr(0)
                Case CStr(12) & CStr(2) : Return CStr(0)
            End Select

        Catch ex As Exception
            ' A frame and ball pair that matches no case leaves the function without a Return, so
            ' it yields Nothing, which Visual Basic string comparison treats as equal to "".
            MessageBox.Show(ex.ToString)
        End Try

    End Function

End Class
