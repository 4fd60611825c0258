<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmExtendedPlus
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSaveNote As System.Windows.Forms.Button
    Friend WithEvents pnlBallSelector As System.Windows.Forms.Panel
    Friend WithEvents btnNewBall As System.Windows.Forms.Button
    Friend WithEvents cboBall As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents chkBallSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowBall As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowFeet As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowAim As System.Windows.Forms.CheckBox
    Friend WithEvents chkPinDown As System.Windows.Forms.CheckBox
    Friend WithEvents pnlFeetPt As System.Windows.Forms.Panel
    Friend WithEvents tbfeet As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtFeet As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlAimPt As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbHit As System.Windows.Forms.RadioButton
    Friend WithEvents rbPull As System.Windows.Forms.RadioButton
    Friend WithEvents rbPushed As System.Windows.Forms.RadioButton
    Friend WithEvents chkPocket As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbBreakPoint As System.Windows.Forms.RadioButton
    Friend WithEvents rbArrow As System.Windows.Forms.RadioButton
    Friend WithEvents tbAimPoint As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtAim As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents txtLane As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnStike As System.Windows.Forms.Button
    Friend WithEvents gbBallSpeed As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtBall2Speed As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBall1Speed As System.Windows.Forms.TextBox
    Friend WithEvents picSplit As System.Windows.Forms.PictureBox
    Friend WithEvents pnlPinDeck As System.Windows.Forms.Panel
    Friend WithEvents picPinDown As System.Windows.Forms.PictureBox
    Friend WithEvents picPinUp As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin10 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin6 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin9 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin8 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin5 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin4 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPin7 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents pnlAdvanced As System.Windows.Forms.Panel
    Friend WithEvents pnlF2 As System.Windows.Forms.Panel
    Friend WithEvents txtF2s As System.Windows.Forms.Label
    Friend WithEvents txtF2a As System.Windows.Forms.Label
    Friend WithEvents txtF2 As System.Windows.Forms.Label
    Friend WithEvents lblF5 As System.Windows.Forms.Label
    Friend WithEvents pnlF5 As System.Windows.Forms.Panel
    Friend WithEvents txtF5s As System.Windows.Forms.Label
    Friend WithEvents txtF5a As System.Windows.Forms.Label
    Friend WithEvents txtF5 As System.Windows.Forms.Label
    Friend WithEvents lblF4 As System.Windows.Forms.Label
    Friend WithEvents pnlF4 As System.Windows.Forms.Panel
    Friend WithEvents txtF4s As System.Windows.Forms.Label
    Friend WithEvents txtF4a As System.Windows.Forms.Label
    Friend WithEvents txtF4 As System.Windows.Forms.Label
    Friend WithEvents lblF9 As System.Windows.Forms.Label
    Friend WithEvents pnlF8 As System.Windows.Forms.Panel
    Friend WithEvents txtF8s As System.Windows.Forms.Label
    Friend WithEvents txtF8a As System.Windows.Forms.Label
    Friend WithEvents txtF8 As System.Windows.Forms.Label
    Friend WithEvents pnlF10 As System.Windows.Forms.Panel
    Friend WithEvents txtF12 As System.Windows.Forms.Label
    Friend WithEvents txtF10s As System.Windows.Forms.Label
    Friend WithEvents txtF11 As System.Windows.Forms.Label
    Friend WithEvents txtF10 As System.Windows.Forms.Label
    Friend WithEvents lblF10 As System.Windows.Forms.Label
    Friend WithEvents pnlF9 As System.Windows.Forms.Panel
    Friend WithEvents txtF9s As System.Windows.Forms.Label
    Friend WithEvents txtF9a As System.Windows.Forms.Label
    Friend WithEvents txtF9 As System.Windows.Forms.Label
    Friend WithEvents lblF2 As System.Windows.Forms.Label
    Friend WithEvents lblF8 As System.Windows.Forms.Label
    Friend WithEvents lblF3 As System.Windows.Forms.Label
    Friend WithEvents lblF1 As System.Windows.Forms.Label
    Friend WithEvents lblF7 As System.Windows.Forms.Label
    Friend WithEvents pnlF7 As System.Windows.Forms.Panel
    Friend WithEvents txtF7s As System.Windows.Forms.Label
    Friend WithEvents txtF7a As System.Windows.Forms.Label
    Friend WithEvents txtF7 As System.Windows.Forms.Label
    Friend WithEvents pnlF3 As System.Windows.Forms.Panel
    Friend WithEvents txtF3s As System.Windows.Forms.Label
    Friend WithEvents txtF3a As System.Windows.Forms.Label
    Friend WithEvents txtF3 As System.Windows.Forms.Label
    Friend WithEvents pnlF1 As System.Windows.Forms.Panel
    Friend WithEvents txtF1s As System.Windows.Forms.Label
    Friend WithEvents txtF1a As System.Windows.Forms.Label
    Friend WithEvents txtF1 As System.Windows.Forms.Label
    Friend WithEvents lblF6 As System.Windows.Forms.Label
    Friend WithEvents pnlF6 As System.Windows.Forms.Panel
    Friend WithEvents txtF6s As System.Windows.Forms.Label
    Friend WithEvents txtF6a As System.Windows.Forms.Label
    Friend WithEvents txtF6 As System.Windows.Forms.Label
    Friend WithEvents imgPin As System.Windows.Forms.ImageList
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtendedPlus))
		Me.Panel20 = New System.Windows.Forms.Panel
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.btnClose = New System.Windows.Forms.Button
		Me.Panel10 = New System.Windows.Forms.Panel
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.Panel5 = New System.Windows.Forms.Panel
		Me.txtNotes = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.btnGetNote = New System.Windows.Forms.Button
		Me.btnSaveNote = New System.Windows.Forms.Button
		Me.pnlBallSelector = New System.Windows.Forms.Panel
		Me.btnNewBall = New System.Windows.Forms.Button
		Me.cboBall = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.chkBallSpeed = New System.Windows.Forms.CheckBox
		Me.chkShowBall = New System.Windows.Forms.CheckBox
		Me.chkShowFeet = New System.Windows.Forms.CheckBox
		Me.chkShowAim = New System.Windows.Forms.CheckBox
		Me.chkPinDown = New System.Windows.Forms.CheckBox
		Me.pnlFeetPt = New System.Windows.Forms.Panel
		Me.tbfeet = New System.Windows.Forms.TrackBar
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.txtFeet = New System.Windows.Forms.NumericUpDown
		Me.pnlAimPt = New System.Windows.Forms.Panel
		Me.Label5 = New System.Windows.Forms.Label
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.rbHit = New System.Windows.Forms.RadioButton
		Me.rbPull = New System.Windows.Forms.RadioButton
		Me.rbPushed = New System.Windows.Forms.RadioButton
		Me.chkPocket = New System.Windows.Forms.CheckBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.rbBreakPoint = New System.Windows.Forms.RadioButton
		Me.rbArrow = New System.Windows.Forms.RadioButton
		Me.tbAimPoint = New System.Windows.Forms.TrackBar
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.txtAim = New System.Windows.Forms.NumericUpDown
		Me.Panel21 = New System.Windows.Forms.Panel
		Me.txtLane = New System.Windows.Forms.TextBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.btnStike = New System.Windows.Forms.Button
		Me.gbBallSpeed = New System.Windows.Forms.GroupBox
		Me.Label9 = New System.Windows.Forms.Label
		Me.txtBall2Speed = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.txtBall1Speed = New System.Windows.Forms.TextBox
		Me.picSplit = New System.Windows.Forms.PictureBox
		Me.pnlPinDeck = New System.Windows.Forms.Panel
		Me.picPinDown = New System.Windows.Forms.PictureBox
		Me.picPinUp = New System.Windows.Forms.PictureBox
		Me.btnPin10 = New System.Windows.Forms.PictureBox
		Me.btnPin6 = New System.Windows.Forms.PictureBox
		Me.btnPin9 = New System.Windows.Forms.PictureBox
		Me.btnPin8 = New System.Windows.Forms.PictureBox
		Me.btnPin5 = New System.Windows.Forms.PictureBox
		Me.btnPin3 = New System.Windows.Forms.PictureBox
		Me.btnPin2 = New System.Windows.Forms.PictureBox
		Me.btnPin4 = New System.Windows.Forms.PictureBox
		Me.btnPin1 = New System.Windows.Forms.PictureBox
		Me.btnPin7 = New System.Windows.Forms.PictureBox
		Me.btnNext = New System.Windows.Forms.Button
		Me.btnPrev = New System.Windows.Forms.Button
		Me.pnlAdvanced = New System.Windows.Forms.Panel
		Me.pnlF2 = New System.Windows.Forms.Panel
		Me.txtF2s = New System.Windows.Forms.Label
		Me.txtF2a = New System.Windows.Forms.Label
		Me.txtF2 = New System.Windows.Forms.Label
		Me.lblF5 = New System.Windows.Forms.Label
		Me.pnlF5 = New System.Windows.Forms.Panel
		Me.txtF5s = New System.Windows.Forms.Label
		Me.txtF5a = New System.Windows.Forms.Label
		Me.txtF5 = New System.Windows.Forms.Label
		Me.lblF4 = New System.Windows.Forms.Label
		Me.pnlF4 = New System.Windows.Forms.Panel
		Me.txtF4s = New System.Windows.Forms.Label
		Me.txtF4a = New System.Windows.Forms.Label
		Me.txtF4 = New System.Windows.Forms.Label
		Me.lblF9 = New System.Windows.Forms.Label
		Me.pnlF8 = New System.Windows.Forms.Panel
		Me.txtF8s = New System.Windows.Forms.Label
		Me.txtF8a = New System.Windows.Forms.Label
		Me.txtF8 = New System.Windows.Forms.Label
		Me.pnlF10 = New System.Windows.Forms.Panel
		Me.txtF12 = New System.Windows.Forms.Label
		Me.txtF10s = New System.Windows.Forms.Label
		Me.txtF11 = New System.Windows.Forms.Label
		Me.txtF10 = New System.Windows.Forms.Label
		Me.lblF10 = New System.Windows.Forms.Label
		Me.pnlF9 = New System.Windows.Forms.Panel
		Me.txtF9s = New System.Windows.Forms.Label
		Me.txtF9a = New System.Windows.Forms.Label
		Me.txtF9 = New System.Windows.Forms.Label
		Me.lblF2 = New System.Windows.Forms.Label
		Me.lblF8 = New System.Windows.Forms.Label
		Me.lblF3 = New System.Windows.Forms.Label
		Me.lblF1 = New System.Windows.Forms.Label
		Me.lblF7 = New System.Windows.Forms.Label
		Me.pnlF7 = New System.Windows.Forms.Panel
		Me.txtF7s = New System.Windows.Forms.Label
		Me.txtF7a = New System.Windows.Forms.Label
		Me.txtF7 = New System.Windows.Forms.Label
		Me.pnlF3 = New System.Windows.Forms.Panel
		Me.txtF3s = New System.Windows.Forms.Label
		Me.txtF3a = New System.Windows.Forms.Label
		Me.txtF3 = New System.Windows.Forms.Label
		Me.pnlF1 = New System.Windows.Forms.Panel
		Me.txtF1s = New System.Windows.Forms.Label
		Me.txtF1a = New System.Windows.Forms.Label
		Me.txtF1 = New System.Windows.Forms.Label
		Me.lblF6 = New System.Windows.Forms.Label
		Me.pnlF6 = New System.Windows.Forms.Panel
		Me.txtF6s = New System.Windows.Forms.Label
		Me.txtF6a = New System.Windows.Forms.Label
		Me.txtF6 = New System.Windows.Forms.Label
		Me.imgPin = New System.Windows.Forms.ImageList(Me.components)
		Me.cmPopup = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.chkShowMax = New System.Windows.Forms.CheckBox
		Me.Panel20.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.Panel10.SuspendLayout()
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.Panel5.SuspendLayout()
		Me.pnlBallSelector.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.pnlFeetPt.SuspendLayout()
		CType(Me.tbfeet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFeet, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlAimPt.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		CType(Me.tbAimPoint, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAim, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel21.SuspendLayout()
		Me.gbBallSpeed.SuspendLayout()
		CType(Me.picSplit, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlPinDeck.SuspendLayout()
		CType(Me.picPinDown, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picPinUp, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPin7, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlAdvanced.SuspendLayout()
		Me.pnlF2.SuspendLayout()
		Me.pnlF5.SuspendLayout()
		Me.pnlF4.SuspendLayout()
		Me.pnlF8.SuspendLayout()
		Me.pnlF10.SuspendLayout()
		Me.pnlF9.SuspendLayout()
		Me.pnlF7.SuspendLayout()
		Me.pnlF3.SuspendLayout()
		Me.pnlF1.SuspendLayout()
		Me.pnlF6.SuspendLayout()
		Me.SuspendLayout()
		'
		'Panel20
		'
		Me.Panel20.BackColor = System.Drawing.Color.Transparent
		Me.Panel20.Controls.Add(Me.Panel1)
		Me.Panel20.Controls.Add(Me.Panel10)
		Me.Panel20.Controls.Add(Me.pnlFeetPt)
		Me.Panel20.Controls.Add(Me.pnlAimPt)
		Me.Panel20.Controls.Add(Me.Panel21)
		Me.Panel20.Controls.Add(Me.pnlAdvanced)
		Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel20.Location = New System.Drawing.Point(0, 0)
		Me.Panel20.Name = "Panel20"
		Me.Panel20.Size = New System.Drawing.Size(379, 488)
		Me.Panel20.TabIndex = 7
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Panel1.Controls.Add(Me.btnClose)
		Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel1.Location = New System.Drawing.Point(0, 469)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(379, 28)
		Me.Panel1.TabIndex = 50
		'
		'btnClose
		'
		Me.btnClose.Location = New System.Drawing.Point(289, 3)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(83, 22)
		Me.btnClose.TabIndex = 47
		Me.btnClose.Text = "Close"
		Me.btnClose.UseVisualStyleBackColor = True
		'
		'Panel10
		'
		Me.Panel10.Controls.Add(Me.TabControl1)
		Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel10.Location = New System.Drawing.Point(0, 372)
		Me.Panel10.Name = "Panel10"
		Me.Panel10.Size = New System.Drawing.Size(379, 97)
		Me.Panel10.TabIndex = 46
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabControl1.Location = New System.Drawing.Point(0, 0)
		Me.TabControl1.Multiline = True
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(379, 97)
		Me.TabControl1.TabIndex = 51
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.Panel5)
		Me.TabPage1.Controls.Add(Me.pnlBallSelector)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(371, 71)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "Notes"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'Panel5
		'
		Me.Panel5.Controls.Add(Me.txtNotes)
		Me.Panel5.Controls.Add(Me.Label3)
		Me.Panel5.Controls.Add(Me.btnGetNote)
		Me.Panel5.Controls.Add(Me.btnSaveNote)
		Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel5.Location = New System.Drawing.Point(139, 3)
		Me.Panel5.Name = "Panel5"
		Me.Panel5.Size = New System.Drawing.Size(229, 65)
		Me.Panel5.TabIndex = 47
		'
		'txtNotes
		'
		Me.txtNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtNotes.Location = New System.Drawing.Point(8, 20)
		Me.txtNotes.Name = "txtNotes"
		Me.txtNotes.Size = New System.Drawing.Size(218, 21)
		Me.txtNotes.TabIndex = 40
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(8, 4)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(44, 13)
		Me.Label3.TabIndex = 41
		Me.Label3.Text = "Notes:"
		'
		'btnGetNote
		'
		Me.btnGetNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnGetNote.Location = New System.Drawing.Point(8, 42)
		Me.btnGetNote.Name = "btnGetNote"
		Me.btnGetNote.Size = New System.Drawing.Size(72, 20)
		Me.btnGetNote.TabIndex = 43
		Me.btnGetNote.Text = "Get Note"
		Me.btnGetNote.UseVisualStyleBackColor = True
		'
		'btnSaveNote
		'
		Me.btnSaveNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnSaveNote.Location = New System.Drawing.Point(146, 42)
		Me.btnSaveNote.Name = "btnSaveNote"
		Me.btnSaveNote.Size = New System.Drawing.Size(80, 20)
		Me.btnSaveNote.TabIndex = 42
		Me.btnSaveNote.Text = "Save Note"
		Me.btnSaveNote.UseVisualStyleBackColor = True
		'
		'pnlBallSelector
		'
		Me.pnlBallSelector.Controls.Add(Me.btnNewBall)
		Me.pnlBallSelector.Controls.Add(Me.cboBall)
		Me.pnlBallSelector.Controls.Add(Me.Label2)
		Me.pnlBallSelector.Dock = System.Windows.Forms.DockStyle.Left
		Me.pnlBallSelector.Location = New System.Drawing.Point(3, 3)
		Me.pnlBallSelector.Name = "pnlBallSelector"
		Me.pnlBallSelector.Size = New System.Drawing.Size(136, 65)
		Me.pnlBallSelector.TabIndex = 46
		'
		'btnNewBall
		'
		Me.btnNewBall.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnNewBall.Location = New System.Drawing.Point(60, 42)
		Me.btnNewBall.Name = "btnNewBall"
		Me.btnNewBall.Size = New System.Drawing.Size(72, 20)
		Me.btnNewBall.TabIndex = 44
		Me.btnNewBall.Text = "New Ball"
		Me.btnNewBall.UseVisualStyleBackColor = True
		'
		'cboBall
		'
		Me.cboBall.FormattingEnabled = True
		Me.cboBall.Location = New System.Drawing.Point(4, 20)
		Me.cboBall.Name = "cboBall"
		Me.cboBall.Size = New System.Drawing.Size(128, 21)
		Me.cboBall.TabIndex = 38
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(4, 4)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(65, 13)
		Me.Label2.TabIndex = 39
		Me.Label2.Text = "Ball Used:"
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.chkShowMax)
		Me.TabPage2.Controls.Add(Me.chkBallSpeed)
		Me.TabPage2.Controls.Add(Me.chkShowBall)
		Me.TabPage2.Controls.Add(Me.chkShowFeet)
		Me.TabPage2.Controls.Add(Me.chkShowAim)
		Me.TabPage2.Controls.Add(Me.chkPinDown)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(371, 71)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "Options"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'chkBallSpeed
		'
		Me.chkBallSpeed.AutoSize = True
		Me.chkBallSpeed.Location = New System.Drawing.Point(215, 27)
		Me.chkBallSpeed.Name = "chkBallSpeed"
		Me.chkBallSpeed.Size = New System.Drawing.Size(122, 17)
		Me.chkBallSpeed.TabIndex = 4
		Me.chkBallSpeed.Text = "Show Ball Speed"
		Me.chkBallSpeed.UseVisualStyleBackColor = True
		Me.chkBallSpeed.Visible = False
		'
		'chkShowBall
		'
		Me.chkShowBall.AutoSize = True
		Me.chkShowBall.Location = New System.Drawing.Point(215, 6)
		Me.chkShowBall.Name = "chkShowBall"
		Me.chkShowBall.Size = New System.Drawing.Size(138, 17)
		Me.chkShowBall.TabIndex = 3
		Me.chkShowBall.Text = "Show Ball Selection"
		Me.chkShowBall.UseVisualStyleBackColor = True
		'
		'chkShowFeet
		'
		Me.chkShowFeet.AutoSize = True
		Me.chkShowFeet.Location = New System.Drawing.Point(23, 48)
		Me.chkShowFeet.Name = "chkShowFeet"
		Me.chkShowFeet.Size = New System.Drawing.Size(117, 17)
		Me.chkShowFeet.TabIndex = 2
		Me.chkShowFeet.Text = "Show Feet Start"
		Me.chkShowFeet.UseVisualStyleBackColor = True
		'
		'chkShowAim
		'
		Me.chkShowAim.AutoSize = True
		Me.chkShowAim.Location = New System.Drawing.Point(23, 27)
		Me.chkShowAim.Name = "chkShowAim"
		Me.chkShowAim.Size = New System.Drawing.Size(129, 17)
		Me.chkShowAim.TabIndex = 1
		Me.chkShowAim.Text = "Show Target Area"
		Me.chkShowAim.UseVisualStyleBackColor = True
		'
		'chkPinDown
		'
		Me.chkPinDown.AutoSize = True
		Me.chkPinDown.Location = New System.Drawing.Point(23, 6)
		Me.chkPinDown.Name = "chkPinDown"
		Me.chkPinDown.Size = New System.Drawing.Size(162, 17)
		Me.chkPinDown.TabIndex = 0
		Me.chkPinDown.Text = "Start with All Pins Down"
		Me.chkPinDown.UseVisualStyleBackColor = True
		'
		'pnlFeetPt
		'
		Me.pnlFeetPt.BackColor = System.Drawing.Color.WhiteSmoke
		Me.pnlFeetPt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlFeetPt.Controls.Add(Me.tbfeet)
		Me.pnlFeetPt.Controls.Add(Me.Label4)
		Me.pnlFeetPt.Controls.Add(Me.Label6)
		Me.pnlFeetPt.Controls.Add(Me.PictureBox2)
		Me.pnlFeetPt.Controls.Add(Me.txtFeet)
		Me.pnlFeetPt.Dock = System.Windows.Forms.DockStyle.Top
		Me.pnlFeetPt.Location = New System.Drawing.Point(0, 324)
		Me.pnlFeetPt.Name = "pnlFeetPt"
		Me.pnlFeetPt.Size = New System.Drawing.Size(379, 48)
		Me.pnlFeetPt.TabIndex = 37
		'
		'tbfeet
		'
		Me.tbfeet.AutoSize = False
		Me.tbfeet.BackColor = System.Drawing.Color.WhiteSmoke
		Me.tbfeet.Location = New System.Drawing.Point(131, 29)
		Me.tbfeet.Maximum = 42
		Me.tbfeet.Name = "tbfeet"
		Me.tbfeet.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.tbfeet.RightToLeftLayout = True
		Me.tbfeet.Size = New System.Drawing.Size(130, 20)
		Me.tbfeet.TabIndex = 36
		Me.tbfeet.TickStyle = System.Windows.Forms.TickStyle.None
		'
		'Label4
		'
		Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(32, 24)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(100, 16)
		Me.Label4.TabIndex = 19
		Me.Label4.Text = "Feet Start ->"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(256, 7)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(51, 16)
		Me.Label6.TabIndex = 18
		Me.Label6.Text = "Board"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PictureBox2
		'
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(138, 3)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(116, 25)
		Me.PictureBox2.TabIndex = 35
		Me.PictureBox2.TabStop = False
		'
		'txtFeet
		'
		Me.txtFeet.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFeet.Location = New System.Drawing.Point(316, 3)
		Me.txtFeet.Maximum = New Decimal(New Integer() {42, 0, 0, 0})
		Me.txtFeet.Name = "txtFeet"
		Me.txtFeet.Size = New System.Drawing.Size(57, 27)
		Me.txtFeet.TabIndex = 21
		Me.txtFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'pnlAimPt
		'
		Me.pnlAimPt.BackColor = System.Drawing.Color.WhiteSmoke
		Me.pnlAimPt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlAimPt.Controls.Add(Me.Label5)
		Me.pnlAimPt.Controls.Add(Me.GroupBox2)
		Me.pnlAimPt.Controls.Add(Me.GroupBox1)
		Me.pnlAimPt.Controls.Add(Me.tbAimPoint)
		Me.pnlAimPt.Controls.Add(Me.PictureBox1)
		Me.pnlAimPt.Controls.Add(Me.txtAim)
		Me.pnlAimPt.Dock = System.Windows.Forms.DockStyle.Top
		Me.pnlAimPt.Location = New System.Drawing.Point(0, 198)
		Me.pnlAimPt.Name = "pnlAimPt"
		Me.pnlAimPt.Size = New System.Drawing.Size(379, 126)
		Me.pnlAimPt.TabIndex = 36
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(253, 11)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(51, 16)
		Me.Label5.TabIndex = 50
		Me.Label5.Text = "Board"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.rbHit)
		Me.GroupBox2.Controls.Add(Me.rbPull)
		Me.GroupBox2.Controls.Add(Me.rbPushed)
		Me.GroupBox2.Controls.Add(Me.chkPocket)
		Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox2.Location = New System.Drawing.Point(3, 78)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(372, 43)
		Me.GroupBox2.TabIndex = 49
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Results"
		'
		'rbHit
		'
		Me.rbHit.AutoSize = True
		Me.rbHit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rbHit.Location = New System.Drawing.Point(85, 20)
		Me.rbHit.Name = "rbHit"
		Me.rbHit.Size = New System.Drawing.Size(90, 17)
		Me.rbHit.TabIndex = 51
		Me.rbHit.TabStop = True
		Me.rbHit.Text = "Target Hit"
		Me.rbHit.UseVisualStyleBackColor = True
		'
		'rbPull
		'
		Me.rbPull.AutoSize = True
		Me.rbPull.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rbPull.Location = New System.Drawing.Point(6, 20)
		Me.rbPull.Name = "rbPull"
		Me.rbPull.Size = New System.Drawing.Size(65, 17)
		Me.rbPull.TabIndex = 49
		Me.rbPull.TabStop = True
		Me.rbPull.Text = "Pulled"
		Me.rbPull.UseVisualStyleBackColor = True
		'
		'rbPushed
		'
		Me.rbPushed.AutoSize = True
		Me.rbPushed.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rbPushed.Location = New System.Drawing.Point(189, 20)
		Me.rbPushed.Name = "rbPushed"
		Me.rbPushed.Size = New System.Drawing.Size(72, 17)
		Me.rbPushed.TabIndex = 50
		Me.rbPushed.TabStop = True
		Me.rbPushed.Text = "Pushed"
		Me.rbPushed.UseVisualStyleBackColor = True
		'
		'chkPocket
		'
		Me.chkPocket.AutoSize = True
		Me.chkPocket.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPocket.Location = New System.Drawing.Point(267, 20)
		Me.chkPocket.Name = "chkPocket"
		Me.chkPocket.Size = New System.Drawing.Size(99, 17)
		Me.chkPocket.TabIndex = 48
		Me.chkPocket.Text = "Pocket Hit?"
		Me.chkPocket.UseVisualStyleBackColor = True
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.rbBreakPoint)
		Me.GroupBox1.Controls.Add(Me.rbArrow)
		Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(3, 4)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(127, 68)
		Me.GroupBox1.TabIndex = 36
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Target Area -->"
		'
		'rbBreakPoint
		'
		Me.rbBreakPoint.AutoSize = True
		Me.rbBreakPoint.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rbBreakPoint.Location = New System.Drawing.Point(11, 20)
		Me.rbBreakPoint.Name = "rbBreakPoint"
		Me.rbBreakPoint.Size = New System.Drawing.Size(100, 17)
		Me.rbBreakPoint.TabIndex = 37
		Me.rbBreakPoint.TabStop = True
		Me.rbBreakPoint.Text = "Break point"
		Me.rbBreakPoint.UseVisualStyleBackColor = True
		'
		'rbArrow
		'
		Me.rbArrow.AutoSize = True
		Me.rbArrow.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rbArrow.Location = New System.Drawing.Point(11, 45)
		Me.rbArrow.Name = "rbArrow"
		Me.rbArrow.Size = New System.Drawing.Size(71, 17)
		Me.rbArrow.TabIndex = 38
		Me.rbArrow.TabStop = True
		Me.rbArrow.Text = "Arrows"
		Me.rbArrow.UseVisualStyleBackColor = True
		'
		'tbAimPoint
		'
		Me.tbAimPoint.AutoSize = False
		Me.tbAimPoint.BackColor = System.Drawing.Color.WhiteSmoke
		Me.tbAimPoint.Location = New System.Drawing.Point(131, 60)
		Me.tbAimPoint.Maximum = 42
		Me.tbAimPoint.Name = "tbAimPoint"
		Me.tbAimPoint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.tbAimPoint.RightToLeftLayout = True
		Me.tbAimPoint.Size = New System.Drawing.Size(130, 20)
		Me.tbAimPoint.TabIndex = 35
		Me.tbAimPoint.TickStyle = System.Windows.Forms.TickStyle.None
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(136, 7)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(116, 56)
		Me.PictureBox1.TabIndex = 34
		Me.PictureBox1.TabStop = False
		'
		'txtAim
		'
		Me.txtAim.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAim.Location = New System.Drawing.Point(316, 7)
		Me.txtAim.Maximum = New Decimal(New Integer() {42, 0, 0, 0})
		Me.txtAim.Name = "txtAim"
		Me.txtAim.Size = New System.Drawing.Size(57, 27)
		Me.txtAim.TabIndex = 20
		Me.txtAim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Panel21
		'
		Me.Panel21.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Panel21.Controls.Add(Me.txtLane)
		Me.Panel21.Controls.Add(Me.Label7)
		Me.Panel21.Controls.Add(Me.btnStike)
		Me.Panel21.Controls.Add(Me.gbBallSpeed)
		Me.Panel21.Controls.Add(Me.picSplit)
		Me.Panel21.Controls.Add(Me.pnlPinDeck)
		Me.Panel21.Controls.Add(Me.btnNext)
		Me.Panel21.Controls.Add(Me.btnPrev)
		Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel21.Location = New System.Drawing.Point(0, 68)
		Me.Panel21.Name = "Panel21"
		Me.Panel21.Size = New System.Drawing.Size(379, 130)
		Me.Panel21.TabIndex = 11
		'
		'txtLane
		'
		Me.txtLane.Location = New System.Drawing.Point(50, 92)
		Me.txtLane.Name = "txtLane"
		Me.txtLane.Size = New System.Drawing.Size(56, 20)
		Me.txtLane.TabIndex = 49
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(2, 96)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(42, 13)
		Me.Label7.TabIndex = 48
		Me.Label7.Text = "Lane:"
		'
		'btnStike
		'
		Me.btnStike.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnStike.BackColor = System.Drawing.Color.CornflowerBlue
		Me.btnStike.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnStike.ForeColor = System.Drawing.Color.Black
		Me.btnStike.Location = New System.Drawing.Point(287, 3)
		Me.btnStike.Name = "btnStike"
		Me.btnStike.Size = New System.Drawing.Size(24, 24)
		Me.btnStike.TabIndex = 47
		Me.btnStike.Text = "X"
		Me.btnStike.UseVisualStyleBackColor = False
		'
		'gbBallSpeed
		'
		Me.gbBallSpeed.Controls.Add(Me.Label9)
		Me.gbBallSpeed.Controls.Add(Me.txtBall2Speed)
		Me.gbBallSpeed.Controls.Add(Me.Label1)
		Me.gbBallSpeed.Controls.Add(Me.txtBall1Speed)
		Me.gbBallSpeed.Location = New System.Drawing.Point(287, 51)
		Me.gbBallSpeed.Name = "gbBallSpeed"
		Me.gbBallSpeed.Size = New System.Drawing.Size(81, 64)
		Me.gbBallSpeed.TabIndex = 46
		Me.gbBallSpeed.TabStop = False
		Me.gbBallSpeed.Text = "Ball Speed"
		Me.gbBallSpeed.Visible = False
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.Location = New System.Drawing.Point(44, 44)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(27, 13)
		Me.Label9.TabIndex = 3
		Me.Label9.Text = "mph"
		'
		'txtBall2Speed
		'
		Me.txtBall2Speed.Location = New System.Drawing.Point(8, 40)
		Me.txtBall2Speed.Name = "txtBall2Speed"
		Me.txtBall2Speed.Size = New System.Drawing.Size(36, 20)
		Me.txtBall2Speed.TabIndex = 2
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(44, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(27, 13)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "mph"
		'
		'txtBall1Speed
		'
		Me.txtBall1Speed.Location = New System.Drawing.Point(8, 16)
		Me.txtBall1Speed.Name = "txtBall1Speed"
		Me.txtBall1Speed.Size = New System.Drawing.Size(36, 20)
		Me.txtBall1Speed.TabIndex = 0
		'
		'picSplit
		'
		Me.picSplit.Image = CType(resources.GetObject("picSplit.Image"), System.Drawing.Image)
		Me.picSplit.Location = New System.Drawing.Point(50, 8)
		Me.picSplit.Name = "picSplit"
		Me.picSplit.Size = New System.Drawing.Size(56, 56)
		Me.picSplit.TabIndex = 36
		Me.picSplit.TabStop = False
		Me.picSplit.Visible = False
		'
		'pnlPinDeck
		'
		Me.pnlPinDeck.BackColor = System.Drawing.Color.RoyalBlue
		Me.pnlPinDeck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.pnlPinDeck.Controls.Add(Me.picPinDown)
		Me.pnlPinDeck.Controls.Add(Me.picPinUp)
		Me.pnlPinDeck.Controls.Add(Me.btnPin10)
		Me.pnlPinDeck.Controls.Add(Me.btnPin6)
		Me.pnlPinDeck.Controls.Add(Me.btnPin9)
		Me.pnlPinDeck.Controls.Add(Me.btnPin8)
		Me.pnlPinDeck.Controls.Add(Me.btnPin5)
		Me.pnlPinDeck.Controls.Add(Me.btnPin3)
		Me.pnlPinDeck.Controls.Add(Me.btnPin2)
		Me.pnlPinDeck.Controls.Add(Me.btnPin4)
		Me.pnlPinDeck.Controls.Add(Me.btnPin1)
		Me.pnlPinDeck.Controls.Add(Me.btnPin7)
		Me.pnlPinDeck.Location = New System.Drawing.Point(111, 1)
		Me.pnlPinDeck.Name = "pnlPinDeck"
		Me.pnlPinDeck.Size = New System.Drawing.Size(170, 127)
		Me.pnlPinDeck.TabIndex = 43
		'
		'picPinDown
		'
		Me.picPinDown.Image = CType(resources.GetObject("picPinDown.Image"), System.Drawing.Image)
		Me.picPinDown.Location = New System.Drawing.Point(123, 89)
		Me.picPinDown.Name = "picPinDown"
		Me.picPinDown.Size = New System.Drawing.Size(29, 25)
		Me.picPinDown.TabIndex = 55
		Me.picPinDown.TabStop = False
		Me.picPinDown.Visible = False
		'
		'picPinUp
		'
		Me.picPinUp.Image = CType(resources.GetObject("picPinUp.Image"), System.Drawing.Image)
		Me.picPinUp.Location = New System.Drawing.Point(2, 94)
		Me.picPinUp.Name = "picPinUp"
		Me.picPinUp.Size = New System.Drawing.Size(29, 25)
		Me.picPinUp.TabIndex = 54
		Me.picPinUp.TabStop = False
		Me.picPinUp.Visible = False
		'
		'btnPin10
		'
		Me.btnPin10.Image = CType(resources.GetObject("btnPin10.Image"), System.Drawing.Image)
		Me.btnPin10.Location = New System.Drawing.Point(132, 0)
		Me.btnPin10.Name = "btnPin10"
		Me.btnPin10.Size = New System.Drawing.Size(31, 35)
		Me.btnPin10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin10.TabIndex = 53
		Me.btnPin10.TabStop = False
		'
		'btnPin6
		'
		Me.btnPin6.Image = CType(resources.GetObject("btnPin6.Image"), System.Drawing.Image)
		Me.btnPin6.Location = New System.Drawing.Point(110, 28)
		Me.btnPin6.Name = "btnPin6"
		Me.btnPin6.Size = New System.Drawing.Size(31, 35)
		Me.btnPin6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin6.TabIndex = 52
		Me.btnPin6.TabStop = False
		'
		'btnPin9
		'
		Me.btnPin9.Image = CType(resources.GetObject("btnPin9.Image"), System.Drawing.Image)
		Me.btnPin9.Location = New System.Drawing.Point(88, 0)
		Me.btnPin9.Name = "btnPin9"
		Me.btnPin9.Size = New System.Drawing.Size(31, 35)
		Me.btnPin9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin9.TabIndex = 51
		Me.btnPin9.TabStop = False
		'
		'btnPin8
		'
		Me.btnPin8.Image = CType(resources.GetObject("btnPin8.Image"), System.Drawing.Image)
		Me.btnPin8.Location = New System.Drawing.Point(44, 0)
		Me.btnPin8.Name = "btnPin8"
		Me.btnPin8.Size = New System.Drawing.Size(31, 35)
		Me.btnPin8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin8.TabIndex = 50
		Me.btnPin8.TabStop = False
		'
		'btnPin5
		'
		Me.btnPin5.Image = CType(resources.GetObject("btnPin5.Image"), System.Drawing.Image)
		Me.btnPin5.Location = New System.Drawing.Point(66, 28)
		Me.btnPin5.Name = "btnPin5"
		Me.btnPin5.Size = New System.Drawing.Size(31, 35)
		Me.btnPin5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin5.TabIndex = 49
		Me.btnPin5.TabStop = False
		'
		'btnPin3
		'
		Me.btnPin3.Image = CType(resources.GetObject("btnPin3.Image"), System.Drawing.Image)
		Me.btnPin3.Location = New System.Drawing.Point(88, 56)
		Me.btnPin3.Name = "btnPin3"
		Me.btnPin3.Size = New System.Drawing.Size(31, 35)
		Me.btnPin3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin3.TabIndex = 48
		Me.btnPin3.TabStop = False
		'
		'btnPin2
		'
		Me.btnPin2.Image = CType(resources.GetObject("btnPin2.Image"), System.Drawing.Image)
		Me.btnPin2.Location = New System.Drawing.Point(44, 56)
		Me.btnPin2.Name = "btnPin2"
		Me.btnPin2.Size = New System.Drawing.Size(31, 35)
		Me.btnPin2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin2.TabIndex = 47
		Me.btnPin2.TabStop = False
		'
		'btnPin4
		'
		Me.btnPin4.Image = CType(resources.GetObject("btnPin4.Image"), System.Drawing.Image)
		Me.btnPin4.Location = New System.Drawing.Point(22, 28)
		Me.btnPin4.Name = "btnPin4"
		Me.btnPin4.Size = New System.Drawing.Size(31, 35)
		Me.btnPin4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin4.TabIndex = 46
		Me.btnPin4.TabStop = False
		'
		'btnPin1
		'
		Me.btnPin1.Image = CType(resources.GetObject("btnPin1.Image"), System.Drawing.Image)
		Me.btnPin1.Location = New System.Drawing.Point(66, 85)
		Me.btnPin1.Name = "btnPin1"
		Me.btnPin1.Size = New System.Drawing.Size(31, 35)
		Me.btnPin1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin1.TabIndex = 45
		Me.btnPin1.TabStop = False
		'
		'btnPin7
		'
		Me.btnPin7.Image = CType(resources.GetObject("btnPin7.Image"), System.Drawing.Image)
		Me.btnPin7.Location = New System.Drawing.Point(0, 0)
		Me.btnPin7.Name = "btnPin7"
		Me.btnPin7.Size = New System.Drawing.Size(31, 35)
		Me.btnPin7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.btnPin7.TabIndex = 44
		Me.btnPin7.TabStop = False
		'
		'btnNext
		'
		Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnNext.BackColor = System.Drawing.Color.CornflowerBlue
		Me.btnNext.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnNext.ForeColor = System.Drawing.Color.Black
		Me.btnNext.Location = New System.Drawing.Point(334, 0)
		Me.btnNext.Name = "btnNext"
		Me.btnNext.Size = New System.Drawing.Size(38, 36)
		Me.btnNext.TabIndex = 12
		Me.btnNext.Text = ">"
		Me.btnNext.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnNext.UseVisualStyleBackColor = False
		'
		'btnPrev
		'
		Me.btnPrev.BackColor = System.Drawing.Color.CornflowerBlue
		Me.btnPrev.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnPrev.ForeColor = System.Drawing.Color.Black
		Me.btnPrev.Location = New System.Drawing.Point(0, 0)
		Me.btnPrev.Name = "btnPrev"
		Me.btnPrev.Size = New System.Drawing.Size(36, 36)
		Me.btnPrev.TabIndex = 11
		Me.btnPrev.Text = "<"
		Me.btnPrev.UseVisualStyleBackColor = False
		'
		'pnlAdvanced
		'
		Me.pnlAdvanced.BackColor = System.Drawing.Color.Transparent
		Me.pnlAdvanced.Controls.Add(Me.pnlF2)
		Me.pnlAdvanced.Controls.Add(Me.lblF5)
		Me.pnlAdvanced.Controls.Add(Me.pnlF5)
		Me.pnlAdvanced.Controls.Add(Me.lblF4)
		Me.pnlAdvanced.Controls.Add(Me.pnlF4)
		Me.pnlAdvanced.Controls.Add(Me.lblF9)
		Me.pnlAdvanced.Controls.Add(Me.pnlF8)
		Me.pnlAdvanced.Controls.Add(Me.pnlF10)
		Me.pnlAdvanced.Controls.Add(Me.lblF10)
		Me.pnlAdvanced.Controls.Add(Me.pnlF9)
		Me.pnlAdvanced.Controls.Add(Me.lblF2)
		Me.pnlAdvanced.Controls.Add(Me.lblF8)
		Me.pnlAdvanced.Controls.Add(Me.lblF3)
		Me.pnlAdvanced.Controls.Add(Me.lblF1)
		Me.pnlAdvanced.Controls.Add(Me.lblF7)
		Me.pnlAdvanced.Controls.Add(Me.pnlF7)
		Me.pnlAdvanced.Controls.Add(Me.pnlF3)
		Me.pnlAdvanced.Controls.Add(Me.pnlF1)
		Me.pnlAdvanced.Controls.Add(Me.lblF6)
		Me.pnlAdvanced.Controls.Add(Me.pnlF6)
		Me.pnlAdvanced.Dock = System.Windows.Forms.DockStyle.Top
		Me.pnlAdvanced.Location = New System.Drawing.Point(0, 0)
		Me.pnlAdvanced.Name = "pnlAdvanced"
		Me.pnlAdvanced.Size = New System.Drawing.Size(379, 68)
		Me.pnlAdvanced.TabIndex = 32
		'
		'pnlF2
		'
		Me.pnlF2.BackColor = System.Drawing.Color.Transparent
		Me.pnlF2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF2.Controls.Add(Me.txtF2s)
		Me.pnlF2.Controls.Add(Me.txtF2a)
		Me.pnlF2.Controls.Add(Me.txtF2)
		Me.pnlF2.Location = New System.Drawing.Point(40, 20)
		Me.pnlF2.Name = "pnlF2"
		Me.pnlF2.Size = New System.Drawing.Size(34, 42)
		Me.pnlF2.TabIndex = 1
		'
		'txtF2s
		'
		Me.txtF2s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF2s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF2s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF2s.Location = New System.Drawing.Point(0, 17)
		Me.txtF2s.Name = "txtF2s"
		Me.txtF2s.Size = New System.Drawing.Size(30, 20)
		Me.txtF2s.TabIndex = 2
		Me.txtF2s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF2a
		'
		Me.txtF2a.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF2a.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF2a.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF2a.Location = New System.Drawing.Point(15, 0)
		Me.txtF2a.Name = "txtF2a"
		Me.txtF2a.Size = New System.Drawing.Size(15, 18)
		Me.txtF2a.TabIndex = 1
		Me.txtF2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF2
		'
		Me.txtF2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF2.Location = New System.Drawing.Point(0, 0)
		Me.txtF2.Name = "txtF2"
		Me.txtF2.Size = New System.Drawing.Size(15, 18)
		Me.txtF2.TabIndex = 0
		Me.txtF2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblF5
		'
		Me.lblF5.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF5.Location = New System.Drawing.Point(148, 4)
		Me.lblF5.Name = "lblF5"
		Me.lblF5.Size = New System.Drawing.Size(32, 16)
		Me.lblF5.TabIndex = 15
		Me.lblF5.Text = "5"
		Me.lblF5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pnlF5
		'
		Me.pnlF5.BackColor = System.Drawing.Color.Transparent
		Me.pnlF5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF5.Controls.Add(Me.txtF5s)
		Me.pnlF5.Controls.Add(Me.txtF5a)
		Me.pnlF5.Controls.Add(Me.txtF5)
		Me.pnlF5.Location = New System.Drawing.Point(148, 20)
		Me.pnlF5.Name = "pnlF5"
		Me.pnlF5.Size = New System.Drawing.Size(34, 42)
		Me.pnlF5.TabIndex = 4
		'
		'txtF5s
		'
		Me.txtF5s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF5s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF5s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF5s.Location = New System.Drawing.Point(0, 17)
		Me.txtF5s.Name = "txtF5s"
		Me.txtF5s.Size = New System.Drawing.Size(30, 20)
		Me.txtF5s.TabIndex = 2
		Me.txtF5s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF5a
		'
		Me.txtF5a.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF5a.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF5a.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF5a.Location = New System.Drawing.Point(15, 0)
		Me.txtF5a.Name = "txtF5a"
		Me.txtF5a.Size = New System.Drawing.Size(15, 18)
		Me.txtF5a.TabIndex = 1
		Me.txtF5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF5
		'
		Me.txtF5.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF5.Location = New System.Drawing.Point(0, 0)
		Me.txtF5.Name = "txtF5"
		Me.txtF5.Size = New System.Drawing.Size(15, 18)
		Me.txtF5.TabIndex = 0
		Me.txtF5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblF4
		'
		Me.lblF4.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF4.Location = New System.Drawing.Point(112, 4)
		Me.lblF4.Name = "lblF4"
		Me.lblF4.Size = New System.Drawing.Size(32, 16)
		Me.lblF4.TabIndex = 13
		Me.lblF4.Text = "4"
		Me.lblF4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pnlF4
		'
		Me.pnlF4.BackColor = System.Drawing.Color.Transparent
		Me.pnlF4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF4.Controls.Add(Me.txtF4s)
		Me.pnlF4.Controls.Add(Me.txtF4a)
		Me.pnlF4.Controls.Add(Me.txtF4)
		Me.pnlF4.Location = New System.Drawing.Point(112, 20)
		Me.pnlF4.Name = "pnlF4"
		Me.pnlF4.Size = New System.Drawing.Size(34, 42)
		Me.pnlF4.TabIndex = 3
		'
		'txtF4s
		'
		Me.txtF4s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF4s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF4s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF4s.Location = New System.Drawing.Point(0, 17)
		Me.txtF4s.Name = "txtF4s"
		Me.txtF4s.Size = New System.Drawing.Size(30, 20)
		Me.txtF4s.TabIndex = 2
		Me.txtF4s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF4a
		'
		Me.txtF4a.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF4a.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF4a.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF4a.Location = New System.Drawing.Point(15, 0)
		Me.txtF4a.Name = "txtF4a"
		Me.txtF4a.Size = New System.Drawing.Size(15, 18)
		Me.txtF4a.TabIndex = 1
		Me.txtF4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF4
		'
		Me.txtF4.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF4.Location = New System.Drawing.Point(0, 0)
		Me.txtF4.Name = "txtF4"
		Me.txtF4.Size = New System.Drawing.Size(15, 18)
		Me.txtF4.TabIndex = 0
		Me.txtF4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblF9
		'
		Me.lblF9.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF9.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF9.Location = New System.Drawing.Point(292, 4)
		Me.lblF9.Name = "lblF9"
		Me.lblF9.Size = New System.Drawing.Size(32, 16)
		Me.lblF9.TabIndex = 23
		Me.lblF9.Text = "9"
		Me.lblF9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pnlF8
		'
		Me.pnlF8.BackColor = System.Drawing.Color.Transparent
		Me.pnlF8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF8.Controls.Add(Me.txtF8s)
		Me.pnlF8.Controls.Add(Me.txtF8a)
		Me.pnlF8.Controls.Add(Me.txtF8)
		Me.pnlF8.Location = New System.Drawing.Point(256, 20)
		Me.pnlF8.Name = "pnlF8"
		Me.pnlF8.Size = New System.Drawing.Size(34, 42)
		Me.pnlF8.TabIndex = 7
		'
		'txtF8s
		'
		Me.txtF8s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF8s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF8s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF8s.Location = New System.Drawing.Point(0, 17)
		Me.txtF8s.Name = "txtF8s"
		Me.txtF8s.Size = New System.Drawing.Size(30, 20)
		Me.txtF8s.TabIndex = 2
		Me.txtF8s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF8a
		'
		Me.txtF8a.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF8a.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF8a.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF8a.Location = New System.Drawing.Point(15, 0)
		Me.txtF8a.Name = "txtF8a"
		Me.txtF8a.Size = New System.Drawing.Size(15, 18)
		Me.txtF8a.TabIndex = 1
		Me.txtF8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF8
		'
		Me.txtF8.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF8.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF8.Location = New System.Drawing.Point(0, 0)
		Me.txtF8.Name = "txtF8"
		Me.txtF8.Size = New System.Drawing.Size(15, 18)
		Me.txtF8.TabIndex = 0
		Me.txtF8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'pnlF10
		'
		Me.pnlF10.BackColor = System.Drawing.Color.Transparent
		Me.pnlF10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF10.Controls.Add(Me.txtF12)
		Me.pnlF10.Controls.Add(Me.txtF10s)
		Me.pnlF10.Controls.Add(Me.txtF11)
		Me.pnlF10.Controls.Add(Me.txtF10)
		Me.pnlF10.Location = New System.Drawing.Point(328, 20)
		Me.pnlF10.Name = "pnlF10"
		Me.pnlF10.Size = New System.Drawing.Size(49, 42)
		Me.pnlF10.TabIndex = 9
		'
		'txtF12
		'
		Me.txtF12.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF12.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF12.Location = New System.Drawing.Point(30, 0)
		Me.txtF12.Name = "txtF12"
		Me.txtF12.Size = New System.Drawing.Size(15, 18)
		Me.txtF12.TabIndex = 3
		Me.txtF12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF10s
		'
		Me.txtF10s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF10s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF10s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF10s.Location = New System.Drawing.Point(0, 17)
		Me.txtF10s.Name = "txtF10s"
		Me.txtF10s.Size = New System.Drawing.Size(45, 20)
		Me.txtF10s.TabIndex = 2
		Me.txtF10s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF11
		'
		Me.txtF11.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF11.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF11.Location = New System.Drawing.Point(15, 0)
		Me.txtF11.Name = "txtF11"
		Me.txtF11.Size = New System.Drawing.Size(15, 18)
		Me.txtF11.TabIndex = 1
		Me.txtF11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF10
		'
		Me.txtF10.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF10.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF10.Location = New System.Drawing.Point(0, 0)
		Me.txtF10.Name = "txtF10"
		Me.txtF10.Size = New System.Drawing.Size(15, 18)
		Me.txtF10.TabIndex = 0
		Me.txtF10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblF10
		'
		Me.lblF10.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF10.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF10.Location = New System.Drawing.Point(328, 4)
		Me.lblF10.Name = "lblF10"
		Me.lblF10.Size = New System.Drawing.Size(47, 16)
		Me.lblF10.TabIndex = 25
		Me.lblF10.Text = "10"
		Me.lblF10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pnlF9
		'
		Me.pnlF9.BackColor = System.Drawing.Color.Transparent
		Me.pnlF9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF9.Controls.Add(Me.txtF9s)
		Me.pnlF9.Controls.Add(Me.txtF9a)
		Me.pnlF9.Controls.Add(Me.txtF9)
		Me.pnlF9.Location = New System.Drawing.Point(292, 20)
		Me.pnlF9.Name = "pnlF9"
		Me.pnlF9.Size = New System.Drawing.Size(34, 42)
		Me.pnlF9.TabIndex = 8
		'
		'txtF9s
		'
		Me.txtF9s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF9s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF9s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF9s.Location = New System.Drawing.Point(0, 17)
		Me.txtF9s.Name = "txtF9s"
		Me.txtF9s.Size = New System.Drawing.Size(30, 20)
		Me.txtF9s.TabIndex = 2
		Me.txtF9s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF9a
		'
		Me.txtF9a.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF9a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF9a.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF9a.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF9a.Location = New System.Drawing.Point(15, 0)
		Me.txtF9a.Name = "txtF9a"
		Me.txtF9a.Size = New System.Drawing.Size(15, 18)
		Me.txtF9a.TabIndex = 1
		Me.txtF9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF9
		'
		Me.txtF9.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF9.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF9.Location = New System.Drawing.Point(0, 0)
		Me.txtF9.Name = "txtF9"
		Me.txtF9.Size = New System.Drawing.Size(15, 18)
		Me.txtF9.TabIndex = 0
		Me.txtF9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblF2
		'
		Me.lblF2.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF2.Location = New System.Drawing.Point(40, 4)
		Me.lblF2.Name = "lblF2"
		Me.lblF2.Size = New System.Drawing.Size(32, 16)
		Me.lblF2.TabIndex = 9
		Me.lblF2.Text = "2"
		Me.lblF2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblF8
		'
		Me.lblF8.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF8.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF8.Location = New System.Drawing.Point(257, 4)
		Me.lblF8.Name = "lblF8"
		Me.lblF8.Size = New System.Drawing.Size(32, 16)
		Me.lblF8.TabIndex = 21
		Me.lblF8.Text = "8"
		Me.lblF8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblF3
		'
		Me.lblF3.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF3.Location = New System.Drawing.Point(76, 4)
		Me.lblF3.Name = "lblF3"
		Me.lblF3.Size = New System.Drawing.Size(32, 16)
		Me.lblF3.TabIndex = 11
		Me.lblF3.Text = "3"
		Me.lblF3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblF1
		'
		Me.lblF1.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF1.Location = New System.Drawing.Point(4, 4)
		Me.lblF1.Name = "lblF1"
		Me.lblF1.Size = New System.Drawing.Size(32, 16)
		Me.lblF1.TabIndex = 7
		Me.lblF1.Text = "1"
		Me.lblF1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblF7
		'
		Me.lblF7.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF7.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF7.Location = New System.Drawing.Point(220, 4)
		Me.lblF7.Name = "lblF7"
		Me.lblF7.Size = New System.Drawing.Size(32, 16)
		Me.lblF7.TabIndex = 19
		Me.lblF7.Text = "7"
		Me.lblF7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pnlF7
		'
		Me.pnlF7.BackColor = System.Drawing.Color.Transparent
		Me.pnlF7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF7.Controls.Add(Me.txtF7s)
		Me.pnlF7.Controls.Add(Me.txtF7a)
		Me.pnlF7.Controls.Add(Me.txtF7)
		Me.pnlF7.Location = New System.Drawing.Point(220, 20)
		Me.pnlF7.Name = "pnlF7"
		Me.pnlF7.Size = New System.Drawing.Size(34, 42)
		Me.pnlF7.TabIndex = 6
		'
		'txtF7s
		'
		Me.txtF7s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF7s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF7s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF7s.Location = New System.Drawing.Point(0, 17)
		Me.txtF7s.Name = "txtF7s"
		Me.txtF7s.Size = New System.Drawing.Size(30, 20)
		Me.txtF7s.TabIndex = 2
		Me.txtF7s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF7a
		'
		Me.txtF7a.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF7a.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF7a.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF7a.Location = New System.Drawing.Point(15, 0)
		Me.txtF7a.Name = "txtF7a"
		Me.txtF7a.Size = New System.Drawing.Size(15, 18)
		Me.txtF7a.TabIndex = 1
		Me.txtF7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF7
		'
		Me.txtF7.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF7.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF7.Location = New System.Drawing.Point(0, 0)
		Me.txtF7.Name = "txtF7"
		Me.txtF7.Size = New System.Drawing.Size(15, 18)
		Me.txtF7.TabIndex = 0
		Me.txtF7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'pnlF3
		'
		Me.pnlF3.BackColor = System.Drawing.Color.Transparent
		Me.pnlF3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF3.Controls.Add(Me.txtF3s)
		Me.pnlF3.Controls.Add(Me.txtF3a)
		Me.pnlF3.Controls.Add(Me.txtF3)
		Me.pnlF3.Location = New System.Drawing.Point(76, 20)
		Me.pnlF3.Name = "pnlF3"
		Me.pnlF3.Size = New System.Drawing.Size(34, 42)
		Me.pnlF3.TabIndex = 2
		'
		'txtF3s
		'
		Me.txtF3s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF3s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF3s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF3s.Location = New System.Drawing.Point(0, 17)
		Me.txtF3s.Name = "txtF3s"
		Me.txtF3s.Size = New System.Drawing.Size(30, 20)
		Me.txtF3s.TabIndex = 2
		Me.txtF3s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF3a
		'
		Me.txtF3a.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF3a.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF3a.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF3a.Location = New System.Drawing.Point(15, 0)
		Me.txtF3a.Name = "txtF3a"
		Me.txtF3a.Size = New System.Drawing.Size(15, 18)
		Me.txtF3a.TabIndex = 1
		Me.txtF3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF3
		'
		Me.txtF3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF3.Location = New System.Drawing.Point(0, 0)
		Me.txtF3.Name = "txtF3"
		Me.txtF3.Size = New System.Drawing.Size(15, 18)
		Me.txtF3.TabIndex = 0
		Me.txtF3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'pnlF1
		'
		Me.pnlF1.BackColor = System.Drawing.Color.Transparent
		Me.pnlF1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF1.Controls.Add(Me.txtF1s)
		Me.pnlF1.Controls.Add(Me.txtF1a)
		Me.pnlF1.Controls.Add(Me.txtF1)
		Me.pnlF1.Location = New System.Drawing.Point(4, 20)
		Me.pnlF1.Name = "pnlF1"
		Me.pnlF1.Size = New System.Drawing.Size(34, 42)
		Me.pnlF1.TabIndex = 0
		'
		'txtF1s
		'
		Me.txtF1s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF1s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF1s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF1s.Location = New System.Drawing.Point(0, 17)
		Me.txtF1s.Name = "txtF1s"
		Me.txtF1s.Size = New System.Drawing.Size(30, 20)
		Me.txtF1s.TabIndex = 2
		Me.txtF1s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF1a
		'
		Me.txtF1a.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF1a.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF1a.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF1a.Location = New System.Drawing.Point(15, 0)
		Me.txtF1a.Name = "txtF1a"
		Me.txtF1a.Size = New System.Drawing.Size(15, 18)
		Me.txtF1a.TabIndex = 1
		Me.txtF1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF1
		'
		Me.txtF1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF1.Location = New System.Drawing.Point(0, 0)
		Me.txtF1.Name = "txtF1"
		Me.txtF1.Size = New System.Drawing.Size(15, 18)
		Me.txtF1.TabIndex = 0
		Me.txtF1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblF6
		'
		Me.lblF6.BackColor = System.Drawing.Color.Gainsboro
		Me.lblF6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblF6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblF6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblF6.Location = New System.Drawing.Point(184, 4)
		Me.lblF6.Name = "lblF6"
		Me.lblF6.Size = New System.Drawing.Size(32, 16)
		Me.lblF6.TabIndex = 17
		Me.lblF6.Text = "6"
		Me.lblF6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pnlF6
		'
		Me.pnlF6.BackColor = System.Drawing.Color.Transparent
		Me.pnlF6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlF6.Controls.Add(Me.txtF6s)
		Me.pnlF6.Controls.Add(Me.txtF6a)
		Me.pnlF6.Controls.Add(Me.txtF6)
		Me.pnlF6.Location = New System.Drawing.Point(184, 20)
		Me.pnlF6.Name = "pnlF6"
		Me.pnlF6.Size = New System.Drawing.Size(34, 42)
		Me.pnlF6.TabIndex = 5
		'
		'txtF6s
		'
		Me.txtF6s.BackColor = System.Drawing.Color.Gainsboro
		Me.txtF6s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF6s.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF6s.Location = New System.Drawing.Point(0, 17)
		Me.txtF6s.Name = "txtF6s"
		Me.txtF6s.Size = New System.Drawing.Size(30, 20)
		Me.txtF6s.TabIndex = 2
		Me.txtF6s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF6a
		'
		Me.txtF6a.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF6a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF6a.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF6a.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF6a.Location = New System.Drawing.Point(15, 0)
		Me.txtF6a.Name = "txtF6a"
		Me.txtF6a.Size = New System.Drawing.Size(15, 18)
		Me.txtF6a.TabIndex = 1
		Me.txtF6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtF6
		'
		Me.txtF6.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtF6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtF6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtF6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtF6.Location = New System.Drawing.Point(0, 0)
		Me.txtF6.Name = "txtF6"
		Me.txtF6.Size = New System.Drawing.Size(15, 18)
		Me.txtF6.TabIndex = 0
		Me.txtF6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'imgPin
		'
		Me.imgPin.ImageStream = CType(resources.GetObject("imgPin.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.imgPin.TransparentColor = System.Drawing.Color.Transparent
		Me.imgPin.Images.SetKeyName(0, "")
		Me.imgPin.Images.SetKeyName(1, "")
		'
		'cmPopup
		'
		Me.cmPopup.Name = "cmPopup"
		Me.cmPopup.Size = New System.Drawing.Size(61, 4)
		'
		'chkShowMax
		'
		Me.chkShowMax.AutoSize = True
		Me.chkShowMax.Location = New System.Drawing.Point(215, 48)
		Me.chkShowMax.Name = "chkShowMax"
		Me.chkShowMax.Size = New System.Drawing.Size(121, 17)
		Me.chkShowMax.TabIndex = 5
		Me.chkShowMax.Text = "Show Max Score"
		Me.chkShowMax.UseVisualStyleBackColor = True
		Me.chkShowMax.Visible = False
		'
		'frmExtendedPlus
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.Silver
		Me.ClientSize = New System.Drawing.Size(379, 488)
		Me.Controls.Add(Me.Panel20)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(-1, 6)
		Me.Name = "frmExtendedPlus"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Extended Plus"
		Me.Panel20.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		Me.Panel10.ResumeLayout(False)
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.Panel5.ResumeLayout(False)
		Me.Panel5.PerformLayout()
		Me.pnlBallSelector.ResumeLayout(False)
		Me.pnlBallSelector.PerformLayout()
		Me.TabPage2.ResumeLayout(False)
		Me.TabPage2.PerformLayout()
		Me.pnlFeetPt.ResumeLayout(False)
		Me.pnlFeetPt.PerformLayout()
		CType(Me.tbfeet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFeet, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlAimPt.ResumeLayout(False)
		Me.pnlAimPt.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		CType(Me.tbAimPoint, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAim, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel21.ResumeLayout(False)
		Me.Panel21.PerformLayout()
		Me.gbBallSpeed.ResumeLayout(False)
		Me.gbBallSpeed.PerformLayout()
		CType(Me.picSplit, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlPinDeck.ResumeLayout(False)
		CType(Me.picPinDown, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picPinUp, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPin7, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlAdvanced.ResumeLayout(False)
		Me.pnlF2.ResumeLayout(False)
		Me.pnlF5.ResumeLayout(False)
		Me.pnlF4.ResumeLayout(False)
		Me.pnlF8.ResumeLayout(False)
		Me.pnlF10.ResumeLayout(False)
		Me.pnlF9.ResumeLayout(False)
		Me.pnlF7.ResumeLayout(False)
		Me.pnlF3.ResumeLayout(False)
		Me.pnlF1.ResumeLayout(False)
		Me.pnlF6.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
