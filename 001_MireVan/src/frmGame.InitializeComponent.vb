Option Strict Off
Option Explicit On 

Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmGame))
        Me.XpGradientPanel2 = New SteepValley.Windows.Forms.XPGradientPanel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.pnlPerc = New System.Windows.Forms.Panel()
        Me.lbl10Perc = New System.Windows.Forms.Label()
        Me.lbl9Perc = New System.Windows.Forms.Label()
        Me.lbl8Perc = New System.Windows.Forms.Label()
        Me.lbl7Perc = New System.Windows.Forms.Label()
        Me.lbl6Perc = New System.Windows.Forms.Label()
        Me.lbl5Perc = New System.Windows.Forms.Label()
        Me.lbl4Perc = New System.Windows.Forms.Label()
        Me.lbl3Perc = New System.Windows.Forms.Label()
        Me.lbl2Perc = New System.Windows.Forms.Label()
        Me.lbl1Perc = New System.Windows.Forms.Label()
        Me.pnlAdvanced = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtF2s = New System.Windows.Forms.TextBox()
        Me.txtF2a = New System.Windows.Forms.TextBox()
        Me.txtF2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtF5s = New System.Windows.Forms.TextBox()
        Me.txtF5a = New System.Windows.Forms.TextBox()
        Me.txtF5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtF4s = New System.Windows.Forms.TextBox()
        Me.txtF4a = New System.Windows.Forms.TextBox()
        Me.txtF4 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtF8s = New System.Windows.Forms.TextBox()
        Me.txtF8a = New System.Windows.Forms.TextBox()
        Me.txtF8 = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.txtF12 = New System.Windows.Forms.TextBox()
        Me.txtF10s = New System.Windows.Forms.TextBox()
        Me.txtF11 = New System.Windows.Forms.TextBox()
        Me.txtF10 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtF9s = New System.Windows.Forms.TextBox()
        Me.txtF9a = New System.Windows.Forms.TextBox()
        Me.txtF9 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtF7s = New System.Windows.Forms.TextBox()
        Me.txtF7a = New System.Windows.Forms.TextBox()
        Me.txtF7 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtF3s = New System.Windows.Forms.TextBox()
        Me.txtF3a = New System.Windows.Forms.TextBox()
        Me.txtF3 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtF1s = New System.Windows.Forms.TextBox()
        Me.txtF1a = New System.Windows.Forms.TextBox()
        Me.txtF1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txtF6s = New System.Windows.Forms.TextBox()
        Me.txtF6a = New System.Windows.Forms.TextBox()
        Me.txtF6 = New System.Windows.Forms.TextBox()
        Me.pnlExtended = New System.Windows.Forms.Panel()
        Me.txtEventID = New System.Windows.Forms.TextBox()
        Me.txtGameID = New System.Windows.Forms.TextBox()
        Me.pnlF10 = New System.Windows.Forms.Panel()
        Me.txtF10PC = New System.Windows.Forms.TextBox()
        Me.lbl1x10 = New System.Windows.Forms.Label()
        Me.lbl3x10 = New System.Windows.Forms.Label()
        Me.lbl2x10 = New System.Windows.Forms.Label()
        Me.lbl5x10 = New System.Windows.Forms.Label()
        Me.lbl6x10 = New System.Windows.Forms.Label()
        Me.lbl4x10 = New System.Windows.Forms.Label()
        Me.lbl10x10 = New System.Windows.Forms.Label()
        Me.lbl8x10 = New System.Windows.Forms.Label()
        Me.lbl7x10 = New System.Windows.Forms.Label()
        Me.lbl9x10 = New System.Windows.Forms.Label()
        Me.pnlF9 = New System.Windows.Forms.Panel()
        Me.txtF9PC = New System.Windows.Forms.TextBox()
        Me.lbl1x9 = New System.Windows.Forms.Label()
        Me.lbl3x9 = New System.Windows.Forms.Label()
        Me.lbl2x9 = New System.Windows.Forms.Label()
        Me.lbl5x9 = New System.Windows.Forms.Label()
        Me.lbl6x9 = New System.Windows.Forms.Label()
        Me.lbl4x9 = New System.Windows.Forms.Label()
        Me.lbl10x9 = New System.Windows.Forms.Label()
        Me.lbl8x9 = New System.Windows.Forms.Label()
        Me.lbl7x9 = New System.Windows.Forms.Label()
        Me.lbl9x9 = New System.Windows.Forms.Label()
        Me.pnlF8 = New System.Windows.Forms.Panel()
        Me.txtF8PC = New System.Windows.Forms.TextBox()
        Me.lbl1x8 = New System.Windows.Forms.Label()
        Me.lbl3x8 = New System.Windows.Forms.Label()
        Me.lbl2x8 = New System.Windows.Forms.Label()
        Me.lbl5x8 = New System.Windows.Forms.Label()
        Me.lbl6x8 = New System.Windows.Forms.Label()
        Me.lbl4x8 = New System.Windows.Forms.Label()
        Me.lbl10x8 = New System.Windows.Forms.Label()
        Me.lbl8x8 = New System.Windows.Forms.Label()
        Me.lbl7x8 = New System.Windows.Forms.Label()
        Me.lbl9x8 = New System.Windows.Forms.Label()
        Me.pnlF7 = New System.Windows.Forms.Panel()
        Me.txtF7PC = New System.Windows.Forms.TextBox()
        Me.lbl1x7 = New System.Windows.Forms.Label()
        Me.lbl3x7 = New System.Windows.Forms.Label()
        Me.lbl2x7 = New System.Windows.Forms.Label()
        Me.lbl5x7 = New System.Windows.Forms.Label()
        Me.lbl6x7 = New System.Windows.Forms.Label()
        Me.lbl4x7 = New System.Windows.Forms.Label()
        Me.lbl10x7 = New System.Windows.Forms.Label()
        Me.lbl8x7 = New System.Windows.Forms.Label()
        Me.lbl7x7 = New System.Windows.Forms.Label()
        Me.lbl9x7 = New System.Windows.Forms.Label()
        Me.pnlF6 = New System.Windows.Forms.Panel()
        Me.txtF6PC = New System.Windows.Forms.TextBox()
        Me.lbl1x6 = New System.Windows.Forms.Label()
        Me.lbl3x6 = New System.Windows.Forms.Label()
        Me.lbl2x6 = New System.Windows.Forms.Label()
        Me.lbl5x6 = New System.Windows.Forms.Label()
        Me.lbl6x6 = New System.Windows.Forms.Label()
        Me.lbl4x6 = New System.Windows.Forms.Label()
        Me.lbl10x6 = New System.Windows.Forms.Label()
        Me.lbl8x6 = New System.Windows.Forms.Label()
        Me.lbl7x6 = New System.Windows.Forms.Label()
        Me.lbl9x6 = New System.Windows.Forms.Label()
        Me.pnlF5 = New System.Windows.Forms.Panel()
        Me.txtF5PC = New System.Windows.Forms.TextBox()
        Me.lbl1x5 = New System.Windows.Forms.Label()
        Me.lbl3x5 = New System.Windows.Forms.Label()
        Me.lbl2x5 = New System.Windows.Forms.Label()
        Me.lbl5x5 = New System.Windows.Forms.Label()
        Me.lbl6x5 = New System.Windows.Forms.Label()
        Me.lbl4x5 = New System.Windows.Forms.Label()
        Me.lbl10x5 = New System.Windows.Forms.Label()
        Me.lbl8x5 = New System.Windows.Forms.Label()
        Me.lbl7x5 = New System.Windows.Forms.Label()
        Me.lbl9x5 = New System.Windows.Forms.Label()
        Me.pnlF4 = New System.Windows.Forms.Panel()
        Me.txtF4PC = New System.Windows.Forms.TextBox()
        Me.lbl1x4 = New System.Windows.Forms.Label()
        Me.lbl3x4 = New System.Windows.Forms.Label()
        Me.lbl2x4 = New System.Windows.Forms.Label()
        Me.lbl5x4 = New System.Windows.Forms.Label()
        Me.lbl6x4 = New System.Windows.Forms.Label()
        Me.lbl4x4 = New System.Windows.Forms.Label()
        Me.lbl10x4 = New System.Windows.Forms.Label()
        Me.lbl8x4 = New System.Windows.Forms.Label()
        Me.lbl7x4 = New System.Windows.Forms.Label()
        Me.lbl9x4 = New System.Windows.Forms.Label()
        Me.pnlF3 = New System.Windows.Forms.Panel()
        Me.txtF3PC = New System.Windows.Forms.TextBox()
        Me.lbl1x3 = New System.Windows.Forms.Label()
        Me.lbl3x3 = New System.Windows.Forms.Label()
        Me.lbl2x3 = New System.Windows.Forms.Label()
        Me.lbl5x3 = New System.Windows.Forms.Label()
        Me.lbl6x3 = New System.Windows.Forms.Label()
        Me.lbl4x3 = New System.Windows.Forms.Label()
        Me.lbl10x3 = New System.Windows.Forms.Label()
        Me.lbl8x3 = New System.Windows.Forms.Label()
        Me.lbl7x3 = New System.Windows.Forms.Label()
        Me.lbl9x3 = New System.Windows.Forms.Label()
        Me.pnlF2 = New System.Windows.Forms.Panel()
        Me.txtF2PC = New System.Windows.Forms.TextBox()
        Me.lbl1x2 = New System.Windows.Forms.Label()
        Me.lbl3x2 = New System.Windows.Forms.Label()
        Me.lbl2x2 = New System.Windows.Forms.Label()
        Me.lbl5x2 = New System.Windows.Forms.Label()
        Me.lbl6x2 = New System.Windows.Forms.Label()
        Me.lbl4x2 = New System.Windows.Forms.Label()
        Me.lbl10x2 = New System.Windows.Forms.Label()
        Me.lbl8x2 = New System.Windows.Forms.Label()
        Me.lbl7x2 = New System.Windows.Forms.Label()
        Me.lbl9x2 = New System.Windows.Forms.Label()
        Me.pnlF1 = New System.Windows.Forms.Panel()
        Me.lbl1x1 = New System.Windows.Forms.Label()
        Me.lbl3x1 = New System.Windows.Forms.Label()
        Me.lbl2x1 = New System.Windows.Forms.Label()
        Me.lbl5x1 = New System.Windows.Forms.Label()
        Me.lbl6x1 = New System.Windows.Forms.Label()
        Me.lbl4x1 = New System.Windows.Forms.Label()
        Me.lbl10x1 = New System.Windows.Forms.Label()
        Me.lbl8x1 = New System.Windows.Forms.Label()
        Me.lbl7x1 = New System.Windows.Forms.Label()
        Me.lbl9x1 = New System.Windows.Forms.Label()
        Me.txtF1PC = New System.Windows.Forms.TextBox()
        Me.txtScore = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rb3 = New System.Windows.Forms.RadioButton()
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.lblGameNo = New System.Windows.Forms.Label()
        Me.XpGradientPanel2.SuspendLayout()
        Me.pnlPerc.SuspendLayout()
        Me.pnlAdvanced.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.pnlExtended.SuspendLayout()
        Me.pnlF10.SuspendLayout()
        Me.pnlF9.SuspendLayout()
        Me.pnlF8.SuspendLayout()
        Me.pnlF7.SuspendLayout()
        Me.pnlF6.SuspendLayout()
        Me.pnlF5.SuspendLayout()
        Me.pnlF4.SuspendLayout()
        Me.pnlF3.SuspendLayout()
        Me.pnlF2.SuspendLayout()
        Me.pnlF1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpGradientPanel2
        '
        Me.XpGradientPanel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XpGradientPanel2.Controls.Add(Me.btnPrint)
        Me.XpGradientPanel2.Controls.Add(Me.pnlPerc)
        Me.XpGradientPanel2.Controls.Add(Me.pnlAdvanced)
        Me.XpGradientPanel2.Controls.Add(Me.pnlExtended)
        Me.XpGradientPanel2.Controls.Add(Me.txtScore)
        Me.XpGradientPanel2.Controls.Add(Me.Label4)
        Me.XpGradientPanel2.Controls.Add(Me.rb3)
        Me.XpGradientPanel2.Controls.Add(Me.rb2)
        Me.XpGradientPanel2.Controls.Add(Me.rb1)
        Me.XpGradientPanel2.Controls.Add(Me.lblGameNo)
        Me.XpGradientPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.XpGradientPanel2.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel2.Name = "XpGradientPanel2"
        Me.XpGradientPanel2.Size = New System.Drawing.Size(732, 124)
        Me.XpGradientPanel2.TabIndex = 1
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(56, 84)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(40, 36)
        Me.btnPrint.TabIndex = 33
        '
        'pnlPerc
        '
        Me.pnlPerc.BackColor = System.Drawing.Color.Transparent
        Me.pnlPerc.Controls.Add(Me.lbl10Perc)
        Me.pnlPerc.Controls.Add(Me.lbl9Perc)
        Me.pnlPerc.Controls.Add(Me.lbl8Perc)
        Me.pnlPerc.Controls.Add(Me.lbl7Perc)
        Me.pnlPerc.Controls.Add(Me.lbl6Perc)
        Me.pnlPerc.Controls.Add(Me.lbl5Perc)
        Me.pnlPerc.Controls.Add(Me.lbl4Perc)
        Me.pnlPerc.Controls.Add(Me.lbl3Perc)
        Me.pnlPerc.Controls.Add(Me.lbl2Perc)
        Me.pnlPerc.Controls.Add(Me.lbl1Perc)
        Me.pnlPerc.Location = New System.Drawing.Point(644, 0)
        Me.pnlPerc.Name = "pnlPerc"
        Me.pnlPerc.Size = New System.Drawing.Size(84, 120)
        Me.pnlPerc.TabIndex = 32
        Me.pnlPerc.Visible = False
        '
        'lbl10Perc
        '
        Me.lbl10Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl10Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10Perc.Location = New System.Drawing.Point(4, 107)
        Me.lbl10Perc.Name = "lbl10Perc"
        Me.lbl10Perc.Size = New System.Drawing.Size(76, 13)
        Me.lbl10Perc.TabIndex = 11
        Me.lbl10Perc.Text = "Pin 10:  0.0%"
        Me.lbl10Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9Perc
        '
        Me.lbl9Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl9Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9Perc.Location = New System.Drawing.Point(4, 96)
        Me.lbl9Perc.Name = "lbl9Perc"
        Me.lbl9Perc.Size = New System.Drawing.Size(76, 12)
        Me.lbl9Perc.TabIndex = 10
        Me.lbl9Perc.Text = "Pin 9:  0.0%"
        Me.lbl9Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8Perc
        '
        Me.lbl8Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl8Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8Perc.Location = New System.Drawing.Point(4, 84)
        Me.lbl8Perc.Name = "lbl8Perc"
        Me.lbl8Perc.Size = New System.Drawing.Size(76, 13)
        Me.lbl8Perc.TabIndex = 9
        Me.lbl8Perc.Text = "Pin 8:  0.0%"
        Me.lbl8Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7Perc
        '
        Me.lbl7Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl7Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7Perc.Location = New System.Drawing.Point(4, 72)
        Me.lbl7Perc.Name = "lbl7Perc"
        Me.lbl7Perc.Size = New System.Drawing.Size(76, 12)
        Me.lbl7Perc.TabIndex = 8
        Me.lbl7Perc.Text = "Pin 7:  0.0%"
        Me.lbl7Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6Perc
        '
        Me.lbl6Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6Perc.Location = New System.Drawing.Point(4, 60)
        Me.lbl6Perc.Name = "lbl6Perc"
        Me.lbl6Perc.Size = New System.Drawing.Size(76, 13)
        Me.lbl6Perc.TabIndex = 7
        Me.lbl6Perc.Text = "Pin 6:  0.0%"
        Me.lbl6Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5Perc
        '
        Me.lbl5Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5Perc.Location = New System.Drawing.Point(4, 48)
        Me.lbl5Perc.Name = "lbl5Perc"
        Me.lbl5Perc.Size = New System.Drawing.Size(76, 12)
        Me.lbl5Perc.TabIndex = 6
        Me.lbl5Perc.Text = "Pin 5:  0.0%"
        Me.lbl5Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4Perc
        '
        Me.lbl4Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4Perc.Location = New System.Drawing.Point(4, 36)
        Me.lbl4Perc.Name = "lbl4Perc"
        Me.lbl4Perc.Size = New System.Drawing.Size(76, 13)
        Me.lbl4Perc.TabIndex = 5
        Me.lbl4Perc.Text = "Pin 4:  0.0%"
        Me.lbl4Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3Perc
        '
        Me.lbl3Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3Perc.Location = New System.Drawing.Point(4, 24)
        Me.lbl3Perc.Name = "lbl3Perc"
        Me.lbl3Perc.Size = New System.Drawing.Size(76, 12)
        Me.lbl3Perc.TabIndex = 4
        Me.lbl3Perc.Text = "Pin 3:  0.0%"
        Me.lbl3Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2Perc
        '
        Me.lbl2Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2Perc.Location = New System.Drawing.Point(4, 12)
        Me.lbl2Perc.Name = "lbl2Perc"
        Me.lbl2Perc.Size = New System.Drawing.Size(76, 13)
        Me.lbl2Perc.TabIndex = 3
        Me.lbl2Perc.Text = "Pin 2:  0.0%"
        Me.lbl2Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1Perc
        '
        Me.lbl1Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1Perc.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1Perc.Location = New System.Drawing.Point(4, 0)
        Me.lbl1Perc.Name = "lbl1Perc"
        Me.lbl1Perc.Size = New System.Drawing.Size(76, 12)
        Me.lbl1Perc.TabIndex = 1
        Me.lbl1Perc.Text = "Pin 1:  0.0%"
        Me.lbl1Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAdvanced
        '
        Me.pnlAdvanced.BackColor = System.Drawing.Color.Transparent
        Me.pnlAdvanced.Controls.Add(Me.Panel3)
        Me.pnlAdvanced.Controls.Add(Me.Label9)
        Me.pnlAdvanced.Controls.Add(Me.Panel6)
        Me.pnlAdvanced.Controls.Add(Me.Label8)
        Me.pnlAdvanced.Controls.Add(Me.Panel5)
        Me.pnlAdvanced.Controls.Add(Me.Label13)
        Me.pnlAdvanced.Controls.Add(Me.Panel9)
        Me.pnlAdvanced.Controls.Add(Me.Panel11)
        Me.pnlAdvanced.Controls.Add(Me.Label14)
        Me.pnlAdvanced.Controls.Add(Me.Panel10)
        Me.pnlAdvanced.Controls.Add(Me.Label6)
        Me.pnlAdvanced.Controls.Add(Me.Label12)
        Me.pnlAdvanced.Controls.Add(Me.Label7)
        Me.pnlAdvanced.Controls.Add(Me.Label5)
        Me.pnlAdvanced.Controls.Add(Me.Label11)
        Me.pnlAdvanced.Controls.Add(Me.Panel8)
        Me.pnlAdvanced.Controls.Add(Me.Panel4)
        Me.pnlAdvanced.Controls.Add(Me.Panel2)
        Me.pnlAdvanced.Controls.Add(Me.Label10)
        Me.pnlAdvanced.Controls.Add(Me.Panel7)
        Me.pnlAdvanced.Location = New System.Drawing.Point(96, 0)
        Me.pnlAdvanced.Name = "pnlAdvanced"
        Me.pnlAdvanced.Size = New System.Drawing.Size(548, 68)
        Me.pnlAdvanced.TabIndex = 31
        Me.pnlAdvanced.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.txtF2s)
        Me.Panel3.Controls.Add(Me.txtF2a)
        Me.Panel3.Controls.Add(Me.txtF2)
        Me.Panel3.Location = New System.Drawing.Point(56, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(52, 44)
        Me.Panel3.TabIndex = 1
        '
        'txtF2s
        '
        Me.txtF2s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF2s.Location = New System.Drawing.Point(0, 20)
        Me.txtF2s.Name = "txtF2s"
        Me.txtF2s.ReadOnly = True
        Me.txtF2s.Size = New System.Drawing.Size(48, 21)
        Me.txtF2s.TabIndex = 2
        Me.txtF2s.TabStop = False
        Me.txtF2s.Text = ""
        Me.txtF2s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF2a
        '
        Me.txtF2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF2a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF2a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF2a.Location = New System.Drawing.Point(24, 0)
        Me.txtF2a.MaxLength = 1
        Me.txtF2a.Name = "txtF2a"
        Me.txtF2a.Size = New System.Drawing.Size(24, 21)
        Me.txtF2a.TabIndex = 1
        Me.txtF2a.Text = ""
        Me.txtF2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF2
        '
        Me.txtF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF2.Location = New System.Drawing.Point(0, 0)
        Me.txtF2.MaxLength = 1
        Me.txtF2.Name = "txtF2"
        Me.txtF2.Size = New System.Drawing.Size(24, 21)
        Me.txtF2.TabIndex = 0
        Me.txtF2.Text = ""
        Me.txtF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(212, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 16)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "5"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.txtF5s)
        Me.Panel6.Controls.Add(Me.txtF5a)
        Me.Panel6.Controls.Add(Me.txtF5)
        Me.Panel6.Location = New System.Drawing.Point(212, 20)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(52, 44)
        Me.Panel6.TabIndex = 4
        '
        'txtF5s
        '
        Me.txtF5s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF5s.Location = New System.Drawing.Point(0, 20)
        Me.txtF5s.Name = "txtF5s"
        Me.txtF5s.ReadOnly = True
        Me.txtF5s.Size = New System.Drawing.Size(48, 21)
        Me.txtF5s.TabIndex = 2
        Me.txtF5s.TabStop = False
        Me.txtF5s.Text = ""
        Me.txtF5s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF5a
        '
        Me.txtF5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF5a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF5a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF5a.Location = New System.Drawing.Point(24, 0)
        Me.txtF5a.MaxLength = 1
        Me.txtF5a.Name = "txtF5a"
        Me.txtF5a.Size = New System.Drawing.Size(24, 21)
        Me.txtF5a.TabIndex = 1
        Me.txtF5a.Text = ""
        Me.txtF5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF5
        '
        Me.txtF5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF5.Location = New System.Drawing.Point(0, 0)
        Me.txtF5.MaxLength = 1
        Me.txtF5.Name = "txtF5"
        Me.txtF5.Size = New System.Drawing.Size(24, 21)
        Me.txtF5.TabIndex = 0
        Me.txtF5.Text = ""
        Me.txtF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(160, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 16)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.txtF4s)
        Me.Panel5.Controls.Add(Me.txtF4a)
        Me.Panel5.Controls.Add(Me.txtF4)
        Me.Panel5.Location = New System.Drawing.Point(160, 20)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(52, 44)
        Me.Panel5.TabIndex = 3
        '
        'txtF4s
        '
        Me.txtF4s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF4s.Location = New System.Drawing.Point(0, 20)
        Me.txtF4s.Name = "txtF4s"
        Me.txtF4s.ReadOnly = True
        Me.txtF4s.Size = New System.Drawing.Size(48, 21)
        Me.txtF4s.TabIndex = 2
        Me.txtF4s.TabStop = False
        Me.txtF4s.Text = ""
        Me.txtF4s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF4a
        '
        Me.txtF4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF4a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF4a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF4a.Location = New System.Drawing.Point(24, 0)
        Me.txtF4a.MaxLength = 1
        Me.txtF4a.Name = "txtF4a"
        Me.txtF4a.Size = New System.Drawing.Size(24, 21)
        Me.txtF4a.TabIndex = 1
        Me.txtF4a.Text = ""
        Me.txtF4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF4
        '
        Me.txtF4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF4.Location = New System.Drawing.Point(0, 0)
        Me.txtF4.MaxLength = 1
        Me.txtF4.Name = "txtF4"
        Me.txtF4.Size = New System.Drawing.Size(24, 21)
        Me.txtF4.TabIndex = 0
        Me.txtF4.Text = ""
        Me.txtF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(420, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 16)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "9"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.txtF8s)
        Me.Panel9.Controls.Add(Me.txtF8a)
        Me.Panel9.Controls.Add(Me.txtF8)
        Me.Panel9.Location = New System.Drawing.Point(368, 20)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(52, 44)
        Me.Panel9.TabIndex = 7
        '
        'txtF8s
        '
        Me.txtF8s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF8s.Location = New System.Drawing.Point(0, 20)
        Me.txtF8s.Name = "txtF8s"
        Me.txtF8s.ReadOnly = True
        Me.txtF8s.Size = New System.Drawing.Size(48, 21)
        Me.txtF8s.TabIndex = 2
        Me.txtF8s.TabStop = False
        Me.txtF8s.Text = ""
        Me.txtF8s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF8a
        '
        Me.txtF8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF8a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF8a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF8a.Location = New System.Drawing.Point(24, 0)
        Me.txtF8a.MaxLength = 1
        Me.txtF8a.Name = "txtF8a"
        Me.txtF8a.Size = New System.Drawing.Size(24, 21)
        Me.txtF8a.TabIndex = 1
        Me.txtF8a.Text = ""
        Me.txtF8a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF8
        '
        Me.txtF8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF8.Location = New System.Drawing.Point(0, 0)
        Me.txtF8.MaxLength = 1
        Me.txtF8.Name = "txtF8"
        Me.txtF8.Size = New System.Drawing.Size(24, 21)
        Me.txtF8.TabIndex = 0
        Me.txtF8.Text = ""
        Me.txtF8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.txtF12)
        Me.Panel11.Controls.Add(Me.txtF10s)
        Me.Panel11.Controls.Add(Me.txtF11)
        Me.Panel11.Controls.Add(Me.txtF10)
        Me.Panel11.Location = New System.Drawing.Point(472, 20)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(76, 44)
        Me.Panel11.TabIndex = 9
        '
        'txtF12
        '
        Me.txtF12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF12.Location = New System.Drawing.Point(48, 0)
        Me.txtF12.MaxLength = 1
        Me.txtF12.Name = "txtF12"
        Me.txtF12.Size = New System.Drawing.Size(24, 21)
        Me.txtF12.TabIndex = 3
        Me.txtF12.Text = ""
        Me.txtF12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF10s
        '
        Me.txtF10s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF10s.Location = New System.Drawing.Point(0, 20)
        Me.txtF10s.Name = "txtF10s"
        Me.txtF10s.ReadOnly = True
        Me.txtF10s.Size = New System.Drawing.Size(72, 21)
        Me.txtF10s.TabIndex = 2
        Me.txtF10s.TabStop = False
        Me.txtF10s.Text = ""
        Me.txtF10s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF11
        '
        Me.txtF11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF11.Location = New System.Drawing.Point(24, 0)
        Me.txtF11.MaxLength = 1
        Me.txtF11.Name = "txtF11"
        Me.txtF11.Size = New System.Drawing.Size(24, 21)
        Me.txtF11.TabIndex = 1
        Me.txtF11.Text = ""
        Me.txtF11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF10
        '
        Me.txtF10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF10.Location = New System.Drawing.Point(0, 0)
        Me.txtF10.MaxLength = 1
        Me.txtF10.Name = "txtF10"
        Me.txtF10.Size = New System.Drawing.Size(24, 21)
        Me.txtF10.TabIndex = 0
        Me.txtF10.Text = ""
        Me.txtF10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(472, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 16)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "10"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.txtF9s)
        Me.Panel10.Controls.Add(Me.txtF9a)
        Me.Panel10.Controls.Add(Me.txtF9)
        Me.Panel10.Location = New System.Drawing.Point(420, 20)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(52, 44)
        Me.Panel10.TabIndex = 8
        '
        'txtF9s
        '
        Me.txtF9s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF9s.Location = New System.Drawing.Point(0, 20)
        Me.txtF9s.Name = "txtF9s"
        Me.txtF9s.ReadOnly = True
        Me.txtF9s.Size = New System.Drawing.Size(48, 21)
        Me.txtF9s.TabIndex = 2
        Me.txtF9s.TabStop = False
        Me.txtF9s.Text = ""
        Me.txtF9s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF9a
        '
        Me.txtF9a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF9a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF9a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF9a.Location = New System.Drawing.Point(24, 0)
        Me.txtF9a.MaxLength = 1
        Me.txtF9a.Name = "txtF9a"
        Me.txtF9a.Size = New System.Drawing.Size(24, 21)
        Me.txtF9a.TabIndex = 1
        Me.txtF9a.Text = ""
        Me.txtF9a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF9
        '
        Me.txtF9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF9.Location = New System.Drawing.Point(0, 0)
        Me.txtF9.MaxLength = 1
        Me.txtF9.Name = "txtF9"
        Me.txtF9.Size = New System.Drawing.Size(24, 21)
        Me.txtF9.TabIndex = 0
        Me.txtF9.Text = ""
        Me.txtF9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(56, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(368, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 16)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "8"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(108, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(4, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(316, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 16)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "7"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.txtF7s)
        Me.Panel8.Controls.Add(Me.txtF7a)
        Me.Panel8.Controls.Add(Me.txtF7)
        Me.Panel8.Location = New System.Drawing.Point(316, 20)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(52, 44)
        Me.Panel8.TabIndex = 6
        '
        'txtF7s
        '
        Me.txtF7s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF7s.Location = New System.Drawing.Point(0, 20)
        Me.txtF7s.Name = "txtF7s"
        Me.txtF7s.ReadOnly = True
        Me.txtF7s.Size = New System.Drawing.Size(48, 21)
        Me.txtF7s.TabIndex = 2
        Me.txtF7s.TabStop = False
        Me.txtF7s.Text = ""
        Me.txtF7s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF7a
        '
        Me.txtF7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF7a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF7a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF7a.Location = New System.Drawing.Point(24, 0)
        Me.txtF7a.MaxLength = 1
        Me.txtF7a.Name = "txtF7a"
        Me.txtF7a.Size = New System.Drawing.Size(24, 21)
        Me.txtF7a.TabIndex = 1
        Me.txtF7a.Text = ""
        Me.txtF7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF7
        '
        Me.txtF7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF7.Location = New System.Drawing.Point(0, 0)
        Me.txtF7.MaxLength = 1
        Me.txtF7.Name = "txtF7"
        Me.txtF7.Size = New System.Drawing.Size(24, 21)
        Me.txtF7.TabIndex = 0
        Me.txtF7.Text = ""
        Me.txtF7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.txtF3s)
        Me.Panel4.Controls.Add(Me.txtF3a)
        Me.Panel4.Controls.Add(Me.txtF3)
        Me.Panel4.Location = New System.Drawing.Point(108, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(52, 44)
        Me.Panel4.TabIndex = 2
        '
        'txtF3s
        '
        Me.txtF3s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF3s.Location = New System.Drawing.Point(0, 20)
        Me.txtF3s.Name = "txtF3s"
        Me.txtF3s.ReadOnly = True
        Me.txtF3s.Size = New System.Drawing.Size(48, 21)
        Me.txtF3s.TabIndex = 2
        Me.txtF3s.TabStop = False
        Me.txtF3s.Text = ""
        Me.txtF3s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF3a
        '
        Me.txtF3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF3a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF3a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF3a.Location = New System.Drawing.Point(24, 0)
        Me.txtF3a.MaxLength = 1
        Me.txtF3a.Name = "txtF3a"
        Me.txtF3a.Size = New System.Drawing.Size(24, 21)
        Me.txtF3a.TabIndex = 1
        Me.txtF3a.Text = ""
        Me.txtF3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF3
        '
        Me.txtF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF3.Location = New System.Drawing.Point(0, 0)
        Me.txtF3.MaxLength = 1
        Me.txtF3.Name = "txtF3"
        Me.txtF3.Size = New System.Drawing.Size(24, 21)
        Me.txtF3.TabIndex = 0
        Me.txtF3.Text = ""
        Me.txtF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.txtF1s)
        Me.Panel2.Controls.Add(Me.txtF1a)
        Me.Panel2.Controls.Add(Me.txtF1)
        Me.Panel2.Location = New System.Drawing.Point(4, 20)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(52, 44)
        Me.Panel2.TabIndex = 0
        '
        'txtF1s
        '
        Me.txtF1s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF1s.Location = New System.Drawing.Point(0, 20)
        Me.txtF1s.Name = "txtF1s"
        Me.txtF1s.ReadOnly = True
        Me.txtF1s.Size = New System.Drawing.Size(48, 21)
        Me.txtF1s.TabIndex = 2
        Me.txtF1s.TabStop = False
        Me.txtF1s.Text = ""
        Me.txtF1s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF1a
        '
        Me.txtF1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF1a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF1a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF1a.Location = New System.Drawing.Point(24, 0)
        Me.txtF1a.MaxLength = 1
        Me.txtF1a.Name = "txtF1a"
        Me.txtF1a.Size = New System.Drawing.Size(24, 21)
        Me.txtF1a.TabIndex = 1
        Me.txtF1a.Text = ""
        Me.txtF1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF1
        '
        Me.txtF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF1.Location = New System.Drawing.Point(0, 0)
        Me.txtF1.MaxLength = 1
        Me.txtF1.Name = "txtF1"
        Me.txtF1.Size = New System.Drawing.Size(24, 21)
        Me.txtF1.TabIndex = 0
        Me.txtF1.Text = ""
        Me.txtF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(264, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 16)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "6"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.txtF6s)
        Me.Panel7.Controls.Add(Me.txtF6a)
        Me.Panel7.Controls.Add(Me.txtF6)
        Me.Panel7.Location = New System.Drawing.Point(264, 20)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(52, 44)
        Me.Panel7.TabIndex = 5
        '
        'txtF6s
        '
        Me.txtF6s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF6s.Location = New System.Drawing.Point(0, 20)
        Me.txtF6s.Name = "txtF6s"
        Me.txtF6s.ReadOnly = True
        Me.txtF6s.Size = New System.Drawing.Size(48, 21)
        Me.txtF6s.TabIndex = 2
        Me.txtF6s.TabStop = False
        Me.txtF6s.Text = ""
        Me.txtF6s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF6a
        '
        Me.txtF6a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF6a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF6a.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF6a.Location = New System.Drawing.Point(24, 0)
        Me.txtF6a.MaxLength = 1
        Me.txtF6a.Name = "txtF6a"
        Me.txtF6a.Size = New System.Drawing.Size(24, 21)
        Me.txtF6a.TabIndex = 1
        Me.txtF6a.Text = ""
        Me.txtF6a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF6
        '
        Me.txtF6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtF6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.txtF6.Location = New System.Drawing.Point(0, 0)
        Me.txtF6.MaxLength = 1
        Me.txtF6.Name = "txtF6"
        Me.txtF6.Size = New System.Drawing.Size(24, 21)
        Me.txtF6.TabIndex = 0
        Me.txtF6.Text = ""
        Me.txtF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlExtended
        '
        Me.pnlExtended.BackColor = System.Drawing.Color.Transparent
        Me.pnlExtended.Controls.Add(Me.txtEventID)
        Me.pnlExtended.Controls.Add(Me.txtGameID)
        Me.pnlExtended.Controls.Add(Me.pnlF10)
        Me.pnlExtended.Controls.Add(Me.pnlF9)
        Me.pnlExtended.Controls.Add(Me.pnlF8)
        Me.pnlExtended.Controls.Add(Me.pnlF7)
        Me.pnlExtended.Controls.Add(Me.pnlF6)
        Me.pnlExtended.Controls.Add(Me.pnlF5)
        Me.pnlExtended.Controls.Add(Me.pnlF4)
        Me.pnlExtended.Controls.Add(Me.pnlF3)
        Me.pnlExtended.Controls.Add(Me.pnlF2)
        Me.pnlExtended.Controls.Add(Me.pnlF1)
        Me.pnlExtended.Location = New System.Drawing.Point(100, 64)
        Me.pnlExtended.Name = "pnlExtended"
        Me.pnlExtended.Size = New System.Drawing.Size(544, 56)
        Me.pnlExtended.TabIndex = 30
        Me.pnlExtended.Visible = False
        '
        'txtEventID
        '
        Me.txtEventID.Location = New System.Drawing.Point(472, 28)
        Me.txtEventID.Name = "txtEventID"
        Me.txtEventID.Size = New System.Drawing.Size(12, 21)
        Me.txtEventID.TabIndex = 18
        Me.txtEventID.Text = "0"
        Me.txtEventID.Visible = False
        '
        'txtGameID
        '
        Me.txtGameID.Location = New System.Drawing.Point(472, 4)
        Me.txtGameID.Name = "txtGameID"
        Me.txtGameID.Size = New System.Drawing.Size(12, 21)
        Me.txtGameID.TabIndex = 17
        Me.txtGameID.Text = "0"
        Me.txtGameID.Visible = False
        '
        'pnlF10
        '
        Me.pnlF10.Controls.Add(Me.txtF10PC)
        Me.pnlF10.Controls.Add(Me.lbl1x10)
        Me.pnlF10.Controls.Add(Me.lbl3x10)
        Me.pnlF10.Controls.Add(Me.lbl2x10)
        Me.pnlF10.Controls.Add(Me.lbl5x10)
        Me.pnlF10.Controls.Add(Me.lbl6x10)
        Me.pnlF10.Controls.Add(Me.lbl4x10)
        Me.pnlF10.Controls.Add(Me.lbl10x10)
        Me.pnlF10.Controls.Add(Me.lbl8x10)
        Me.pnlF10.Controls.Add(Me.lbl7x10)
        Me.pnlF10.Controls.Add(Me.lbl9x10)
        Me.pnlF10.Location = New System.Drawing.Point(484, 0)
        Me.pnlF10.Name = "pnlF10"
        Me.pnlF10.Size = New System.Drawing.Size(52, 56)
        Me.pnlF10.TabIndex = 16
        '
        'txtF10PC
        '
        Me.txtF10PC.Location = New System.Drawing.Point(18, 18)
        Me.txtF10PC.Name = "txtF10PC"
        Me.txtF10PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF10PC.TabIndex = 17
        Me.txtF10PC.Text = ""
        Me.txtF10PC.Visible = False
        '
        'lbl1x10
        '
        Me.lbl1x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x10.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x10.Name = "lbl1x10"
        Me.lbl1x10.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x10.TabIndex = 15
        Me.lbl1x10.Text = "o"
        Me.lbl1x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x10
        '
        Me.lbl3x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x10.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x10.Name = "lbl3x10"
        Me.lbl3x10.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x10.TabIndex = 14
        Me.lbl3x10.Text = "o"
        Me.lbl3x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x10
        '
        Me.lbl2x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x10.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x10.Name = "lbl2x10"
        Me.lbl2x10.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x10.TabIndex = 13
        Me.lbl2x10.Text = "o"
        Me.lbl2x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x10
        '
        Me.lbl5x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x10.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x10.Name = "lbl5x10"
        Me.lbl5x10.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x10.TabIndex = 12
        Me.lbl5x10.Text = "o"
        Me.lbl5x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x10
        '
        Me.lbl6x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x10.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x10.Name = "lbl6x10"
        Me.lbl6x10.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x10.TabIndex = 11
        Me.lbl6x10.Text = "o"
        Me.lbl6x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x10
        '
        Me.lbl4x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x10.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x10.Name = "lbl4x10"
        Me.lbl4x10.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x10.TabIndex = 10
        Me.lbl4x10.Text = "o"
        Me.lbl4x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x10
        '
        Me.lbl10x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x10.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x10.Name = "lbl10x10"
        Me.lbl10x10.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x10.TabIndex = 9
        Me.lbl10x10.Text = "o"
        Me.lbl10x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x10
        '
        Me.lbl8x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x10.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x10.Name = "lbl8x10"
        Me.lbl8x10.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x10.TabIndex = 1
        Me.lbl8x10.Text = "o"
        Me.lbl8x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x10
        '
        Me.lbl7x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x10.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x10.Name = "lbl7x10"
        Me.lbl7x10.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x10.TabIndex = 0
        Me.lbl7x10.Text = "o"
        Me.lbl7x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x10
        '
        Me.lbl9x10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x10.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x10.Name = "lbl9x10"
        Me.lbl9x10.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x10.TabIndex = 8
        Me.lbl9x10.Text = "o"
        Me.lbl9x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlF9
        '
        Me.pnlF9.Controls.Add(Me.txtF9PC)
        Me.pnlF9.Controls.Add(Me.lbl1x9)
        Me.pnlF9.Controls.Add(Me.lbl3x9)
        Me.pnlF9.Controls.Add(Me.lbl2x9)
        Me.pnlF9.Controls.Add(Me.lbl5x9)
        Me.pnlF9.Controls.Add(Me.lbl6x9)
        Me.pnlF9.Controls.Add(Me.lbl4x9)
        Me.pnlF9.Controls.Add(Me.lbl10x9)
        Me.pnlF9.Controls.Add(Me.lbl8x9)
        Me.pnlF9.Controls.Add(Me.lbl7x9)
        Me.pnlF9.Controls.Add(Me.lbl9x9)
        Me.pnlF9.Location = New System.Drawing.Point(416, 0)
        Me.pnlF9.Name = "pnlF9"
        Me.pnlF9.Size = New System.Drawing.Size(52, 56)
        Me.pnlF9.TabIndex = 15
        '
        'txtF9PC
        '
        Me.txtF9PC.Location = New System.Drawing.Point(18, 18)
        Me.txtF9PC.Name = "txtF9PC"
        Me.txtF9PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF9PC.TabIndex = 17
        Me.txtF9PC.Text = ""
        Me.txtF9PC.Visible = False
        '
        'lbl1x9
        '
        Me.lbl1x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x9.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x9.Name = "lbl1x9"
        Me.lbl1x9.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x9.TabIndex = 15
        Me.lbl1x9.Text = "o"
        Me.lbl1x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x9
        '
        Me.lbl3x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x9.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x9.Name = "lbl3x9"
        Me.lbl3x9.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x9.TabIndex = 14
        Me.lbl3x9.Text = "o"
        Me.lbl3x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x9
        '
        Me.lbl2x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x9.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x9.Name = "lbl2x9"
        Me.lbl2x9.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x9.TabIndex = 13
        Me.lbl2x9.Text = "o"
        Me.lbl2x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x9
        '
        Me.lbl5x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x9.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x9.Name = "lbl5x9"
        Me.lbl5x9.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x9.TabIndex = 12
        Me.lbl5x9.Text = "o"
        Me.lbl5x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x9
        '
        Me.lbl6x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x9.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x9.Name = "lbl6x9"
        Me.lbl6x9.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x9.TabIndex = 11
        Me.lbl6x9.Text = "o"
        Me.lbl6x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x9
        '
        Me.lbl4x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x9.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x9.Name = "lbl4x9"
        Me.lbl4x9.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x9.TabIndex = 10
        Me.lbl4x9.Text = "o"
        Me.lbl4x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x9
        '
        Me.lbl10x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x9.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x9.Name = "lbl10x9"
        Me.lbl10x9.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x9.TabIndex = 9
        Me.lbl10x9.Text = "o"
        Me.lbl10x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x9
        '
        Me.lbl8x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x9.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x9.Name = "lbl8x9"
        Me.lbl8x9.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x9.TabIndex = 1
        Me.lbl8x9.Text = "o"
        Me.lbl8x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x9
        '
        Me.lbl7x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x9.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x9.Name = "lbl7x9"
        Me.lbl7x9.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x9.TabIndex = 0
        Me.lbl7x9.Text = "o"
        Me.lbl7x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x9
        '
        Me.lbl9x9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x9.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x9.Name = "lbl9x9"
        Me.lbl9x9.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x9.TabIndex = 8
        Me.lbl9x9.Text = "o"
        Me.lbl9x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlF8
        '
        Me.pnlF8.Controls.Add(Me.txtF8PC)
        Me.pnlF8.Controls.Add(Me.lbl1x8)
        Me.pnlF8.Controls.Add(Me.lbl3x8)
        Me.pnlF8.Controls.Add(Me.lbl2x8)
        Me.pnlF8.Controls.Add(Me.lbl5x8)
        Me.pnlF8.Controls.Add(Me.lbl6x8)
        Me.pnlF8.Controls.Add(Me.lbl4x8)
        Me.pnlF8.Controls.Add(Me.lbl10x8)
        Me.pnlF8.Controls.Add(Me.lbl8x8)
        Me.pnlF8.Controls.Add(Me.lbl7x8)
        Me.pnlF8.Controls.Add(Me.lbl9x8)
        Me.pnlF8.Location = New System.Drawing.Point(364, 0)
        Me.pnlF8.Name = "pnlF8"
        Me.pnlF8.Size = New System.Drawing.Size(52, 56)
        Me.pnlF8.TabIndex = 14
        '
        'txtF8PC
        '
        Me.txtF8PC.Location = New System.Drawing.Point(18, 18)
        Me.txtF8PC.Name = "txtF8PC"
        Me.txtF8PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF8PC.TabIndex = 17
        Me.txtF8PC.Text = ""
        Me.txtF8PC.Visible = False
        '
        'lbl1x8
        '
        Me.lbl1x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x8.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x8.Name = "lbl1x8"
        Me.lbl1x8.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x8.TabIndex = 15
        Me.lbl1x8.Text = "o"
        Me.lbl1x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x8
        '
        Me.lbl3x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x8.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x8.Name = "lbl3x8"
        Me.lbl3x8.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x8.TabIndex = 14
        Me.lbl3x8.Text = "o"
        Me.lbl3x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x8
        '
        Me.lbl2x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x8.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x8.Name = "lbl2x8"
        Me.lbl2x8.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x8.TabIndex = 13
        Me.lbl2x8.Text = "o"
        Me.lbl2x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x8
        '
        Me.lbl5x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x8.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x8.Name = "lbl5x8"
        Me.lbl5x8.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x8.TabIndex = 12
        Me.lbl5x8.Text = "o"
        Me.lbl5x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x8
        '
        Me.lbl6x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x8.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x8.Name = "lbl6x8"
        Me.lbl6x8.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x8.TabIndex = 11
        Me.lbl6x8.Text = "o"
        Me.lbl6x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x8
        '
        Me.lbl4x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x8.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x8.Name = "lbl4x8"
        Me.lbl4x8.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x8.TabIndex = 10
        Me.lbl4x8.Text = "o"
        Me.lbl4x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x8
        '
        Me.lbl10x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x8.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x8.Name = "lbl10x8"
        Me.lbl10x8.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x8.TabIndex = 9
        Me.lbl10x8.Text = "o"
        Me.lbl10x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x8
        '
        Me.lbl8x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x8.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x8.Name = "lbl8x8"
        Me.lbl8x8.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x8.TabIndex = 1
        Me.lbl8x8.Text = "o"
        Me.lbl8x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x8
        '
        Me.lbl7x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x8.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x8.Name = "lbl7x8"
        Me.lbl7x8.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x8.TabIndex = 0
        Me.lbl7x8.Text = "o"
        Me.lbl7x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x8
        '
        Me.lbl9x8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x8.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x8.Name = "lbl9x8"
        Me.lbl9x8.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x8.TabIndex = 8
        Me.lbl9x8.Text = "o"
        Me.lbl9x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlF7
        '
        Me.pnlF7.Controls.Add(Me.txtF7PC)
        Me.pnlF7.Controls.Add(Me.lbl1x7)
        Me.pnlF7.Controls.Add(Me.lbl3x7)
        Me.pnlF7.Controls.Add(Me.lbl2x7)
        Me.pnlF7.Controls.Add(Me.lbl5x7)
        Me.pnlF7.Controls.Add(Me.lbl6x7)
        Me.pnlF7.Controls.Add(Me.lbl4x7)
        Me.pnlF7.Controls.Add(Me.lbl10x7)
        Me.pnlF7.Controls.Add(Me.lbl8x7)
        Me.pnlF7.Controls.Add(Me.lbl7x7)
        Me.pnlF7.Controls.Add(Me.lbl9x7)
        Me.pnlF7.Location = New System.Drawing.Point(312, 0)
        Me.pnlF7.Name = "pnlF7"
        Me.pnlF7.Size = New System.Drawing.Size(52, 56)
        Me.pnlF7.TabIndex = 13
        '
        'txtF7PC
        '
        Me.txtF7PC.Location = New System.Drawing.Point(18, 18)
        Me.txtF7PC.Name = "txtF7PC"
        Me.txtF7PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF7PC.TabIndex = 17
        Me.txtF7PC.Text = ""
        Me.txtF7PC.Visible = False
        '
        'lbl1x7
        '
        Me.lbl1x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x7.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x7.Name = "lbl1x7"
        Me.lbl1x7.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x7.TabIndex = 15
        Me.lbl1x7.Text = "o"
        Me.lbl1x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x7
        '
        Me.lbl3x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x7.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x7.Name = "lbl3x7"
        Me.lbl3x7.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x7.TabIndex = 14
        Me.lbl3x7.Text = "o"
        Me.lbl3x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x7
        '
        Me.lbl2x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x7.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x7.Name = "lbl2x7"
        Me.lbl2x7.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x7.TabIndex = 13
        Me.lbl2x7.Text = "o"
        Me.lbl2x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x7
        '
        Me.lbl5x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x7.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x7.Name = "lbl5x7"
        Me.lbl5x7.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x7.TabIndex = 12
        Me.lbl5x7.Text = "o"
        Me.lbl5x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x7
        '
        Me.lbl6x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x7.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x7.Name = "lbl6x7"
        Me.lbl6x7.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x7.TabIndex = 11
        Me.lbl6x7.Text = "o"
        Me.lbl6x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x7
        '
        Me.lbl4x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x7.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x7.Name = "lbl4x7"
        Me.lbl4x7.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x7.TabIndex = 10
        Me.lbl4x7.Text = "o"
        Me.lbl4x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x7
        '
        Me.lbl10x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x7.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x7.Name = "lbl10x7"
        Me.lbl10x7.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x7.TabIndex = 9
        Me.lbl10x7.Text = "o"
        Me.lbl10x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x7
        '
        Me.lbl8x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x7.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x7.Name = "lbl8x7"
        Me.lbl8x7.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x7.TabIndex = 1
        Me.lbl8x7.Text = "o"
        Me.lbl8x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x7
        '
        Me.lbl7x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x7.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x7.Name = "lbl7x7"
        Me.lbl7x7.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x7.TabIndex = 0
        Me.lbl7x7.Text = "o"
        Me.lbl7x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x7
        '
        Me.lbl9x7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x7.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x7.Name = "lbl9x7"
        Me.lbl9x7.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x7.TabIndex = 8
        Me.lbl9x7.Text = "o"
        Me.lbl9x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlF6
        '
        Me.pnlF6.Controls.Add(Me.txtF6PC)
        Me.pnlF6.Controls.Add(Me.lbl1x6)
        Me.pnlF6.Controls.Add(Me.lbl3x6)
        Me.pnlF6.Controls.Add(Me.lbl2x6)
        Me.pnlF6.Controls.Add(Me.lbl5x6)
        Me.pnlF6.Controls.Add(Me.lbl6x6)
        Me.pnlF6.Controls.Add(Me.lbl4x6)
        Me.pnlF6.Controls.Add(Me.lbl10x6)
        Me.pnlF6.Controls.Add(Me.lbl8x6)
        Me.pnlF6.Controls.Add(Me.lbl7x6)
        Me.pnlF6.Controls.Add(Me.lbl9x6)
        Me.pnlF6.Location = New System.Drawing.Point(260, 0)
        Me.pnlF6.Name = "pnlF6"
        Me.pnlF6.Size = New System.Drawing.Size(52, 56)
        Me.pnlF6.TabIndex = 12
        '
        'txtF6PC
        '
        Me.txtF6PC.Location = New System.Drawing.Point(18, 18)
        Me.txtF6PC.Name = "txtF6PC"
        Me.txtF6PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF6PC.TabIndex = 17
        Me.txtF6PC.Text = ""
        Me.txtF6PC.Visible = False
        '
        'lbl1x6
        '
        Me.lbl1x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x6.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x6.Name = "lbl1x6"
        Me.lbl1x6.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x6.TabIndex = 15
        Me.lbl1x6.Text = "o"
        Me.lbl1x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x6
        '
        Me.lbl3x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x6.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x6.Name = "lbl3x6"
        Me.lbl3x6.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x6.TabIndex = 14
        Me.lbl3x6.Text = "o"
        Me.lbl3x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x6
        '
        Me.lbl2x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x6.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x6.Name = "lbl2x6"
        Me.lbl2x6.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x6.TabIndex = 13
        Me.lbl2x6.Text = "o"
        Me.lbl2x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x6
        '
        Me.lbl5x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x6.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x6.Name = "lbl5x6"
        Me.lbl5x6.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x6.TabIndex = 12
        Me.lbl5x6.Text = "o"
        Me.lbl5x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x6
        '
        Me.lbl6x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x6.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x6.Name = "lbl6x6"
        Me.lbl6x6.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x6.TabIndex = 11
        Me.lbl6x6.Text = "o"
        Me.lbl6x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x6
        '
        Me.lbl4x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x6.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x6.Name = "lbl4x6"
        Me.lbl4x6.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x6.TabIndex = 10
        Me.lbl4x6.Text = "o"
        Me.lbl4x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x6
        '
        Me.lbl10x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x6.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x6.Name = "lbl10x6"
        Me.lbl10x6.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x6.TabIndex = 9
        Me.lbl10x6.Text = "o"
        Me.lbl10x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x6
        '
        Me.lbl8x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x6.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x6.Name = "lbl8x6"
        Me.lbl8x6.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x6.TabIndex = 1
        Me.lbl8x6.Text = "o"
        Me.lbl8x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x6
        '
        Me.lbl7x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x6.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x6.Name = "lbl7x6"
        Me.lbl7x6.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x6.TabIndex = 0
        Me.lbl7x6.Text = "o"
        Me.lbl7x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x6
        '
        Me.lbl9x6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x6.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x6.Name = "lbl9x6"
        Me.lbl9x6.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x6.TabIndex = 8
        Me.lbl9x6.Text = "o"
        Me.lbl9x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlF5
        '
        Me.pnlF5.Controls.Add(Me.txtF5PC)
        Me.pnlF5.Controls.Add(Me.lbl1x5)
        Me.pnlF5.Controls.Add(Me.lbl3x5)
        Me.pnlF5.Controls.Add(Me.lbl2x5)
        Me.pnlF5.Controls.Add(Me.lbl5x5)
        Me.pnlF5.Controls.Add(Me.lbl6x5)
        Me.pnlF5.Controls.Add(Me.lbl4x5)
        Me.pnlF5.Controls.Add(Me.lbl10x5)
        Me.pnlF5.Controls.Add(Me.lbl8x5)
        Me.pnlF5.Controls.Add(Me.lbl7x5)
        Me.pnlF5.Controls.Add(Me.lbl9x5)
        Me.pnlF5.Location = New System.Drawing.Point(208, 0)
        Me.pnlF5.Name = "pnlF5"
        Me.pnlF5.Size = New System.Drawing.Size(52, 56)
        Me.pnlF5.TabIndex = 11
        '
        'txtF5PC
        '
        Me.txtF5PC.Location = New System.Drawing.Point(18, 18)
        Me.txtF5PC.Name = "txtF5PC"
        Me.txtF5PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF5PC.TabIndex = 17
        Me.txtF5PC.Text = ""
        Me.txtF5PC.Visible = False
        '
        'lbl1x5
        '
        Me.lbl1x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x5.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x5.Name = "lbl1x5"
        Me.lbl1x5.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x5.TabIndex = 15
        Me.lbl1x5.Text = "o"
        Me.lbl1x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x5
        '
        Me.lbl3x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x5.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x5.Name = "lbl3x5"
        Me.lbl3x5.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x5.TabIndex = 14
        Me.lbl3x5.Text = "o"
        Me.lbl3x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x5
        '
        Me.lbl2x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x5.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x5.Name = "lbl2x5"
        Me.lbl2x5.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x5.TabIndex = 13
        Me.lbl2x5.Text = "o"
        Me.lbl2x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x5
        '
        Me.lbl5x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x5.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x5.Name = "lbl5x5"
        Me.lbl5x5.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x5.TabIndex = 12
        Me.lbl5x5.Text = "o"
        Me.lbl5x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x5
        '
        Me.lbl6x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x5.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x5.Name = "lbl6x5"
        Me.lbl6x5.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x5.TabIndex = 11
        Me.lbl6x5.Text = "o"
        Me.lbl6x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x5
        '
        Me.lbl4x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x5.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x5.Name = "lbl4x5"
        Me.lbl4x5.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x5.TabIndex = 10
        Me.lbl4x5.Text = "o"
        Me.lbl4x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x5
        '
        Me.lbl10x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x5.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x5.Name = "lbl10x5"
        Me.lbl10x5.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x5.TabIndex = 9
        Me.lbl10x5.Text = "o"
        Me.lbl10x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x5
        '
        Me.lbl8x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x5.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x5.Name = "lbl8x5"
        Me.lbl8x5.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x5.TabIndex = 1
        Me.lbl8x5.Text = "o"
        Me.lbl8x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x5
        '
        Me.lbl7x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x5.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x5.Name = "lbl7x5"
        Me.lbl7x5.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x5.TabIndex = 0
        Me.lbl7x5.Text = "o"
        Me.lbl7x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x5
        '
        Me.lbl9x5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x5.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x5.Name = "lbl9x5"
        Me.lbl9x5.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x5.TabIndex = 8
        Me.lbl9x5.Text = "o"
        Me.lbl9x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlF4
        '
        Me.pnlF4.Controls.Add(Me.txtF4PC)
        Me.pnlF4.Controls.Add(Me.lbl1x4)
        Me.pnlF4.Controls.Add(Me.lbl3x4)
        Me.pnlF4.Controls.Add(Me.lbl2x4)
        Me.pnlF4.Controls.Add(Me.lbl5x4)
        Me.pnlF4.Controls.Add(Me.lbl6x4)
        Me.pnlF4.Controls.Add(Me.lbl4x4)
        Me.pnlF4.Controls.Add(Me.lbl10x4)
        Me.pnlF4.Controls.Add(Me.lbl8x4)
        Me.pnlF4.Controls.Add(Me.lbl7x4)
        Me.pnlF4.Controls.Add(Me.lbl9x4)
        Me.pnlF4.Location = New System.Drawing.Point(156, 0)
        Me.pnlF4.Name = "pnlF4"
        Me.pnlF4.Size = New System.Drawing.Size(52, 56)
        Me.pnlF4.TabIndex = 10
        '
        'txtF4PC
        '
        Me.txtF4PC.Location = New System.Drawing.Point(18, 18)
        Me.txtF4PC.Name = "txtF4PC"
        Me.txtF4PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF4PC.TabIndex = 17
        Me.txtF4PC.Text = ""
        Me.txtF4PC.Visible = False
        '
        'lbl1x4
        '
        Me.lbl1x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x4.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x4.Name = "lbl1x4"
        Me.lbl1x4.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x4.TabIndex = 15
        Me.lbl1x4.Text = "o"
        Me.lbl1x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x4
        '
        Me.lbl3x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x4.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x4.Name = "lbl3x4"
        Me.lbl3x4.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x4.TabIndex = 14
        Me.lbl3x4.Text = "o"
        Me.lbl3x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x4
        '
        Me.lbl2x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x4.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x4.Name = "lbl2x4"
        Me.lbl2x4.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x4.TabIndex = 13
        Me.lbl2x4.Text = "o"
        Me.lbl2x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x4
        '
        Me.lbl5x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x4.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x4.Name = "lbl5x4"
        Me.lbl5x4.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x4.TabIndex = 12
        Me.lbl5x4.Text = "o"
        Me.lbl5x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x4
        '
        Me.lbl6x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x4.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x4.Name = "lbl6x4"
        Me.lbl6x4.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x4.TabIndex = 11
        Me.lbl6x4.Text = "o"
        Me.lbl6x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x4
        '
        Me.lbl4x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x4.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x4.Name = "lbl4x4"
        Me.lbl4x4.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x4.TabIndex = 10
        Me.lbl4x4.Text = "o"
        Me.lbl4x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x4
        '
        Me.lbl10x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x4.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x4.Name = "lbl10x4"
        Me.lbl10x4.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x4.TabIndex = 9
        Me.lbl10x4.Text = "o"
        Me.lbl10x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x4
        '
        Me.lbl8x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x4.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x4.Name = "lbl8x4"
        Me.lbl8x4.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x4.TabIndex = 1
        Me.lbl8x4.Text = "o"
        Me.lbl8x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x4
        '
        Me.lbl7x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x4.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x4.Name = "lbl7x4"
        Me.lbl7x4.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x4.TabIndex = 0
        Me.lbl7x4.Text = "o"
        Me.lbl7x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x4
        '
        Me.lbl9x4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x4.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x4.Name = "lbl9x4"
        Me.lbl9x4.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x4.TabIndex = 8
        Me.lbl9x4.Text = "o"
        Me.lbl9x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlF3
        '
        Me.pnlF3.Controls.Add(Me.txtF3PC)
        Me.pnlF3.Controls.Add(Me.lbl1x3)
        Me.pnlF3.Controls.Add(Me.lbl3x3)
        Me.pnlF3.Controls.Add(Me.lbl2x3)
        Me.pnlF3.Controls.Add(Me.lbl5x3)
        Me.pnlF3.Controls.Add(Me.lbl6x3)
        Me.pnlF3.Controls.Add(Me.lbl4x3)
        Me.pnlF3.Controls.Add(Me.lbl10x3)
        Me.pnlF3.Controls.Add(Me.lbl8x3)
        Me.pnlF3.Controls.Add(Me.lbl7x3)
        Me.pnlF3.Controls.Add(Me.lbl9x3)
        Me.pnlF3.Location = New System.Drawing.Point(104, 0)
        Me.pnlF3.Name = "pnlF3"
        Me.pnlF3.Size = New System.Drawing.Size(52, 56)
        Me.pnlF3.TabIndex = 9
        '
        'txtF3PC
        '
        Me.txtF3PC.Location = New System.Drawing.Point(18, 18)
        Me.txtF3PC.Name = "txtF3PC"
        Me.txtF3PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF3PC.TabIndex = 17
        Me.txtF3PC.Text = ""
        Me.txtF3PC.Visible = False
        '
        'lbl1x3
        '
        Me.lbl1x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x3.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x3.Name = "lbl1x3"
        Me.lbl1x3.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x3.TabIndex = 15
        Me.lbl1x3.Text = "o"
        Me.lbl1x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x3
        '
        Me.lbl3x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x3.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x3.Name = "lbl3x3"
        Me.lbl3x3.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x3.TabIndex = 14
        Me.lbl3x3.Text = "o"
        Me.lbl3x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x3
        '
        Me.lbl2x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x3.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x3.Name = "lbl2x3"
        Me.lbl2x3.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x3.TabIndex = 13
        Me.lbl2x3.Text = "o"
        Me.lbl2x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x3
        '
        Me.lbl5x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x3.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x3.Name = "lbl5x3"
        Me.lbl5x3.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x3.TabIndex = 12
        Me.lbl5x3.Text = "o"
        Me.lbl5x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x3
        '
        Me.lbl6x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x3.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x3.Name = "lbl6x3"
        Me.lbl6x3.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x3.TabIndex = 11
        Me.lbl6x3.Text = "o"
        Me.lbl6x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x3
        '
        Me.lbl4x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x3.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x3.Name = "lbl4x3"
        Me.lbl4x3.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x3.TabIndex = 10
        Me.lbl4x3.Text = "o"
        Me.lbl4x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x3
        '
        Me.lbl10x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x3.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x3.Name = "lbl10x3"
        Me.lbl10x3.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x3.TabIndex = 9
        Me.lbl10x3.Text = "o"
        Me.lbl10x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x3
        '
        Me.lbl8x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x3.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x3.Name = "lbl8x3"
        Me.lbl8x3.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x3.TabIndex = 1
        Me.lbl8x3.Text = "o"
        Me.lbl8x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x3
        '
        Me.lbl7x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x3.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x3.Name = "lbl7x3"
        Me.lbl7x3.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x3.TabIndex = 0
        Me.lbl7x3.Text = "o"
        Me.lbl7x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x3
        '
        Me.lbl9x3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x3.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x3.Name = "lbl9x3"
        Me.lbl9x3.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x3.TabIndex = 8
        Me.lbl9x3.Text = "o"
        Me.lbl9x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlF2
        '
        Me.pnlF2.Controls.Add(Me.txtF2PC)
        Me.pnlF2.Controls.Add(Me.lbl1x2)
        Me.pnlF2.Controls.Add(Me.lbl3x2)
        Me.pnlF2.Controls.Add(Me.lbl2x2)
        Me.pnlF2.Controls.Add(Me.lbl5x2)
        Me.pnlF2.Controls.Add(Me.lbl6x2)
        Me.pnlF2.Controls.Add(Me.lbl4x2)
        Me.pnlF2.Controls.Add(Me.lbl10x2)
        Me.pnlF2.Controls.Add(Me.lbl8x2)
        Me.pnlF2.Controls.Add(Me.lbl7x2)
        Me.pnlF2.Controls.Add(Me.lbl9x2)
        Me.pnlF2.Location = New System.Drawing.Point(52, 0)
        Me.pnlF2.Name = "pnlF2"
        Me.pnlF2.Size = New System.Drawing.Size(52, 56)
        Me.pnlF2.TabIndex = 8
        '
        'txtF2PC
        '
        Me.txtF2PC.Location = New System.Drawing.Point(18, 18)
        Me.txtF2PC.Name = "txtF2PC"
        Me.txtF2PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF2PC.TabIndex = 17
        Me.txtF2PC.Text = ""
        Me.txtF2PC.Visible = False
        '
        'lbl1x2
        '
        Me.lbl1x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x2.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x2.Name = "lbl1x2"
        Me.lbl1x2.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x2.TabIndex = 15
        Me.lbl1x2.Text = "o"
        Me.lbl1x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x2
        '
        Me.lbl3x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x2.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x2.Name = "lbl3x2"
        Me.lbl3x2.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x2.TabIndex = 14
        Me.lbl3x2.Text = "o"
        Me.lbl3x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x2
        '
        Me.lbl2x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x2.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x2.Name = "lbl2x2"
        Me.lbl2x2.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x2.TabIndex = 13
        Me.lbl2x2.Text = "o"
        Me.lbl2x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x2
        '
        Me.lbl5x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x2.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x2.Name = "lbl5x2"
        Me.lbl5x2.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x2.TabIndex = 12
        Me.lbl5x2.Text = "o"
        Me.lbl5x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x2
        '
        Me.lbl6x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x2.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x2.Name = "lbl6x2"
        Me.lbl6x2.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x2.TabIndex = 11
        Me.lbl6x2.Text = "o"
        Me.lbl6x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x2
        '
        Me.lbl4x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x2.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x2.Name = "lbl4x2"
        Me.lbl4x2.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x2.TabIndex = 10
        Me.lbl4x2.Text = "o"
        Me.lbl4x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x2
        '
        Me.lbl10x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x2.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x2.Name = "lbl10x2"
        Me.lbl10x2.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x2.TabIndex = 9
        Me.lbl10x2.Text = "o"
        Me.lbl10x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x2
        '
        Me.lbl8x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x2.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x2.Name = "lbl8x2"
        Me.lbl8x2.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x2.TabIndex = 1
        Me.lbl8x2.Text = "o"
        Me.lbl8x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x2
        '
        Me.lbl7x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x2.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x2.Name = "lbl7x2"
        Me.lbl7x2.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x2.TabIndex = 0
        Me.lbl7x2.Text = "o"
        Me.lbl7x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x2
        '
        Me.lbl9x2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x2.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x2.Name = "lbl9x2"
        Me.lbl9x2.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x2.TabIndex = 8
        Me.lbl9x2.Text = "o"
        Me.lbl9x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlF1
        '
        Me.pnlF1.Controls.Add(Me.lbl1x1)
        Me.pnlF1.Controls.Add(Me.lbl3x1)
        Me.pnlF1.Controls.Add(Me.lbl2x1)
        Me.pnlF1.Controls.Add(Me.lbl5x1)
        Me.pnlF1.Controls.Add(Me.lbl6x1)
        Me.pnlF1.Controls.Add(Me.lbl4x1)
        Me.pnlF1.Controls.Add(Me.lbl10x1)
        Me.pnlF1.Controls.Add(Me.lbl8x1)
        Me.pnlF1.Controls.Add(Me.lbl7x1)
        Me.pnlF1.Controls.Add(Me.lbl9x1)
        Me.pnlF1.Controls.Add(Me.txtF1PC)
        Me.pnlF1.Location = New System.Drawing.Point(0, 0)
        Me.pnlF1.Name = "pnlF1"
        Me.pnlF1.Size = New System.Drawing.Size(52, 56)
        Me.pnlF1.TabIndex = 7
        '
        'lbl1x1
        '
        Me.lbl1x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl1x1.Location = New System.Drawing.Point(16, 36)
        Me.lbl1x1.Name = "lbl1x1"
        Me.lbl1x1.Size = New System.Drawing.Size(16, 16)
        Me.lbl1x1.TabIndex = 15
        Me.lbl1x1.Text = "o"
        Me.lbl1x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x1
        '
        Me.lbl3x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl3x1.Location = New System.Drawing.Point(24, 24)
        Me.lbl3x1.Name = "lbl3x1"
        Me.lbl3x1.Size = New System.Drawing.Size(12, 16)
        Me.lbl3x1.TabIndex = 14
        Me.lbl3x1.Text = "o"
        Me.lbl3x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x1
        '
        Me.lbl2x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl2x1.Location = New System.Drawing.Point(12, 24)
        Me.lbl2x1.Name = "lbl2x1"
        Me.lbl2x1.Size = New System.Drawing.Size(12, 16)
        Me.lbl2x1.TabIndex = 13
        Me.lbl2x1.Text = "o"
        Me.lbl2x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x1
        '
        Me.lbl5x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl5x1.Location = New System.Drawing.Point(16, 12)
        Me.lbl5x1.Name = "lbl5x1"
        Me.lbl5x1.Size = New System.Drawing.Size(16, 16)
        Me.lbl5x1.TabIndex = 12
        Me.lbl5x1.Text = "o"
        Me.lbl5x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x1
        '
        Me.lbl6x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl6x1.Location = New System.Drawing.Point(32, 12)
        Me.lbl6x1.Name = "lbl6x1"
        Me.lbl6x1.Size = New System.Drawing.Size(12, 16)
        Me.lbl6x1.TabIndex = 11
        Me.lbl6x1.Text = "o"
        Me.lbl6x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x1
        '
        Me.lbl4x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl4x1.Location = New System.Drawing.Point(4, 12)
        Me.lbl4x1.Name = "lbl4x1"
        Me.lbl4x1.Size = New System.Drawing.Size(12, 16)
        Me.lbl4x1.TabIndex = 10
        Me.lbl4x1.Text = "o"
        Me.lbl4x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x1
        '
        Me.lbl10x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl10x1.Location = New System.Drawing.Point(36, 0)
        Me.lbl10x1.Name = "lbl10x1"
        Me.lbl10x1.Size = New System.Drawing.Size(12, 16)
        Me.lbl10x1.TabIndex = 9
        Me.lbl10x1.Text = "o"
        Me.lbl10x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x1
        '
        Me.lbl8x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl8x1.Location = New System.Drawing.Point(12, 0)
        Me.lbl8x1.Name = "lbl8x1"
        Me.lbl8x1.Size = New System.Drawing.Size(12, 16)
        Me.lbl8x1.TabIndex = 1
        Me.lbl8x1.Text = "o"
        Me.lbl8x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x1
        '
        Me.lbl7x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl7x1.Location = New System.Drawing.Point(0, 0)
        Me.lbl7x1.Name = "lbl7x1"
        Me.lbl7x1.Size = New System.Drawing.Size(12, 16)
        Me.lbl7x1.TabIndex = 0
        Me.lbl7x1.Text = "o"
        Me.lbl7x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x1
        '
        Me.lbl9x1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lbl9x1.Location = New System.Drawing.Point(24, 0)
        Me.lbl9x1.Name = "lbl9x1"
        Me.lbl9x1.Size = New System.Drawing.Size(12, 16)
        Me.lbl9x1.TabIndex = 8
        Me.lbl9x1.Text = "o"
        Me.lbl9x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtF1PC
        '
        Me.txtF1PC.Location = New System.Drawing.Point(20, 28)
        Me.txtF1PC.Name = "txtF1PC"
        Me.txtF1PC.Size = New System.Drawing.Size(16, 21)
        Me.txtF1PC.TabIndex = 16
        Me.txtF1PC.Text = ""
        Me.txtF1PC.Visible = False
        '
        'txtScore
        '
        Me.txtScore.Location = New System.Drawing.Point(4, 96)
        Me.txtScore.Name = "txtScore"
        Me.txtScore.Size = New System.Drawing.Size(44, 21)
        Me.txtScore.TabIndex = 5
        Me.txtScore.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(4, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Score:"
        '
        'rb3
        '
        Me.rb3.BackColor = System.Drawing.Color.Transparent
        Me.rb3.Location = New System.Drawing.Point(8, 52)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(80, 16)
        Me.rb3.TabIndex = 3
        Me.rb3.Text = "Extended"
        '
        'rb2
        '
        Me.rb2.BackColor = System.Drawing.Color.Transparent
        Me.rb2.Location = New System.Drawing.Point(8, 36)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(80, 16)
        Me.rb2.TabIndex = 2
        Me.rb2.Text = "Advanced"
        '
        'rb1
        '
        Me.rb1.BackColor = System.Drawing.Color.Transparent
        Me.rb1.Checked = True
        Me.rb1.Location = New System.Drawing.Point(8, 20)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(80, 16)
        Me.rb1.TabIndex = 1
        Me.rb1.TabStop = True
        Me.rb1.Text = "Simple"
        '
        'lblGameNo
        '
        Me.lblGameNo.BackColor = System.Drawing.Color.Transparent
        Me.lblGameNo.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.lblGameNo.Location = New System.Drawing.Point(4, 4)
        Me.lblGameNo.Name = "lblGameNo"
        Me.lblGameNo.Size = New System.Drawing.Size(84, 16)
        Me.lblGameNo.TabIndex = 17
        Me.lblGameNo.Text = "Label112"
        '
        'frmGame
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(732, 124)
        Me.Controls.Add(Me.XpGradientPanel2)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Game 1"
        Me.XpGradientPanel2.ResumeLayout(False)
        Me.pnlPerc.ResumeLayout(False)
        Me.pnlAdvanced.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.pnlExtended.ResumeLayout(False)
        Me.pnlF10.ResumeLayout(False)
        Me.pnlF9.ResumeLayout(False)
        Me.pnlF8.ResumeLayout(False)
        Me.pnlF7.ResumeLayout(False)
        Me.pnlF6.ResumeLayout(False)
        Me.pnlF5.ResumeLayout(False)
        Me.pnlF4.ResumeLayout(False)
        Me.pnlF3.ResumeLayout(False)
        Me.pnlF2.ResumeLayout(False)
        Me.pnlF1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
