Partial Class frmGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGame))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tpExtended = New System.Windows.Forms.TabPage
        Me.pnlTabs = New System.Windows.Forms.Panel
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.tpPins = New System.Windows.Forms.TabPage
        Me.pnlPins = New System.Windows.Forms.Panel
        Me.pPin7 = New System.Windows.Forms.PictureBox
        Me.pPin8 = New System.Windows.Forms.PictureBox
        Me.pPin9 = New System.Windows.Forms.PictureBox
        Me.pPin10 = New System.Windows.Forms.PictureBox
        Me.pPin4 = New System.Windows.Forms.PictureBox
        Me.pPin5 = New System.Windows.Forms.PictureBox
        Me.pPin6 = New System.Windows.Forms.PictureBox
        Me.pPin2 = New System.Windows.Forms.PictureBox
        Me.pPin3 = New System.Windows.Forms.PictureBox
        Me.pPin1 = New System.Windows.Forms.PictureBox
        Me.pPinUp = New System.Windows.Forms.PictureBox
        Me.pPinDown = New System.Windows.Forms.PictureBox
        Me.btnStrike = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.pSplit = New System.Windows.Forms.PictureBox
        Me.chkPocketHit = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cboNotes = New System.Windows.Forms.ComboBox
        Me.tpTarget = New System.Windows.Forms.TabPage
        Me.chkShowTargetArea2 = New System.Windows.Forms.CheckBox
        Me.pnlTarget = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.rbArrows = New System.Windows.Forms.RadioButton
        Me.rbBrkpt = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbTarget = New System.Windows.Forms.TrackBar
        Me.txtTargetBoard = New System.Windows.Forms.NumericUpDown
        Me.pnlResults = New System.Windows.Forms.Panel
        Me.rbPulled = New System.Windows.Forms.RadioButton
        Me.rbHit = New System.Windows.Forms.RadioButton
        Me.rbPushed = New System.Windows.Forms.RadioButton
        Me.tpFeet = New System.Windows.Forms.TabPage
        Me.chkShowFeetStart2 = New System.Windows.Forms.CheckBox
        Me.pnlFeet = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbFeetStart = New System.Windows.Forms.TrackBar
        Me.txtFeetBoard = New System.Windows.Forms.NumericUpDown
        Me.tpBall = New System.Windows.Forms.TabPage
        Me.chkBallSelection2 = New System.Windows.Forms.CheckBox
        Me.pnlBallSelection = New System.Windows.Forms.Panel
        Me.lblBallUsed = New System.Windows.Forms.Label
        Me.cboBall = New System.Windows.Forms.ComboBox
        Me.btnNewball = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnPrev = New System.Windows.Forms.Button
        Me.lblFrameNumber = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboLane = New System.Windows.Forms.ComboBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnNext = New System.Windows.Forms.Button
        Me.tpAdvanced = New System.Windows.Forms.TabPage
        Me.pnlBowler = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnYes = New System.Windows.Forms.Button
        Me.btnNo = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboBall1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboBall2 = New System.Windows.Forms.ComboBox
        Me.lblBall3 = New System.Windows.Forms.Label
        Me.cboBall3 = New System.Windows.Forms.ComboBox
        Me.chkSplit = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cboBowlerSwitch = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblEvent = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboGame = New System.Windows.Forms.ComboBox
        Me.lblSeries = New System.Windows.Forms.Label
        Me.btnEventSummary = New System.Windows.Forms.Button
        Me.btnRestartGame = New System.Windows.Forms.Button
        Me.tpOptions = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkTargetArea = New System.Windows.Forms.CheckBox
        Me.chkShowFeetStart = New System.Windows.Forms.CheckBox
        Me.chkBallSelection = New System.Windows.Forms.CheckBox
        Me.chkStartPinsDown = New System.Windows.Forms.CheckBox
        Me.pnlGameGrid = New System.Windows.Forms.Panel
        Me.pnlF1 = New System.Windows.Forms.Panel
        Me.btnF1 = New System.Windows.Forms.Button
        Me.btnF11 = New System.Windows.Forms.Button
        Me.btnF12 = New System.Windows.Forms.Button
        Me.btnF1s = New System.Windows.Forms.Button
        Me.pnlF2 = New System.Windows.Forms.Panel
        Me.btnF2 = New System.Windows.Forms.Button
        Me.btnF21 = New System.Windows.Forms.Button
        Me.btnF22 = New System.Windows.Forms.Button
        Me.btnF2s = New System.Windows.Forms.Button
        Me.pnlF3 = New System.Windows.Forms.Panel
        Me.btnF3 = New System.Windows.Forms.Button
        Me.btnF31 = New System.Windows.Forms.Button
        Me.btnF32 = New System.Windows.Forms.Button
        Me.btnF3s = New System.Windows.Forms.Button
        Me.pnlF4 = New System.Windows.Forms.Panel
        Me.btnF4 = New System.Windows.Forms.Button
        Me.btnF41 = New System.Windows.Forms.Button
        Me.btnF42 = New System.Windows.Forms.Button
        Me.btnF4s = New System.Windows.Forms.Button
        Me.pnlF5 = New System.Windows.Forms.Panel
        Me.btnF5 = New System.Windows.Forms.Button
        Me.btnF51 = New System.Windows.Forms.Button
        Me.btnF52 = New System.Windows.Forms.Button
        Me.btnF5s = New System.Windows.Forms.Button
        Me.pnlF6 = New System.Windows.Forms.Panel
        Me.btnF6 = New System.Windows.Forms.Button
        Me.btnF61 = New System.Windows.Forms.Button
        Me.btnF62 = New System.Windows.Forms.Button
        Me.btnF6s = New System.Windows.Forms.Button
        Me.pnlF7 = New System.Windows.Forms.Panel
        Me.btnF7 = New System.Windows.Forms.Button
        Me.btnF71 = New System.Windows.Forms.Button
        Me.btnF72 = New System.Windows.Forms.Button
        Me.btnF7s = New System.Windows.Forms.Button
        Me.pnlF8 = New System.Windows.Forms.Panel
        Me.btnF8 = New System.Windows.Forms.Button
        Me.btnF81 = New System.Windows.Forms.Button
        Me.btnF82 = New System.Windows.Forms.Button
        Me.btnF8s = New System.Windows.Forms.Button
        Me.pnlF9 = New System.Windows.Forms.Panel
        Me.btnF9 = New System.Windows.Forms.Button
        Me.btnF91 = New System.Windows.Forms.Button
        Me.btnF92 = New System.Windows.Forms.Button
        Me.btnF9s = New System.Windows.Forms.Button
        Me.pnlF10 = New System.Windows.Forms.Panel
        Me.btnF10 = New System.Windows.Forms.Button
        Me.btnF101 = New System.Windows.Forms.Button
        Me.btnF102 = New System.Windows.Forms.Button
        Me.btnF103 = New System.Windows.Forms.Button
        Me.btnF10s = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.tpExtended.SuspendLayout()
        Me.pnlTabs.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.tpPins.SuspendLayout()
        Me.pnlPins.SuspendLayout()
        Me.tpTarget.SuspendLayout()
        Me.pnlTarget.SuspendLayout()
        Me.pnlResults.SuspendLayout()
        Me.tpFeet.SuspendLayout()
        Me.pnlFeet.SuspendLayout()
        Me.tpBall.SuspendLayout()
        Me.pnlBallSelection.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tpAdvanced.SuspendLayout()
        Me.pnlBowler.SuspendLayout()
        Me.tpOptions.SuspendLayout()
        Me.pnlGameGrid.SuspendLayout()
        Me.pnlF1.SuspendLayout()
        Me.pnlF2.SuspendLayout()
        Me.pnlF3.SuspendLayout()
        Me.pnlF4.SuspendLayout()
        Me.pnlF5.SuspendLayout()
        Me.pnlF6.SuspendLayout()
        Me.pnlF7.SuspendLayout()
        Me.pnlF8.SuspendLayout()
        Me.pnlF9.SuspendLayout()
        Me.pnlF10.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpExtended)
        Me.TabControl1.Controls.Add(Me.tpAdvanced)
        Me.TabControl1.Controls.Add(Me.tpOptions)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Location = New System.Drawing.Point(0, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(240, 220)
        Me.TabControl1.TabIndex = 41
        '
        'tpExtended
        '
        Me.tpExtended.Controls.Add(Me.pnlTabs)
        Me.tpExtended.Controls.Add(Me.Panel1)
        Me.tpExtended.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tpExtended.Location = New System.Drawing.Point(0, 0)
        Me.tpExtended.Name = "tpExtended"
        Me.tpExtended.Size = New System.Drawing.Size(240, 201)
        Me.tpExtended.Text = "Score"
        '
        'pnlTabs
        '
        Me.pnlTabs.Controls.Add(Me.TabControl2)
        Me.pnlTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTabs.Location = New System.Drawing.Point(0, 0)
        Me.pnlTabs.Name = "pnlTabs"
        Me.pnlTabs.Size = New System.Drawing.Size(240, 175)
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.tpPins)
        Me.TabControl2.Controls.Add(Me.tpTarget)
        Me.TabControl2.Controls.Add(Me.tpFeet)
        Me.TabControl2.Controls.Add(Me.tpBall)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Size = New System.Drawing.Size(240, 175)
        Me.TabControl2.TabIndex = 45
        '
        'tpPins
        '
        Me.tpPins.Controls.Add(Me.pnlPins)
        Me.tpPins.Controls.Add(Me.btnStrike)
        Me.tpPins.Controls.Add(Me.btnReset)
        Me.tpPins.Controls.Add(Me.pSplit)
        Me.tpPins.Controls.Add(Me.chkPocketHit)
        Me.tpPins.Controls.Add(Me.Label10)
        Me.tpPins.Controls.Add(Me.cboNotes)
        Me.tpPins.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tpPins.Location = New System.Drawing.Point(0, 0)
        Me.tpPins.Name = "tpPins"
        Me.tpPins.Size = New System.Drawing.Size(240, 152)
        Me.tpPins.Text = "Pins"
        '
        'pnlPins
        '
        Me.pnlPins.Controls.Add(Me.pPin7)
        Me.pnlPins.Controls.Add(Me.pPin8)
        Me.pnlPins.Controls.Add(Me.pPin9)
        Me.pnlPins.Controls.Add(Me.pPin10)
        Me.pnlPins.Controls.Add(Me.pPin4)
        Me.pnlPins.Controls.Add(Me.pPin5)
        Me.pnlPins.Controls.Add(Me.pPin6)
        Me.pnlPins.Controls.Add(Me.pPin2)
        Me.pnlPins.Controls.Add(Me.pPin3)
        Me.pnlPins.Controls.Add(Me.pPin1)
        Me.pnlPins.Controls.Add(Me.pPinUp)
        Me.pnlPins.Controls.Add(Me.pPinDown)
        Me.pnlPins.BackColor = System.Drawing.Color.DarkSlateGray
        Me.pnlPins.Location = New System.Drawing.Point(2, 2)
        Me.pnlPins.Name = "pnlPins"
        Me.pnlPins.Size = New System.Drawing.Size(104, 94)
        '
        'pPin7
        '
        Me.pPin7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin7.Location = New System.Drawing.Point(2, 2)
        Me.pPin7.Name = "pPin7"
        Me.pPin7.Size = New System.Drawing.Size(22, 21)
        '
        'pPin8
        '
        Me.pPin8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin8.Location = New System.Drawing.Point(28, 2)
        Me.pPin8.Name = "pPin8"
        Me.pPin8.Size = New System.Drawing.Size(22, 21)
        '
        'pPin9
        '
        Me.pPin9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin9.Location = New System.Drawing.Point(54, 2)
        Me.pPin9.Name = "pPin9"
        Me.pPin9.Size = New System.Drawing.Size(22, 21)
        '
        'pPin10
        '
        Me.pPin10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin10.Location = New System.Drawing.Point(80, 2)
        Me.pPin10.Name = "pPin10"
        Me.pPin10.Size = New System.Drawing.Size(22, 21)
        '
        'pPin4
        '
        Me.pPin4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin4.Location = New System.Drawing.Point(15, 25)
        Me.pPin4.Name = "pPin4"
        Me.pPin4.Size = New System.Drawing.Size(22, 21)
        '
        'pPin5
        '
        Me.pPin5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin5.Location = New System.Drawing.Point(41, 25)
        Me.pPin5.Name = "pPin5"
        Me.pPin5.Size = New System.Drawing.Size(22, 21)
        '
        'pPin6
        '
        Me.pPin6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin6.Location = New System.Drawing.Point(67, 25)
        Me.pPin6.Name = "pPin6"
        Me.pPin6.Size = New System.Drawing.Size(22, 21)
        '
        'pPin2
        '
        Me.pPin2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin2.Location = New System.Drawing.Point(28, 48)
        Me.pPin2.Name = "pPin2"
        Me.pPin2.Size = New System.Drawing.Size(22, 21)
        '
        'pPin3
        '
        Me.pPin3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin3.Location = New System.Drawing.Point(54, 48)
        Me.pPin3.Name = "pPin3"
        Me.pPin3.Size = New System.Drawing.Size(22, 21)
        '
        'pPin1
        '
        Me.pPin1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPin1.Location = New System.Drawing.Point(41, 71)
        Me.pPin1.Name = "pPin1"
        Me.pPin1.Size = New System.Drawing.Size(22, 21)
        '
        'pPinUp
        '
        Me.pPinUp.Image = CType(resources.GetObject("pPinUp.Image"), System.Drawing.Image)
        Me.pPinUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPinUp.Location = New System.Drawing.Point(2, 71)
        Me.pPinUp.Name = "pPinUp"
        Me.pPinUp.Size = New System.Drawing.Size(22, 21)
        Me.pPinUp.Visible = False
        '
        'pPinDown
        '
        Me.pPinDown.Image = CType(resources.GetObject("pPinDown.Image"), System.Drawing.Image)
        Me.pPinDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPinDown.Location = New System.Drawing.Point(80, 71)
        Me.pPinDown.Name = "pPinDown"
        Me.pPinDown.Size = New System.Drawing.Size(22, 21)
        Me.pPinDown.Visible = False
        '
        'btnStrike
        '
        Me.btnStrike.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnStrike.Location = New System.Drawing.Point(112, 2)
        Me.btnStrike.Name = "btnStrike"
        Me.btnStrike.Size = New System.Drawing.Size(56, 30)
        Me.btnStrike.TabIndex = 46
        Me.btnStrike.Text = "X"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(174, 2)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(56, 30)
        Me.btnReset.TabIndex = 47
        Me.btnReset.Text = "Reset"
        '
        'pSplit
        '
        Me.pSplit.Image = CType(resources.GetObject("pSplit.Image"), System.Drawing.Image)
        Me.pSplit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pSplit.Location = New System.Drawing.Point(112, 38)
        Me.pSplit.Name = "pSplit"
        Me.pSplit.Size = New System.Drawing.Size(24, 24)
        Me.pSplit.Visible = False
        '
        'chkPocketHit
        '
        Me.chkPocketHit.Location = New System.Drawing.Point(140, 40)
        Me.chkPocketHit.Name = "chkPocketHit"
        Me.chkPocketHit.Size = New System.Drawing.Size(92, 20)
        Me.chkPocketHit.TabIndex = 48
        Me.chkPocketHit.Text = "Pocket hit"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(2, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.Text = "Notes:"
        '
        'cboNotes
        '
        Me.cboNotes.Location = New System.Drawing.Point(44, 102)
        Me.cboNotes.Name = "cboNotes"
        Me.cboNotes.Size = New System.Drawing.Size(186, 20)
        Me.cboNotes.TabIndex = 49
        '
        'tpTarget
        '
        Me.tpTarget.Controls.Add(Me.chkShowTargetArea2)
        Me.tpTarget.Controls.Add(Me.pnlTarget)
        Me.tpTarget.Controls.Add(Me.pnlResults)
        Me.tpTarget.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tpTarget.Location = New System.Drawing.Point(0, 0)
        Me.tpTarget.Name = "tpTarget"
        Me.tpTarget.Size = New System.Drawing.Size(240, 152)
        Me.tpTarget.Text = "Target"
        '
        'chkShowTargetArea2
        '
        Me.chkShowTargetArea2.Location = New System.Drawing.Point(2, 2)
        Me.chkShowTargetArea2.Name = "chkShowTargetArea2"
        Me.chkShowTargetArea2.Size = New System.Drawing.Size(200, 20)
        Me.chkShowTargetArea2.TabIndex = 50
        Me.chkShowTargetArea2.Text = "Show target area"
        '
        'pnlTarget
        '
        Me.pnlTarget.Controls.Add(Me.Label8)
        Me.pnlTarget.Controls.Add(Me.rbArrows)
        Me.pnlTarget.Controls.Add(Me.rbBrkpt)
        Me.pnlTarget.Controls.Add(Me.PictureBox1)
        Me.pnlTarget.Controls.Add(Me.Label3)
        Me.pnlTarget.Controls.Add(Me.tbTarget)
        Me.pnlTarget.Controls.Add(Me.txtTargetBoard)
        Me.pnlTarget.Location = New System.Drawing.Point(0, 24)
        Me.pnlTarget.Name = "pnlTarget"
        Me.pnlTarget.Size = New System.Drawing.Size(240, 74)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(2, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 16)
        Me.Label8.Text = "Target:"
        '
        'rbArrows
        '
        Me.rbArrows.Checked = True
        Me.rbArrows.Location = New System.Drawing.Point(50, 2)
        Me.rbArrows.Name = "rbArrows"
        Me.rbArrows.Size = New System.Drawing.Size(66, 20)
        Me.rbArrows.TabIndex = 51
        Me.rbArrows.Text = "Arrows"
        '
        'rbBrkpt
        '
        Me.rbBrkpt.Location = New System.Drawing.Point(118, 2)
        Me.rbBrkpt.Name = "rbBrkpt"
        Me.rbBrkpt.Size = New System.Drawing.Size(100, 20)
        Me.rbBrkpt.TabIndex = 52
        Me.rbBrkpt.Text = "Breakpoint"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.Location = New System.Drawing.Point(2, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(172, 16)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(178, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 16)
        Me.Label3.Text = "Board"
        '
        'tbTarget
        '
        Me.tbTarget.AutoSize = False
        Me.tbTarget.LargeChange = 5
        Me.tbTarget.Maximum = 40
        Me.tbTarget.Minimum = 1
        Me.tbTarget.TickFrequency = 5
        Me.tbTarget.Location = New System.Drawing.Point(2, 42)
        Me.tbTarget.Name = "tbTarget"
        Me.tbTarget.Size = New System.Drawing.Size(172, 30)
        Me.tbTarget.TabIndex = 53
        Me.tbTarget.Value = 20
        '
        'txtTargetBoard
        '
        Me.txtTargetBoard.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txtTargetBoard.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtTargetBoard.Location = New System.Drawing.Point(178, 44)
        Me.txtTargetBoard.Name = "txtTargetBoard"
        Me.txtTargetBoard.Size = New System.Drawing.Size(50, 20)
        Me.txtTargetBoard.TabIndex = 54
        Me.txtTargetBoard.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'pnlResults
        '
        Me.pnlResults.Controls.Add(Me.rbPulled)
        Me.pnlResults.Controls.Add(Me.rbHit)
        Me.pnlResults.Controls.Add(Me.rbPushed)
        Me.pnlResults.Location = New System.Drawing.Point(0, 100)
        Me.pnlResults.Name = "pnlResults"
        Me.pnlResults.Size = New System.Drawing.Size(240, 26)
        '
        'rbPulled
        '
        Me.rbPulled.Location = New System.Drawing.Point(2, 2)
        Me.rbPulled.Name = "rbPulled"
        Me.rbPulled.Size = New System.Drawing.Size(70, 20)
        Me.rbPulled.TabIndex = 55
        Me.rbPulled.Text = "Pulled"
        '
        'rbHit
        '
        Me.rbHit.Checked = True
        Me.rbHit.Location = New System.Drawing.Point(80, 2)
        Me.rbHit.Name = "rbHit"
        Me.rbHit.Size = New System.Drawing.Size(70, 20)
        Me.rbHit.TabIndex = 56
        Me.rbHit.Text = "Hit"
        '
        'rbPushed
        '
        Me.rbPushed.Location = New System.Drawing.Point(150, 2)
        Me.rbPushed.Name = "rbPushed"
        Me.rbPushed.Size = New System.Drawing.Size(80, 20)
        Me.rbPushed.TabIndex = 57
        Me.rbPushed.Text = "Pushed"
        '
        'tpFeet
        '
        Me.tpFeet.Controls.Add(Me.chkShowFeetStart2)
        Me.tpFeet.Controls.Add(Me.pnlFeet)
        Me.tpFeet.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tpFeet.Location = New System.Drawing.Point(0, 0)
        Me.tpFeet.Name = "tpFeet"
        Me.tpFeet.Size = New System.Drawing.Size(240, 152)
        Me.tpFeet.Text = "Feet"
        '
        'chkShowFeetStart2
        '
        Me.chkShowFeetStart2.Location = New System.Drawing.Point(2, 2)
        Me.chkShowFeetStart2.Name = "chkShowFeetStart2"
        Me.chkShowFeetStart2.Size = New System.Drawing.Size(200, 20)
        Me.chkShowFeetStart2.TabIndex = 58
        Me.chkShowFeetStart2.Text = "Show feet start"
        '
        'pnlFeet
        '
        Me.pnlFeet.Controls.Add(Me.Label9)
        Me.pnlFeet.Controls.Add(Me.PictureBox2)
        Me.pnlFeet.Controls.Add(Me.Label5)
        Me.pnlFeet.Controls.Add(Me.tbFeetStart)
        Me.pnlFeet.Controls.Add(Me.txtFeetBoard)
        Me.pnlFeet.Location = New System.Drawing.Point(0, 24)
        Me.pnlFeet.Name = "pnlFeet"
        Me.pnlFeet.Size = New System.Drawing.Size(240, 74)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(2, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 16)
        Me.Label9.Text = "Feet start:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.Location = New System.Drawing.Point(2, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(172, 16)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(178, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 16)
        Me.Label5.Text = "Board"
        '
        'tbFeetStart
        '
        Me.tbFeetStart.AutoSize = False
        Me.tbFeetStart.LargeChange = 5
        Me.tbFeetStart.Maximum = 40
        Me.tbFeetStart.Minimum = 1
        Me.tbFeetStart.TickFrequency = 5
        Me.tbFeetStart.Location = New System.Drawing.Point(2, 42)
        Me.tbFeetStart.Name = "tbFeetStart"
        Me.tbFeetStart.Size = New System.Drawing.Size(172, 30)
        Me.tbFeetStart.TabIndex = 59
        Me.tbFeetStart.Value = 20
        '
        'txtFeetBoard
        '
        Me.txtFeetBoard.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txtFeetBoard.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtFeetBoard.Location = New System.Drawing.Point(178, 44)
        Me.txtFeetBoard.Name = "txtFeetBoard"
        Me.txtFeetBoard.Size = New System.Drawing.Size(50, 20)
        Me.txtFeetBoard.TabIndex = 60
        Me.txtFeetBoard.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'tpBall
        '
        Me.tpBall.Controls.Add(Me.chkBallSelection2)
        Me.tpBall.Controls.Add(Me.pnlBallSelection)
        Me.tpBall.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tpBall.Location = New System.Drawing.Point(0, 0)
        Me.tpBall.Name = "tpBall"
        Me.tpBall.Size = New System.Drawing.Size(240, 152)
        Me.tpBall.Text = "Ball"
        '
        'chkBallSelection2
        '
        Me.chkBallSelection2.Location = New System.Drawing.Point(2, 2)
        Me.chkBallSelection2.Name = "chkBallSelection2"
        Me.chkBallSelection2.Size = New System.Drawing.Size(200, 20)
        Me.chkBallSelection2.TabIndex = 61
        Me.chkBallSelection2.Text = "Show ball selection"
        '
        'pnlBallSelection
        '
        Me.pnlBallSelection.Controls.Add(Me.lblBallUsed)
        Me.pnlBallSelection.Controls.Add(Me.cboBall)
        Me.pnlBallSelection.Controls.Add(Me.btnNewball)
        Me.pnlBallSelection.Location = New System.Drawing.Point(0, 24)
        Me.pnlBallSelection.Name = "pnlBallSelection"
        Me.pnlBallSelection.Size = New System.Drawing.Size(240, 50)
        '
        'lblBallUsed
        '
        Me.lblBallUsed.Location = New System.Drawing.Point(2, 4)
        Me.lblBallUsed.Name = "lblBallUsed"
        Me.lblBallUsed.Size = New System.Drawing.Size(120, 16)
        Me.lblBallUsed.Text = "Ball used:"
        '
        'cboBall
        '
        Me.cboBall.Location = New System.Drawing.Point(2, 22)
        Me.cboBall.Name = "cboBall"
        Me.cboBall.Size = New System.Drawing.Size(172, 20)
        Me.cboBall.TabIndex = 62
        '
        'btnNewball
        '
        Me.btnNewball.Location = New System.Drawing.Point(178, 22)
        Me.btnNewball.Name = "btnNewball"
        Me.btnNewball.Size = New System.Drawing.Size(50, 20)
        Me.btnNewball.TabIndex = 63
        Me.btnNewball.Text = "New"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.lblFrameNumber)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cboLane)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 175)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 26)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnPrev)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(40, 26)
        '
        'btnPrev
        '
        Me.btnPrev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrev.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrev.Location = New System.Drawing.Point(0, 0)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(40, 26)
        Me.btnPrev.TabIndex = 42
        Me.btnPrev.Text = "<"
        '
        'lblFrameNumber
        '
        Me.lblFrameNumber.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrameNumber.Location = New System.Drawing.Point(44, 5)
        Me.lblFrameNumber.Name = "lblFrameNumber"
        Me.lblFrameNumber.Size = New System.Drawing.Size(64, 16)
        Me.lblFrameNumber.Text = "Frame 1"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(110, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.Text = "Lane:"
        '
        'cboLane
        '
        Me.cboLane.Location = New System.Drawing.Point(144, 3)
        Me.cboLane.Name = "cboLane"
        Me.cboLane.Size = New System.Drawing.Size(52, 20)
        Me.cboLane.TabIndex = 43
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnNext)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(200, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(40, 26)
        '
        'btnNext
        '
        Me.btnNext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNext.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnNext.Location = New System.Drawing.Point(0, 0)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(40, 26)
        Me.btnNext.TabIndex = 44
        Me.btnNext.Text = ">"
        '
        'tpAdvanced
        '
        Me.tpAdvanced.Controls.Add(Me.pnlBowler)
        Me.tpAdvanced.Controls.Add(Me.Label7)
        Me.tpAdvanced.Controls.Add(Me.Label6)
        Me.tpAdvanced.Controls.Add(Me.cboBall1)
        Me.tpAdvanced.Controls.Add(Me.Label2)
        Me.tpAdvanced.Controls.Add(Me.cboBall2)
        Me.tpAdvanced.Controls.Add(Me.lblBall3)
        Me.tpAdvanced.Controls.Add(Me.cboBall3)
        Me.tpAdvanced.Controls.Add(Me.chkSplit)
        Me.tpAdvanced.Controls.Add(Me.Label11)
        Me.tpAdvanced.Controls.Add(Me.cboBowlerSwitch)
        Me.tpAdvanced.Controls.Add(Me.Label12)
        Me.tpAdvanced.Controls.Add(Me.lblEvent)
        Me.tpAdvanced.Controls.Add(Me.Label13)
        Me.tpAdvanced.Controls.Add(Me.cboGame)
        Me.tpAdvanced.Controls.Add(Me.lblSeries)
        Me.tpAdvanced.Controls.Add(Me.btnEventSummary)
        Me.tpAdvanced.Controls.Add(Me.btnRestartGame)
        Me.tpAdvanced.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tpAdvanced.Location = New System.Drawing.Point(0, 0)
        Me.tpAdvanced.Name = "tpAdvanced"
        Me.tpAdvanced.Size = New System.Drawing.Size(240, 201)
        Me.tpAdvanced.Text = "Game"
        '
        'pnlBowler
        '
        Me.pnlBowler.Controls.Add(Me.Label14)
        Me.pnlBowler.Controls.Add(Me.btnYes)
        Me.pnlBowler.Controls.Add(Me.btnNo)
        Me.pnlBowler.BackColor = System.Drawing.Color.CornflowerBlue
        Me.pnlBowler.Location = New System.Drawing.Point(0, 64)
        Me.pnlBowler.Name = "pnlBowler"
        Me.pnlBowler.Size = New System.Drawing.Size(240, 124)
        Me.pnlBowler.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(4, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(226, 40)
        Me.Label14.Text = "Switch bowler? This game is saved first."
        '
        'btnYes
        '
        Me.btnYes.Location = New System.Drawing.Point(30, 56)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(80, 26)
        Me.btnYes.TabIndex = 64
        Me.btnYes.Text = "Yes"
        '
        'btnNo
        '
        Me.btnNo.Location = New System.Drawing.Point(126, 56)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(80, 26)
        Me.btnNo.TabIndex = 65
        Me.btnNo.Text = "No"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 16)
        Me.Label7.Text = "Quick score:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(2, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 16)
        Me.Label6.Text = "1st"
        '
        'cboBall1
        '
        Me.cboBall1.Location = New System.Drawing.Point(26, 22)
        Me.cboBall1.Name = "cboBall1"
        Me.cboBall1.Size = New System.Drawing.Size(48, 20)
        Me.cboBall1.TabIndex = 66
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(78, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 16)
        Me.Label2.Text = "2nd"
        '
        'cboBall2
        '
        Me.cboBall2.Location = New System.Drawing.Point(104, 22)
        Me.cboBall2.Name = "cboBall2"
        Me.cboBall2.Size = New System.Drawing.Size(48, 20)
        Me.cboBall2.TabIndex = 67
        '
        'lblBall3
        '
        Me.lblBall3.Location = New System.Drawing.Point(156, 24)
        Me.lblBall3.Name = "lblBall3"
        Me.lblBall3.Size = New System.Drawing.Size(24, 16)
        Me.lblBall3.Text = "3rd"
        '
        'cboBall3
        '
        Me.cboBall3.Location = New System.Drawing.Point(180, 22)
        Me.cboBall3.Name = "cboBall3"
        Me.cboBall3.Size = New System.Drawing.Size(48, 20)
        Me.cboBall3.TabIndex = 68
        '
        'chkSplit
        '
        Me.chkSplit.Location = New System.Drawing.Point(2, 46)
        Me.chkSplit.Name = "chkSplit"
        Me.chkSplit.Size = New System.Drawing.Size(100, 20)
        Me.chkSplit.TabIndex = 69
        Me.chkSplit.Text = "Split"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(2, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 16)
        Me.Label11.Text = "Bowler:"
        '
        'cboBowlerSwitch
        '
        Me.cboBowlerSwitch.Location = New System.Drawing.Point(56, 74)
        Me.cboBowlerSwitch.Name = "cboBowlerSwitch"
        Me.cboBowlerSwitch.Size = New System.Drawing.Size(174, 20)
        Me.cboBowlerSwitch.TabIndex = 70
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(2, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 16)
        Me.Label12.Text = "Event:"
        '
        'lblEvent
        '
        Me.lblEvent.Location = New System.Drawing.Point(56, 100)
        Me.lblEvent.Name = "lblEvent"
        Me.lblEvent.Size = New System.Drawing.Size(174, 16)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(2, 124)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 16)
        Me.Label13.Text = "Game:"
        '
        'cboGame
        '
        Me.cboGame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGame.Location = New System.Drawing.Point(56, 122)
        Me.cboGame.Name = "cboGame"
        Me.cboGame.Size = New System.Drawing.Size(52, 20)
        Me.cboGame.TabIndex = 71
        '
        'lblSeries
        '
        Me.lblSeries.Location = New System.Drawing.Point(114, 124)
        Me.lblSeries.Name = "lblSeries"
        Me.lblSeries.Size = New System.Drawing.Size(116, 16)
        Me.lblSeries.Text = "Series:"
        '
        'btnEventSummary
        '
        Me.btnEventSummary.Location = New System.Drawing.Point(2, 150)
        Me.btnEventSummary.Name = "btnEventSummary"
        Me.btnEventSummary.Size = New System.Drawing.Size(112, 26)
        Me.btnEventSummary.TabIndex = 72
        Me.btnEventSummary.Text = "Event summary"
        '
        'btnRestartGame
        '
        Me.btnRestartGame.Location = New System.Drawing.Point(118, 150)
        Me.btnRestartGame.Name = "btnRestartGame"
        Me.btnRestartGame.Size = New System.Drawing.Size(112, 26)
        Me.btnRestartGame.TabIndex = 73
        Me.btnRestartGame.Text = "Restart game"
        '
        'tpOptions
        '
        Me.tpOptions.Controls.Add(Me.Label1)
        Me.tpOptions.Controls.Add(Me.chkTargetArea)
        Me.tpOptions.Controls.Add(Me.chkShowFeetStart)
        Me.tpOptions.Controls.Add(Me.chkBallSelection)
        Me.tpOptions.Controls.Add(Me.chkStartPinsDown)
        Me.tpOptions.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tpOptions.Location = New System.Drawing.Point(0, 0)
        Me.tpOptions.Name = "tpOptions"
        Me.tpOptions.Size = New System.Drawing.Size(240, 201)
        Me.tpOptions.Text = "Options"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(2, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 16)
        Me.Label1.Text = "Show while scoring:"
        '
        'chkTargetArea
        '
        Me.chkTargetArea.Location = New System.Drawing.Point(10, 24)
        Me.chkTargetArea.Name = "chkTargetArea"
        Me.chkTargetArea.Size = New System.Drawing.Size(200, 20)
        Me.chkTargetArea.TabIndex = 74
        Me.chkTargetArea.Text = "Target area"
        '
        'chkShowFeetStart
        '
        Me.chkShowFeetStart.Location = New System.Drawing.Point(10, 46)
        Me.chkShowFeetStart.Name = "chkShowFeetStart"
        Me.chkShowFeetStart.Size = New System.Drawing.Size(200, 20)
        Me.chkShowFeetStart.TabIndex = 75
        Me.chkShowFeetStart.Text = "Feet start"
        '
        'chkBallSelection
        '
        Me.chkBallSelection.Location = New System.Drawing.Point(10, 68)
        Me.chkBallSelection.Name = "chkBallSelection"
        Me.chkBallSelection.Size = New System.Drawing.Size(200, 20)
        Me.chkBallSelection.TabIndex = 76
        Me.chkBallSelection.Text = "Ball selection"
        '
        'chkStartPinsDown
        '
        Me.chkStartPinsDown.Location = New System.Drawing.Point(2, 98)
        Me.chkStartPinsDown.Name = "chkStartPinsDown"
        Me.chkStartPinsDown.Size = New System.Drawing.Size(220, 20)
        Me.chkStartPinsDown.TabIndex = 77
        Me.chkStartPinsDown.Text = "Start with all pins down"
        '
        'pnlGameGrid
        '
        Me.pnlGameGrid.Controls.Add(Me.pnlF1)
        Me.pnlGameGrid.Controls.Add(Me.pnlF2)
        Me.pnlGameGrid.Controls.Add(Me.pnlF3)
        Me.pnlGameGrid.Controls.Add(Me.pnlF4)
        Me.pnlGameGrid.Controls.Add(Me.pnlF5)
        Me.pnlGameGrid.Controls.Add(Me.pnlF6)
        Me.pnlGameGrid.Controls.Add(Me.pnlF7)
        Me.pnlGameGrid.Controls.Add(Me.pnlF8)
        Me.pnlGameGrid.Controls.Add(Me.pnlF9)
        Me.pnlGameGrid.Controls.Add(Me.pnlF10)
        Me.pnlGameGrid.BackColor = System.Drawing.Color.White
        Me.pnlGameGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlGameGrid.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.pnlGameGrid.Location = New System.Drawing.Point(0, 0)
        Me.pnlGameGrid.Name = "pnlGameGrid"
        Me.pnlGameGrid.Size = New System.Drawing.Size(240, 48)
        '
        'pnlF1
        '
        Me.pnlF1.Controls.Add(Me.btnF1)
        Me.pnlF1.Controls.Add(Me.btnF11)
        Me.pnlF1.Controls.Add(Me.btnF12)
        Me.pnlF1.Controls.Add(Me.btnF1s)
        Me.pnlF1.Location = New System.Drawing.Point(0, 0)
        Me.pnlF1.Name = "pnlF1"
        Me.pnlF1.Size = New System.Drawing.Size(22, 48)
        '
        'btnF1
        '
        Me.btnF1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF1.Location = New System.Drawing.Point(0, 0)
        Me.btnF1.Name = "btnF1"
        Me.btnF1.Size = New System.Drawing.Size(22, 14)
        Me.btnF1.TabIndex = 0
        Me.btnF1.Text = "1"
        '
        'btnF11
        '
        Me.btnF11.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF11.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF11.Location = New System.Drawing.Point(0, 14)
        Me.btnF11.Name = "btnF11"
        Me.btnF11.Size = New System.Drawing.Size(11, 16)
        Me.btnF11.TabIndex = 1
        '
        'btnF12
        '
        Me.btnF12.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF12.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF12.Location = New System.Drawing.Point(11, 14)
        Me.btnF12.Name = "btnF12"
        Me.btnF12.Size = New System.Drawing.Size(11, 16)
        Me.btnF12.TabIndex = 2
        '
        'btnF1s
        '
        Me.btnF1s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF1s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF1s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF1s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF1s.Location = New System.Drawing.Point(0, 30)
        Me.btnF1s.Name = "btnF1s"
        Me.btnF1s.Size = New System.Drawing.Size(22, 18)
        Me.btnF1s.TabIndex = 3
        '
        'pnlF2
        '
        Me.pnlF2.Controls.Add(Me.btnF2)
        Me.pnlF2.Controls.Add(Me.btnF21)
        Me.pnlF2.Controls.Add(Me.btnF22)
        Me.pnlF2.Controls.Add(Me.btnF2s)
        Me.pnlF2.Location = New System.Drawing.Point(22, 0)
        Me.pnlF2.Name = "pnlF2"
        Me.pnlF2.Size = New System.Drawing.Size(22, 48)
        '
        'btnF2
        '
        Me.btnF2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF2.Location = New System.Drawing.Point(0, 0)
        Me.btnF2.Name = "btnF2"
        Me.btnF2.Size = New System.Drawing.Size(22, 14)
        Me.btnF2.TabIndex = 4
        Me.btnF2.Text = "2"
        '
        'btnF21
        '
        Me.btnF21.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF21.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF21.Location = New System.Drawing.Point(0, 14)
        Me.btnF21.Name = "btnF21"
        Me.btnF21.Size = New System.Drawing.Size(11, 16)
        Me.btnF21.TabIndex = 5
        '
        'btnF22
        '
        Me.btnF22.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF22.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF22.Location = New System.Drawing.Point(11, 14)
        Me.btnF22.Name = "btnF22"
        Me.btnF22.Size = New System.Drawing.Size(11, 16)
        Me.btnF22.TabIndex = 6
        '
        'btnF2s
        '
        Me.btnF2s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF2s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF2s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF2s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF2s.Location = New System.Drawing.Point(0, 30)
        Me.btnF2s.Name = "btnF2s"
        Me.btnF2s.Size = New System.Drawing.Size(22, 18)
        Me.btnF2s.TabIndex = 7
        '
        'pnlF3
        '
        Me.pnlF3.Controls.Add(Me.btnF3)
        Me.pnlF3.Controls.Add(Me.btnF31)
        Me.pnlF3.Controls.Add(Me.btnF32)
        Me.pnlF3.Controls.Add(Me.btnF3s)
        Me.pnlF3.Location = New System.Drawing.Point(44, 0)
        Me.pnlF3.Name = "pnlF3"
        Me.pnlF3.Size = New System.Drawing.Size(22, 48)
        '
        'btnF3
        '
        Me.btnF3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF3.Location = New System.Drawing.Point(0, 0)
        Me.btnF3.Name = "btnF3"
        Me.btnF3.Size = New System.Drawing.Size(22, 14)
        Me.btnF3.TabIndex = 8
        Me.btnF3.Text = "3"
        '
        'btnF31
        '
        Me.btnF31.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF31.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF31.Location = New System.Drawing.Point(0, 14)
        Me.btnF31.Name = "btnF31"
        Me.btnF31.Size = New System.Drawing.Size(11, 16)
        Me.btnF31.TabIndex = 9
        '
        'btnF32
        '
        Me.btnF32.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF32.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF32.Location = New System.Drawing.Point(11, 14)
        Me.btnF32.Name = "btnF32"
        Me.btnF32.Size = New System.Drawing.Size(11, 16)
        Me.btnF32.TabIndex = 10
        '
        'btnF3s
        '
        Me.btnF3s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF3s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF3s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF3s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF3s.Location = New System.Drawing.Point(0, 30)
        Me.btnF3s.Name = "btnF3s"
        Me.btnF3s.Size = New System.Drawing.Size(22, 18)
        Me.btnF3s.TabIndex = 11
        '
        'pnlF4
        '
        Me.pnlF4.Controls.Add(Me.btnF4)
        Me.pnlF4.Controls.Add(Me.btnF41)
        Me.pnlF4.Controls.Add(Me.btnF42)
        Me.pnlF4.Controls.Add(Me.btnF4s)
        Me.pnlF4.Location = New System.Drawing.Point(66, 0)
        Me.pnlF4.Name = "pnlF4"
        Me.pnlF4.Size = New System.Drawing.Size(22, 48)
        '
        'btnF4
        '
        Me.btnF4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF4.Location = New System.Drawing.Point(0, 0)
        Me.btnF4.Name = "btnF4"
        Me.btnF4.Size = New System.Drawing.Size(22, 14)
        Me.btnF4.TabIndex = 12
        Me.btnF4.Text = "4"
        '
        'btnF41
        '
        Me.btnF41.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF41.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF41.Location = New System.Drawing.Point(0, 14)
        Me.btnF41.Name = "btnF41"
        Me.btnF41.Size = New System.Drawing.Size(11, 16)
        Me.btnF41.TabIndex = 13
        '
        'btnF42
        '
        Me.btnF42.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF42.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF42.Location = New System.Drawing.Point(11, 14)
        Me.btnF42.Name = "btnF42"
        Me.btnF42.Size = New System.Drawing.Size(11, 16)
        Me.btnF42.TabIndex = 14
        '
        'btnF4s
        '
        Me.btnF4s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF4s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF4s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF4s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF4s.Location = New System.Drawing.Point(0, 30)
        Me.btnF4s.Name = "btnF4s"
        Me.btnF4s.Size = New System.Drawing.Size(22, 18)
        Me.btnF4s.TabIndex = 15
        '
        'pnlF5
        '
        Me.pnlF5.Controls.Add(Me.btnF5)
        Me.pnlF5.Controls.Add(Me.btnF51)
        Me.pnlF5.Controls.Add(Me.btnF52)
        Me.pnlF5.Controls.Add(Me.btnF5s)
        Me.pnlF5.Location = New System.Drawing.Point(88, 0)
        Me.pnlF5.Name = "pnlF5"
        Me.pnlF5.Size = New System.Drawing.Size(22, 48)
        '
        'btnF5
        '
        Me.btnF5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF5.Location = New System.Drawing.Point(0, 0)
        Me.btnF5.Name = "btnF5"
        Me.btnF5.Size = New System.Drawing.Size(22, 14)
        Me.btnF5.TabIndex = 16
        Me.btnF5.Text = "5"
        '
        'btnF51
        '
        Me.btnF51.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF51.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF51.Location = New System.Drawing.Point(0, 14)
        Me.btnF51.Name = "btnF51"
        Me.btnF51.Size = New System.Drawing.Size(11, 16)
        Me.btnF51.TabIndex = 17
        '
        'btnF52
        '
        Me.btnF52.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF52.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF52.Location = New System.Drawing.Point(11, 14)
        Me.btnF52.Name = "btnF52"
        Me.btnF52.Size = New System.Drawing.Size(11, 16)
        Me.btnF52.TabIndex = 18
        '
        'btnF5s
        '
        Me.btnF5s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF5s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF5s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF5s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF5s.Location = New System.Drawing.Point(0, 30)
        Me.btnF5s.Name = "btnF5s"
        Me.btnF5s.Size = New System.Drawing.Size(22, 18)
        Me.btnF5s.TabIndex = 19
        '
        'pnlF6
        '
        Me.pnlF6.Controls.Add(Me.btnF6)
        Me.pnlF6.Controls.Add(Me.btnF61)
        Me.pnlF6.Controls.Add(Me.btnF62)
        Me.pnlF6.Controls.Add(Me.btnF6s)
        Me.pnlF6.Location = New System.Drawing.Point(110, 0)
        Me.pnlF6.Name = "pnlF6"
        Me.pnlF6.Size = New System.Drawing.Size(22, 48)
        '
        'btnF6
        '
        Me.btnF6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF6.Location = New System.Drawing.Point(0, 0)
        Me.btnF6.Name = "btnF6"
        Me.btnF6.Size = New System.Drawing.Size(22, 14)
        Me.btnF6.TabIndex = 20
        Me.btnF6.Text = "6"
        '
        'btnF61
        '
        Me.btnF61.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF61.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF61.Location = New System.Drawing.Point(0, 14)
        Me.btnF61.Name = "btnF61"
        Me.btnF61.Size = New System.Drawing.Size(11, 16)
        Me.btnF61.TabIndex = 21
        '
        'btnF62
        '
        Me.btnF62.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF62.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF62.Location = New System.Drawing.Point(11, 14)
        Me.btnF62.Name = "btnF62"
        Me.btnF62.Size = New System.Drawing.Size(11, 16)
        Me.btnF62.TabIndex = 22
        '
        'btnF6s
        '
        Me.btnF6s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF6s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF6s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF6s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF6s.Location = New System.Drawing.Point(0, 30)
        Me.btnF6s.Name = "btnF6s"
        Me.btnF6s.Size = New System.Drawing.Size(22, 18)
        Me.btnF6s.TabIndex = 23
        '
        'pnlF7
        '
        Me.pnlF7.Controls.Add(Me.btnF7)
        Me.pnlF7.Controls.Add(Me.btnF71)
        Me.pnlF7.Controls.Add(Me.btnF72)
        Me.pnlF7.Controls.Add(Me.btnF7s)
        Me.pnlF7.Location = New System.Drawing.Point(132, 0)
        Me.pnlF7.Name = "pnlF7"
        Me.pnlF7.Size = New System.Drawing.Size(22, 48)
        '
        'btnF7
        '
        Me.btnF7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF7.Location = New System.Drawing.Point(0, 0)
        Me.btnF7.Name = "btnF7"
        Me.btnF7.Size = New System.Drawing.Size(22, 14)
        Me.btnF7.TabIndex = 24
        Me.btnF7.Text = "7"
        '
        'btnF71
        '
        Me.btnF71.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF71.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF71.Location = New System.Drawing.Point(0, 14)
        Me.btnF71.Name = "btnF71"
        Me.btnF71.Size = New System.Drawing.Size(11, 16)
        Me.btnF71.TabIndex = 25
        '
        'btnF72
        '
        Me.btnF72.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF72.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF72.Location = New System.Drawing.Point(11, 14)
        Me.btnF72.Name = "btnF72"
        Me.btnF72.Size = New System.Drawing.Size(11, 16)
        Me.btnF72.TabIndex = 26
        '
        'btnF7s
        '
        Me.btnF7s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF7s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF7s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF7s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF7s.Location = New System.Drawing.Point(0, 30)
        Me.btnF7s.Name = "btnF7s"
        Me.btnF7s.Size = New System.Drawing.Size(22, 18)
        Me.btnF7s.TabIndex = 27
        '
        'pnlF8
        '
        Me.pnlF8.Controls.Add(Me.btnF8)
        Me.pnlF8.Controls.Add(Me.btnF81)
        Me.pnlF8.Controls.Add(Me.btnF82)
        Me.pnlF8.Controls.Add(Me.btnF8s)
        Me.pnlF8.Location = New System.Drawing.Point(154, 0)
        Me.pnlF8.Name = "pnlF8"
        Me.pnlF8.Size = New System.Drawing.Size(22, 48)
        '
        'btnF8
        '
        Me.btnF8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF8.Location = New System.Drawing.Point(0, 0)
        Me.btnF8.Name = "btnF8"
        Me.btnF8.Size = New System.Drawing.Size(22, 14)
        Me.btnF8.TabIndex = 28
        Me.btnF8.Text = "8"
        '
        'btnF81
        '
        Me.btnF81.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF81.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF81.Location = New System.Drawing.Point(0, 14)
        Me.btnF81.Name = "btnF81"
        Me.btnF81.Size = New System.Drawing.Size(11, 16)
        Me.btnF81.TabIndex = 29
        '
        'btnF82
        '
        Me.btnF82.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF82.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF82.Location = New System.Drawing.Point(11, 14)
        Me.btnF82.Name = "btnF82"
        Me.btnF82.Size = New System.Drawing.Size(11, 16)
        Me.btnF82.TabIndex = 30
        '
        'btnF8s
        '
        Me.btnF8s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF8s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF8s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF8s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF8s.Location = New System.Drawing.Point(0, 30)
        Me.btnF8s.Name = "btnF8s"
        Me.btnF8s.Size = New System.Drawing.Size(22, 18)
        Me.btnF8s.TabIndex = 31
        '
        'pnlF9
        '
        Me.pnlF9.Controls.Add(Me.btnF9)
        Me.pnlF9.Controls.Add(Me.btnF91)
        Me.pnlF9.Controls.Add(Me.btnF92)
        Me.pnlF9.Controls.Add(Me.btnF9s)
        Me.pnlF9.Location = New System.Drawing.Point(176, 0)
        Me.pnlF9.Name = "pnlF9"
        Me.pnlF9.Size = New System.Drawing.Size(22, 48)
        '
        'btnF9
        '
        Me.btnF9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF9.Location = New System.Drawing.Point(0, 0)
        Me.btnF9.Name = "btnF9"
        Me.btnF9.Size = New System.Drawing.Size(22, 14)
        Me.btnF9.TabIndex = 32
        Me.btnF9.Text = "9"
        '
        'btnF91
        '
        Me.btnF91.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF91.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF91.Location = New System.Drawing.Point(0, 14)
        Me.btnF91.Name = "btnF91"
        Me.btnF91.Size = New System.Drawing.Size(11, 16)
        Me.btnF91.TabIndex = 33
        '
        'btnF92
        '
        Me.btnF92.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF92.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF92.Location = New System.Drawing.Point(11, 14)
        Me.btnF92.Name = "btnF92"
        Me.btnF92.Size = New System.Drawing.Size(11, 16)
        Me.btnF92.TabIndex = 34
        '
        'btnF9s
        '
        Me.btnF9s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF9s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF9s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF9s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF9s.Location = New System.Drawing.Point(0, 30)
        Me.btnF9s.Name = "btnF9s"
        Me.btnF9s.Size = New System.Drawing.Size(22, 18)
        Me.btnF9s.TabIndex = 35
        '
        'pnlF10
        '
        Me.pnlF10.Controls.Add(Me.btnF10)
        Me.pnlF10.Controls.Add(Me.btnF101)
        Me.pnlF10.Controls.Add(Me.btnF102)
        Me.pnlF10.Controls.Add(Me.btnF103)
        Me.pnlF10.Controls.Add(Me.btnF10s)
        Me.pnlF10.Location = New System.Drawing.Point(198, 0)
        Me.pnlF10.Name = "pnlF10"
        Me.pnlF10.Size = New System.Drawing.Size(42, 48)
        '
        'btnF10
        '
        Me.btnF10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnF10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF10.Location = New System.Drawing.Point(0, 0)
        Me.btnF10.Name = "btnF10"
        Me.btnF10.Size = New System.Drawing.Size(42, 14)
        Me.btnF10.TabIndex = 36
        Me.btnF10.Text = "10"
        '
        'btnF101
        '
        Me.btnF101.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF101.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF101.Location = New System.Drawing.Point(0, 14)
        Me.btnF101.Name = "btnF101"
        Me.btnF101.Size = New System.Drawing.Size(14, 16)
        Me.btnF101.TabIndex = 37
        '
        'btnF102
        '
        Me.btnF102.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF102.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF102.Location = New System.Drawing.Point(14, 14)
        Me.btnF102.Name = "btnF102"
        Me.btnF102.Size = New System.Drawing.Size(14, 16)
        Me.btnF102.TabIndex = 38
        '
        'btnF103
        '
        Me.btnF103.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF103.Padding = New System.Windows.Forms.Padding(-3, 0, -3, 0)
        Me.btnF103.Location = New System.Drawing.Point(28, 14)
        Me.btnF103.Name = "btnF103"
        Me.btnF103.Size = New System.Drawing.Size(14, 16)
        Me.btnF103.TabIndex = 39
        '
        'btnF10s
        '
        Me.btnF10s.BackColor = System.Drawing.Color.Gainsboro
        Me.btnF10s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF10s.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnF10s.Padding = New System.Windows.Forms.Padding(-2)
        Me.btnF10s.Location = New System.Drawing.Point(0, 30)
        Me.btnF10s.Name = "btnF10s"
        Me.btnF10s.Size = New System.Drawing.Size(42, 18)
        Me.btnF10s.TabIndex = 40
        '
        'frmGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.pnlGameGrid)
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Name = "frmGame"
        Me.Text = "Game"
        Me.TabControl1.ResumeLayout(False)
        Me.tpExtended.ResumeLayout(False)
        Me.pnlTabs.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.tpPins.ResumeLayout(False)
        Me.pnlPins.ResumeLayout(False)
        Me.tpTarget.ResumeLayout(False)
        Me.pnlTarget.ResumeLayout(False)
        Me.pnlResults.ResumeLayout(False)
        Me.tpFeet.ResumeLayout(False)
        Me.pnlFeet.ResumeLayout(False)
        Me.tpBall.ResumeLayout(False)
        Me.pnlBallSelection.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.tpAdvanced.ResumeLayout(False)
        Me.pnlBowler.ResumeLayout(False)
        Me.tpOptions.ResumeLayout(False)
        Me.pnlGameGrid.ResumeLayout(False)
        Me.pnlF1.ResumeLayout(False)
        Me.pnlF2.ResumeLayout(False)
        Me.pnlF3.ResumeLayout(False)
        Me.pnlF4.ResumeLayout(False)
        Me.pnlF5.ResumeLayout(False)
        Me.pnlF6.ResumeLayout(False)
        Me.pnlF7.ResumeLayout(False)
        Me.pnlF8.ResumeLayout(False)
        Me.pnlF9.ResumeLayout(False)
        Me.pnlF10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlGameGrid As System.Windows.Forms.Panel
    Friend WithEvents pnlF1 As System.Windows.Forms.Panel
    Friend WithEvents pnlF10 As System.Windows.Forms.Panel
    Friend WithEvents pnlF9 As System.Windows.Forms.Panel
    Friend WithEvents pnlF8 As System.Windows.Forms.Panel
    Friend WithEvents pnlF7 As System.Windows.Forms.Panel
    Friend WithEvents pnlF6 As System.Windows.Forms.Panel
    Friend WithEvents pnlF5 As System.Windows.Forms.Panel
    Friend WithEvents pnlF4 As System.Windows.Forms.Panel
    Friend WithEvents pnlF3 As System.Windows.Forms.Panel
    Friend WithEvents pnlF2 As System.Windows.Forms.Panel
    Friend WithEvents btnF1 As System.Windows.Forms.Button
    Friend WithEvents btnF12 As System.Windows.Forms.Button
    Friend WithEvents btnF11 As System.Windows.Forms.Button
    Friend WithEvents btnF103 As System.Windows.Forms.Button
    Friend WithEvents btnF101 As System.Windows.Forms.Button
    Friend WithEvents btnF10 As System.Windows.Forms.Button
    Friend WithEvents btnF92 As System.Windows.Forms.Button
    Friend WithEvents btnF91 As System.Windows.Forms.Button
    Friend WithEvents btnF9 As System.Windows.Forms.Button
    Friend WithEvents btnF82 As System.Windows.Forms.Button
    Friend WithEvents btnF81 As System.Windows.Forms.Button
    Friend WithEvents btnF8 As System.Windows.Forms.Button
    Friend WithEvents btnF72 As System.Windows.Forms.Button
    Friend WithEvents btnF71 As System.Windows.Forms.Button
    Friend WithEvents btnF7 As System.Windows.Forms.Button
    Friend WithEvents btnF62 As System.Windows.Forms.Button
    Friend WithEvents btnF61 As System.Windows.Forms.Button
    Friend WithEvents btnF6 As System.Windows.Forms.Button
    Friend WithEvents btnF52 As System.Windows.Forms.Button
    Friend WithEvents btnF51 As System.Windows.Forms.Button
    Friend WithEvents btnF5 As System.Windows.Forms.Button
    Friend WithEvents btnF42 As System.Windows.Forms.Button
    Friend WithEvents btnF41 As System.Windows.Forms.Button
    Friend WithEvents btnF4 As System.Windows.Forms.Button
    Friend WithEvents btnF32 As System.Windows.Forms.Button
    Friend WithEvents btnF31 As System.Windows.Forms.Button
    Friend WithEvents btnF3 As System.Windows.Forms.Button
    Friend WithEvents btnF22 As System.Windows.Forms.Button
    Friend WithEvents btnF21 As System.Windows.Forms.Button
    Friend WithEvents btnF2 As System.Windows.Forms.Button
    Friend WithEvents btnF102 As System.Windows.Forms.Button
    Friend WithEvents btnF10s As System.Windows.Forms.Button
    Friend WithEvents btnF9s As System.Windows.Forms.Button
    Friend WithEvents btnF8s As System.Windows.Forms.Button
    Friend WithEvents btnF7s As System.Windows.Forms.Button
    Friend WithEvents btnF6s As System.Windows.Forms.Button
    Friend WithEvents btnF5s As System.Windows.Forms.Button
    Friend WithEvents btnF4s As System.Windows.Forms.Button
    Friend WithEvents btnF3s As System.Windows.Forms.Button
    Friend WithEvents btnF2s As System.Windows.Forms.Button
    Friend WithEvents btnF1s As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents pnlTarget As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tbTarget As System.Windows.Forms.TrackBar
    Friend WithEvents pnlFeet As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents tbFeetStart As System.Windows.Forms.TrackBar
    Friend WithEvents pnlResults As System.Windows.Forms.Panel
    Friend WithEvents rbPushed As System.Windows.Forms.RadioButton
    Friend WithEvents rbHit As System.Windows.Forms.RadioButton
    Friend WithEvents rbPulled As System.Windows.Forms.RadioButton
    Friend WithEvents btnStrike As System.Windows.Forms.Button
    Friend WithEvents rbArrows As System.Windows.Forms.RadioButton
    Friend WithEvents rbBrkpt As System.Windows.Forms.RadioButton
    Friend WithEvents txtTargetBoard As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFeetBoard As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlPins As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboLane As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pPin1 As System.Windows.Forms.PictureBox

End Class
