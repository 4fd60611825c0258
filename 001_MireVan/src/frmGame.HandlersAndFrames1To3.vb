Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This must run once per form. AddHandler does not check for an existing subscription, so a
    ''' second call makes every event run its handler twice. The pin labels cover pins 1 to 10 for
    ''' frames 1 to 10.
    ''' </summary>
    Public Sub issAddHandlers()
        ' this procedure dynamically adds handlers to objects, allowing	
        ' the code for doing things to the objects to be centralized
        Try

            ' all frame ball 1 textboxes	
            AddHandler txtF1.Enter, AddressOf issGotFocus
            AddHandler txtF2.Enter, AddressOf issGotFocus
            AddHandler txtF3.Enter, AddressOf issGotFocus
            AddHandler txtF4.Enter, AddressOf issGotFocus
            AddHandler txtF5.Enter, AddressOf issGotFocus
            AddHandler txtF6.Enter, AddressOf issGotFocus
            AddHandler txtF7.Enter, AddressOf issGotFocus
            AddHandler txtF7.Enter, AddressOf issGotFocus
            AddHandler txtF8.Enter, AddressOf issGotFocus
            AddHandler txtF9.Enter, AddressOf issGotFocus
            AddHandler txtF10.Enter, AddressOf issGotFocus
            AddHandler txtF11.Enter, AddressOf issGotFocus
            AddHandler txtF12.Enter, AddressOf issGotFocus

            '  all frame ball 2 textboxes	
            AddHandler txtF1a.Enter, AddressOf issGotFocus
            AddHandler txtF2a.Enter, AddressOf issGotFocus
            AddHandler txtF3a.Enter, AddressOf issGotFocus
            AddHandler txtF4a.Enter, AddressOf issGotFocus
            AddHandler txtF5a.Enter, AddressOf issGotFocus
            AddHandler txtF6a.Enter, AddressOf issGotFocus
            AddHandler txtF7a.Enter, AddressOf issGotFocus
            AddHandler txtF7a.Enter, AddressOf issGotFocus
            AddHandler txtF8a.Enter, AddressOf issGotFocus
            AddHandler txtF9a.Enter, AddressOf issGotFocus

            ' all bowling pin labels	
            AddHandler lbl1x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x1.Click, AddressOf issPinLabelClicked
            AddHandler lbl1x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x2.Click, AddressOf issPinLabelClicked
            AddHandler lbl1x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x3.Click, AddressOf issPinLabelClicked
            AddHandler lbl1x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x4.Click, AddressOf issPinLabelClicked
            AddHandler lbl1x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x5.Click, AddressOf issPinLabelClicked
            AddHandler lbl1x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x6.Click, AddressOf issPinLabelClicked
            AddHandler lbl1x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x7.Click, AddressOf issPinLabelClicked
            AddHandler lbl1x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x8.Click, AddressOf issPinLabelClicked
            AddHandler lbl1x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x9.Click, AddressOf issPinLabelClicked
            AddHandler lbl1x10.Click, AddressOf issPinLabelClicked
            AddHandler lbl2x10.Click, AddressOf issPinLabelClicked
            AddHandler lbl3x10.Click, AddressOf issPinLabelClicked
            AddHandler lbl4x10.Click, AddressOf issPinLabelClicked
            AddHandler lbl5x10.Click, AddressOf issPinLabelClicked
            AddHandler lbl6x10.Click, AddressOf issPinLabelClicked
            AddHandler lbl7x10.Click, AddressOf issPinLabelClicked
            AddHandler lbl8x10.Click, AddressOf issPinLabelClicked
            AddHandler lbl9x10.Click, AddressOf issPinLabelClicked
            AddHandler lbl10x10.Click, AddressOf issPinLabelClicked
            AddHandler txtF1PC.TextChanged, AddressOf issPinCountEntered
            AddHandler txtF2PC.TextChanged, AddressOf issPinCountEntered
            AddHandler txtF3PC.TextChanged, AddressOf issPinCountEntered
            AddHandler txtF4PC.TextChanged, AddressOf issPinCountEntered
            AddHandler txtF5PC.TextChanged, AddressOf issPinCountEntered
            AddHandler txtF6PC.TextChanged, AddressOf issPinCountEntered
            AddHandler txtF7PC.TextChanged, AddressOf issPinCountEntered
            AddHandler txtF8PC.TextChanged, AddressOf issPinCountEntered
            AddHandler txtF9PC.TextChanged, AddressOf issPinCountEntered
            AddHandler txtF10PC.TextChanged, AddressOf issPinCountEntered

        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        End Try
    End Sub

    Sub issGotFocus(ByVal Sender As Object, ByVal e As EventArgs)
        ' selects all the text of the textbox when it is entered
        Dim txt As TextBox
        ' Every handler attached here belongs to a TextBox, and any other sender would make CType
        ' throw. Selecting all the text lets the next keystroke replace the previous entry instead
        ' of appending to it.
        txt = CType(Sender, TextBox)
        txt.SelectAll()
    End Sub

    ''' <summary>
    ''' Clicking a pin label toggles whether that pin is recorded in the frame's pin-count box, and
    ''' the label colour shows the state.
    ''' </summary>
    Sub issPinLabelClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' added to the label boxes returns value to the textbox 	
        ' when user clicks the label tis subroutine toggles the value	
        ' on or off to the textbox and the font colour of the label	
        Try
            ' The flag is raised before the textbox is written so that the TextChanged on that box
            ' reaches issPinCountEntered and is ignored there. The Finally resets it even when the
            ' lookup or cast throws, so pin entry is never left switched off.
            fProcessing = True
            Dim fOn As Boolean ' on or off?	
            Dim strPx As String ' tempory for string parsing	
            Dim strAxB As String() ' array of x y coordinates from the labels	
            Dim intX As Integer ' loop variable to go through the bowling pin rows (1-10) 	
            Dim intY As Integer ' for loop variable to pick out the textbox	'(1-10)	
            Dim txtPC As TextBox ' local reference to the textbox	
            ' set some vars	
            fOn = False
            ' recevied as lblxXy where x and y are integer values 1 - 10	
            ' these values represent the specific textbox and it's list 
            ' position	
            strPx = sender.name.ToString.Replace("lbl", "") 'remove unwanted text 	
            ' Label names have the form lbl<pin>x<frame>, so the part before "x" is the pin and
            ' the part after is the frame. For example, lbl7x3 gives intY = 7 and intX = 3, which
            ' selects txtF3PC and records "7,". The names intX and intY follow the code, not the
            ' comments on their declarations.
            strAxB = strPx.Split("x"c)

            ' get list of values	
            intX = CInt(strAxB(1)) ' pin position	
            intY = CInt(strAxB(0)) ' textbox value	
            'get the name of relevent textbox	
            txtPC = CType(clsUtilities.issGetControlByName(("txtF" & intX & "PC"), sender.parent), TextBox)
            ' ToArgb compares only the colour value, so a label counts as unrecorded only while it
            ' is exactly black. Any other colour, in practice Firebrick, is treated as recorded
            ' and toggles back.
            Select Case sender.forecolor.toargb
                Case Color.Black.ToArgb
                    sender.forecolor = Color.Firebrick
                    With txtPC
                        ' Every pin is stored with a trailing comma, so a frame with pins 7 and 3
                        ' reads "7,3,". issPinCountEntered splits on the same comma.
                        .Text &= CStr(intY) & ","
                    End With
                Case Else
                    sender.forecolor = Color.Black
                    With txtPC
                        ' Pins are 1 to 10 and every entry ends with a comma, so "N," matches only
                        ' that pin's own entry. For example, removing "1," from "10,1," leaves
                        ' "10,".
                        .Text = .Text.Replace(CStr(intY) & ",", "")
                    End With
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            fProcessing = False
        End Try
    End Sub

    ''' <summary>
    ''' This colours the labels named in a pin-count box whenever its text changes from outside
    ''' issPinLabelClicked.
    ''' </summary>
    Sub issPinCountEntered(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' calculates which fields need changing and changes their fore colour
        Dim strPins As String()
        Dim intFrame As Integer
        Dim iInt As String
        Try
            ' Changes made by issPinLabelClicked are skipped because that routine has already set
            ' the label colour itself.
            If Not fProcessing Then
                ' if the are currently checking screen controls then ignore these
                ' changes
                ' set the font colour to firebrick	
                strPins = sender.text.ToString.Split(","c) ' use seperating commas	
                ' The frame number comes from the sender's name, so "txtF3PC" gives 3. Only boxes
                ' named txtF<n>PC can be wired to this handler.
                intFrame = CInt(sender.name.ToString.Replace("txtF", "").Replace("PC", ""))
                For Each iInt In strPins
                    ' Only numeric parts are used, and each one becomes the pin part of a label
                    ' name.
                    If IsNumeric(iInt) And iInt <> "" Then
                        ' The label name is built with the same lbl<pin>x<frame> scheme that
                        ' issPinLabelClicked parses. The lookup is in the textbox's parent, so the
                        ' labels must share that container. This routine only sets labels to
                        ' Firebrick and does not turn any back to black.
                        Dim lblPC As Label = CType(clsUtilities.issGetControlByName("lbl" & iInt & "x" & CStr(intFrame), sender.parent), Label)
                        lblPC.ForeColor = Color.Firebrick
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
    Private Sub txtF1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF1.TextChanged
        Try
            ' The panel and second box are re-enabled first, so replacing an earlier "X" with a
            ' number opens the second ball again.
            pnlF1.Enabled = True
            txtF1a.ReadOnly = False
            Select Case True
                Case IsNumeric(txtF1.Text)
                    ' valid entry	
                    txtF1a.Focus()
                Case txtF1.Text = "-"
                    ' miss	
                    txtF1.Text = CStr(0) ' being a miss assign zero to the textbox	
                    txtF1a.Focus()
                Case txtF1.Text = "X"
                    ' strike	
                    txtF1a.Text = "" ' empty 2nd textbox	
                    txtF1a.ReadOnly = True ' disable textbox	
                    txtF2.Focus()
                    pnlF1.Enabled = False ' disable panel	
                Case txtF1.Text = ""
                    ' emptied box, saved below so myGame.Frame1Ball1 matches it
                Case Else
                    ' Clearing the box raises this handler again, and the nested call saves
                    ' the empty entry.
                    txtF1.Text = "" ' anything else is invalid	
                    Beep()
                    Exit Sub
            End Select
            ' myGame receives the text as shown, so a strike is stored as "X" and a miss as "0".
            myGame.Frame1Ball1 = txtF1.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The second ball accepts a number, "/" or "-". A number that clears the remaining pins is
    ''' rewritten as "/".
    ''' </summary>
    Private Sub txtF1a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF1a.TextChanged
        Try
            ' is it numeric or a / or -	
            If IsNumeric(txtF1a.Text) Or txtF1a.Text = "/" _
            Or txtF1a.Text = "-" Then
                'valid entry	
                If IsNumeric(txtF1a.Text) Then
                    ' validate entries against prior actual numeric values (entered balls)	
                    Select Case True
                        ' A second ball is rejected while txtF1 holds no count. The second ball is
                        ' checked against the pins left standing. For example, if the first ball is 6,
                        ' then 5 is rejected, 4 becomes "/", and 3 is kept.
                        Case Not IsNumeric(txtF1.Text), CInt(txtF1a.Text) > (10.0 - CDbl(txtF1.Text))
                            ' invalid keypress on keyboard	
                            txtF1a.Text = ""
                            Beep()
                            Exit Sub
                        Case CInt(txtF1a.Text) = (10.0 - CDbl(txtF1.Text))
                            ' Writing "/" raises this handler again. The nested call takes the "/"
                            ' branch and saves "/", so a spare is stored as "/" rather than as its
                            ' pin count.
                            Me.txtF1a.Text = "/"
                            Me.txtF2.Focus()
                        Case Else
                            Me.txtF2.Focus()
                    End Select
                Else
                    ' is other type of entry	
                    Me.txtF2.Focus()
                End If
            Else
                txtF1a.Text = "" ' if invalid entry clear and beep	
                Beep()
                Exit Sub
            End If
            ' save changes	
            myGame.Frame1Ball2 = txtF1a.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' This follows the same rules as txtF1_TextChanged. A strike moves focus to frame 3.
    ''' </summary>
    Private Sub txtF2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF2.TextChanged
        Try
            txtF2a.ReadOnly = False
            pnlF2.Enabled = True
            Select Case True
                Case IsNumeric(txtF2.Text)
                    ' valid entry	
                    txtF2a.Focus()
                Case txtF2.Text = "-"
                    ' miss	
                    txtF2.Text = CStr(0) ' being a miss assign zero to the textbox	
                    txtF2a.Focus()
                Case txtF2.Text = "X"
                    ' strike	
                    txtF2a.Text = "" ' empty 2nd textbox	
                    txtF2a.ReadOnly = True ' disable textbox	
                    txtF3.Focus()
                    pnlF2.Enabled = False ' disable panel	
                Case txtF2.Text = ""
                Case Else
                    txtF2.Text = "" ' anything else is invalid	
                    Beep()
                    Exit Sub
            End Select
            myGame.Frame2Ball1 = txtF2.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' This follows the same rules as txtF1a_TextChanged and checks the pins left after txtF2.
    ''' </summary>
    Private Sub txtF2a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF2a.TextChanged
        Try
            ' is it numeric or a / or -	
            If IsNumeric(txtF2a.Text) Or txtF2a.Text = "/" _
             Or txtF2a.Text = "-" Then
                'valid entry	
                If IsNumeric(txtF2a.Text) Then
                    ' validate entries against prior actual numeric values (entered balls)	
                    Select Case True
                        Case Not IsNumeric(txtF2.Text), CInt(txtF2a.Text) > (10.0 - CDbl(txtF2.Text))
                            ' invalid keypress on keyboard	
                            txtF2a.Text = ""
                            Beep()
                            Exit Sub
                        Case CInt(txtF2a.Text) = (10.0 - CDbl(txtF2.Text))
                            Me.txtF2a.Text = "/"
                            Me.txtF3.Focus()
                        Case Else
                            Me.txtF3.Focus()
                    End Select
                Else
                    ' is other type of entry	
                    Me.txtF3.Focus()
                End If
            Else
                txtF2a.Text = "" ' if invalid entry clear and beep	
                Beep()
                Exit Sub
            End If
            myGame.Frame2Ball2 = txtF2a.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same rules as txtF1_TextChanged. A strike moves focus to frame 4.
    ''' </summary>
    Private Sub txtF3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF3.TextChanged
        Try
            txtF3a.ReadOnly = False
            pnlF3.Enabled = True
            Select Case True
                Case IsNumeric(txtF3.Text)
                    ' valid entry	
                    txtF3a.Focus()
                Case txtF3.Text = "-"
                    ' miss	
                    txtF3.Text = CStr(0) ' being a miss assign zero to the textbox	
                    txtF3a.Focus()
                Case txtF3.Text = "X"
                    ' strike	
                    txtF3a.Text = "" ' empty 2nd textbox	
                    txtF3a.ReadOnly = True ' disable textbox	
                    txtF4.Focus()
                    pnlF3.Enabled = False ' disable panel	
                Case txtF3.Text = ""
                Case Else
                    txtF3.Text = "" ' anything else is invalid	
                    Beep()
                    Exit Sub
            End Select
            myGame.Frame3Ball1 = txtF3.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same rules as txtF1a_TextChanged and checks the pins left after txtF3.
    ''' </summary>
    Private Sub txtF3a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF3a.TextChanged
        Try
            ' is it numeric or a / or -	
            If IsNumeric(txtF3a.Text) Or txtF3a.Text = "/" _
             Or txtF3a.Text = "-" Then
                'valid entry	
                If IsNumeric(txtF3a.Text) Then
                    ' validate entries against prior actual numeric values (entered balls)	
                    Select Case True
                        Case Not IsNumeric(txtF3.Text), CInt(txtF3a.Text) > (10.0 - CDbl(txtF3.Text))
                            ' invalid keypress on keyboard	
                            txtF3a.Text = ""
                            Beep()
                            Exit Sub
                        Case CInt(txtF3a.Text) = (10.0 - CDbl(txtF3.Text))
                            Me.txtF3a.Text = "/"
                            Me.txtF4.Focus()
                        Case Else
                            Me.txtF4.Focus()
                    End Select
                Else
                    ' is other type of entry	
                    Me.txtF4.Focus()
                End If
            Else
                txtF3a.Text = "" ' if invalid entry clear and beep	
                Beep()
                Exit Sub
            End If
            myGame.Frame3Ball2 = txtF3a.Text
            issCalcScores()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

End Class
