''' <summary>
''' Registration window. The software code names a subkey under Software\MireVan\2008 that holds
''' Name, Email, Activation, RegKey (trial start) and RegBinary (last date seen).
''' </summary>
Public Class frmRegistration

    ''' <summary>
    ''' Fills Panel1 with a horizontal dark-blue gradient and draws a one-pixel outline. The
    ''' rectangle takes its size from the form (Me), not the panel, so anything beyond the panel's
    ''' bounds is clipped.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Dim g As Graphics = e.Graphics
        Dim pen As Pen = New Pen(System.Drawing.Color.CornflowerBlue, 1)
        Dim rect As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
        Dim b As New System.Drawing.Drawing2D.LinearGradientBrush(Me.DisplayRectangle, Color.FromArgb(0, 51, 153), Color.FromArgb(40, 91, 197), System.Drawing.Drawing2D.LinearGradientMode.Horizontal)

        ' The fill goes first so the outline drawn over it stays visible. The brush and pen are
        ' disposed here because new ones are created on every paint.
        g.FillRectangle(b, rect)
        g.DrawRectangle(pen, rect)
        b.Dispose()
        pen.Dispose()

    End Sub

    ''' <summary>
    ''' Paints Panel2 the same way as Panel1, but with a vertical, lighter blue gradient.
    ''' </summary>
    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
        Dim g As Graphics = e.Graphics
        Dim pen As Pen = New Pen(System.Drawing.Color.CornflowerBlue, 1)
        Dim rect As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
        Dim b As New System.Drawing.Drawing2D.LinearGradientBrush(Me.DisplayRectangle, Color.FromArgb(85, 130, 210), Color.FromArgb(90, 126, 220), System.Drawing.Drawing2D.LinearGradientMode.Vertical)

        g.FillRectangle(b, rect)
        g.DrawRectangle(pen, rect)
        b.Dispose()
        pen.Dispose()
    End Sub

    ''' <summary>
    ''' Load finds the software code, makes sure a trial start date exists, checks activation, shows
    ''' the days left and compares the last-seen date with today. The software code must be settled
    ''' first, because every registry path below ends with it.
    ''' </summary>
    Private Sub frmRegistration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim subKeys() As String
            Dim aDateTaken As Date
            Dim iDaysLeft As Integer
            Dim iRegBinary As Long
            Dim sActivation As String
            Dim sRegKey As String

            'check registry for key; 
            'if no key
            'create activation code
            'record in registry
            'check date installed
            ' if 1st day store date in registry
            ' otherwise remind them
            'if expired shut down

            'if key
            'look for registration 
            'if activated
            'start main program

            subKeys = basSettings.issGetSubKeys("Software\MireVan\2008")

            ' When at least one subkey exists, only the first one (subKeys(0)) is taken as the
            ' software code; any others are ignored.
            If subKeys.GetUpperBound(0) >= 0 Then
                lblSoftwareCode.Text = subKeys(0)

                ' Each value read here falls back to "" when it is absent from the subkey.
                txtName.Text = basSettings.issReadFromRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Name", "")
                txtAddress.Text = basSettings.issReadFromRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Email", "")
                sActivation = basSettings.issReadFromRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Activation", "")
                sRegKey = basSettings.issReadFromRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "RegKey", "")

            Else
                'if there is no registry create registration code and trial key
                lblSoftwareCode.Text = clsUtilities.nz(basSettings.issGetAppSetting("RegCode", basSettings.tSettingLocale.vbMachine, _
                                                        basSettings.tSettingType.vbString, Nothing), "")

                txtName.Text = clsUtilities.nz(basSettings.issGetAppSetting("RegName", basSettings.tSettingLocale.vbMachine, _
                                                         basSettings.tSettingType.vbString, Nothing), "")

                txtAddress.Text = clsUtilities.nz(basSettings.issGetAppSetting("RegAddress", basSettings.tSettingLocale.vbMachine, _
                                                         basSettings.tSettingType.vbString, Nothing), "")

                ' The activation code and trial key are taken from application settings only when
                ' no subkey exists yet.
                sActivation = clsUtilities.nz(basSettings.issGetAppSetting("ActivationCode", basSettings.tSettingLocale.vbMachine, _
                                                        basSettings.tSettingType.vbString, Nothing), "")
                sRegKey = clsUtilities.nz(basSettings.issGetAppSetting("RegKey", basSettings.tSettingLocale.vbMachine, _
                                                        basSettings.tSettingType.vbString, Nothing), "")




                ' When the settings supplied a code, all four values are copied into a new subkey.
                ' The next Load then takes the registry branch instead.
                If lblSoftwareCode.Text.Equals("") = False Then
                    'write to registry
                    basSettings.issCreateSubKey("Software\MireVan\2008", lblSoftwareCode.Text)
                    basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Email", txtAddress.Text)
                    basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Name", txtName.Text)
                    basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Activation", sActivation)
                    basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "RegKey", sRegKey)
                End If
            End If

            ' Neither source gave a code, so a new one is generated and today becomes the trial
            ' start. Only RegKey is written, so Name, Email and Activation read as "" on later
            ' runs until a button stores them.
            If lblSoftwareCode.Text.Equals("") Then
                lblSoftwareCode.Text = basActivation.issGenerateUniqueString
                aDateTaken = DateAndTime.Now.Date

                sRegKey = CStr(aDateTaken.ToFileTime)

                basSettings.issCreateSubKey("Software\MireVan\2008", lblSoftwareCode.Text)
                basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "RegKey", sRegKey)
            End If

            ' The activation code is checked against the software code and the email. When the
            ' email box is empty, a fixed fallback address is used instead. If validation passes,
            ' the form closes.
            If basActivation.issValidateActivationCode(lblSoftwareCode.Text, sActivation, CStr(clsUtilities.ez(txtAddress.Text, "someone@mail.example"))) Then
                Me.Close()
            End If

            aDateTaken = DateAndTime.Now.Date
            ' The difference is in whole days. Example: trial started on the 3rd and today is the
            ' 15th, so Days is 12 and iDaysLeft is 30 - 12 = 18. From day 30 on, the result is
            ' zero or negative.
            Dim aTimeDiff As System.TimeSpan = aDateTaken.Subtract(Date.FromFileTime(CLng(sRegKey)))
            iDaysLeft = 30 - aTimeDiff.Days

            ' Negative values are clamped to 0 so the label never shows them. With Start disabled,
            ' only activation (OK) or Cancel remain.
            If iDaysLeft <= 0 Then
                iDaysLeft = 0
                btnStartProgram.Enabled = False
            End If

            lblRemain.Text = CStr(iDaysLeft) & " days remaining in your trial."


            'Check registry to ensure they didn't change the clock

            iRegBinary = CLng(basSettings.issReadFromRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, _
                                                              "RegBinary", CStr(Date.Today.ToFileTime)))

            ' RegBinary holds the date last recorded by Start or OK. When it is missing, the
            ' default is today's file time, so a first run passes the check below.
            aDateTaken = Date.FromFileTime(iRegBinary)

            ' A stored date later than today means the clock now reads earlier than a date already
            ' recorded. End stops the whole application at once.
            If aDateTaken > DateAndTime.Now.Date And iRegBinary <> 0 Then
                MessageBox.Show("You have set your system clock back.  Please register your program at www.registration-site.example", "Caught you", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End
            End If
        Catch aerr As Exception
            ' Any exception, including a stored number that cannot be parsed, is shown as its full
            ' text. Load then returns and the form still opens.
            MessageBox.Show(aerr.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Start records today as RegBinary, which the clock check in the next Load compares against.
    ''' The subkey is created first so the writes have a target.
    ''' </summary>
    Private Sub btnStartProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartProgram.Click
        Dim aRegDate As Long

        Try
            'write the date to the registry

            aRegDate = DateAndTime.Now.Date.ToFileTime()

            basSettings.issCreateSubKey("Software\MireVan\2008", lblSoftwareCode.Text)
            basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "RegBinary", aRegDate.ToString)

            ' Name and email are saved only when non-empty, so blank boxes never overwrite stored
            ' values.
            If Not txtName.Text = "" Then
                basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Name", txtName.Text)
            End If

            If Not txtAddress.Text = "" Then
                basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Email", txtAddress.Text)
            End If

            Me.Close()
        Catch aErr As Exception
            MessageBox.Show(aErr.ToString)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim aRegDate As Long
        ' An email is required because it is one of the inputs to activation validation.
        If txtAddress.Text <> "" Then
            ' On success, the activation code is stored so that the check in Load passes on later
            ' starts. A wrong code ends the application instead of letting the user retry.
            If basActivation.issValidateActivationCode(lblSoftwareCode.Text, txtActivationCode.Text, txtAddress.Text) Then
                'write the date to the registry
                aRegDate = DateAndTime.Now.Date.ToFileTime()
                basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Activation", txtActivationCode.Text)
                basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "RegBinary", aRegDate.ToString)
                basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Email", txtAddress.Text)
                basSettings.issWriteToRegistry("Software\MireVan\2008\" & lblSoftwareCode.Text, "Name", txtName.Text)

                Me.Close()
            Else
                MessageBox.Show("Invalid activation code.  The program will exit.")
                End
            End If
        Else
            MessageBox.Show("Email Address required to activate MireVan.")
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        clsUtilities.issLaunchWebPage("http://" & LinkLabel1.Text.Substring(LinkLabel1.LinkArea.Start, LinkLabel1.LinkArea.Length))
    End Sub

    ''' <summary>
    ''' Cancel ends the whole application, not just this window, so the program cannot continue past
    ''' registration.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub

    Private Sub frmRegistration_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

    End Sub

    Private Sub lblRemain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRemain.Click

    End Sub
End Class
