<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBowlerStats
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"1", "", ""}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"2", "", ""}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"3", "", ""}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"4", "", ""}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"5", "", ""}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"6", "", ""}, -1)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"7", "", ""}, -1)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"8", "", ""}, -1)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"9", "", ""}, -1)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"10", "", ""}, -1)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBowlerStats))
        Me.XpGradientPanel1 = New System.Windows.Forms.Panel
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cboScore = New System.Windows.Forms.ComboBox
        Me.lblGamesOverUser = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.lblGamesOverGoal = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.lblGamesOverAvg = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.lblTotalAvg = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lblMissedPinGames = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lblMostModel = New System.Windows.Forms.Label
        Me.lblMostManuf = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.lblNumberGames = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.lblLowGame = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.lblHighGame = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.Label42 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.chkL = New System.Windows.Forms.CheckBox
        Me.chkT = New System.Windows.Forms.CheckBox
        Me.chkP = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblPurchased = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lblDrillingCost = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lblBallPrice = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.lblDrillersName = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblDateDrilled = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblSerial = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblFingerType = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblWeight = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblColor = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblModelName = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblManufacturer = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboSelectBall = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblNoBalls = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblCert = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblSkill = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblHand = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblStartAvg = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblPhone = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblCSZ = New System.Windows.Forms.Label
        Me.lblAddress = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblNickName = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblRealName = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.XpGradientPanel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.btnPrint)
        Me.XpGradientPanel1.Controls.Add(Me.btnClose)
        Me.XpGradientPanel1.Controls.Add(Me.Panel7)
        Me.XpGradientPanel1.Controls.Add(Me.Panel6)
        Me.XpGradientPanel1.Controls.Add(Me.Panel5)
        Me.XpGradientPanel1.Controls.Add(Me.Panel4)
        Me.XpGradientPanel1.Controls.Add(Me.Panel3)
        Me.XpGradientPanel1.Controls.Add(Me.Panel2)
        Me.XpGradientPanel1.Controls.Add(Me.Panel1)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(613, 521)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(217, 470)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(72, 22)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(341, 470)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(72, 22)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.cboScore)
        Me.Panel7.Controls.Add(Me.lblGamesOverUser)
        Me.Panel7.Controls.Add(Me.Label44)
        Me.Panel7.Controls.Add(Me.lblGamesOverGoal)
        Me.Panel7.Controls.Add(Me.Label40)
        Me.Panel7.Controls.Add(Me.lblGamesOverAvg)
        Me.Panel7.Controls.Add(Me.Label41)
        Me.Panel7.Controls.Add(Me.lblTotalAvg)
        Me.Panel7.Controls.Add(Me.Label39)
        Me.Panel7.Controls.Add(Me.Label31)
        Me.Panel7.Location = New System.Drawing.Point(419, 288)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(192, 176)
        Me.Panel7.TabIndex = 6
        '
        'cboScore
        '
        Me.cboScore.Location = New System.Drawing.Point(104, 124)
        Me.cboScore.Name = "cboScore"
        Me.cboScore.Size = New System.Drawing.Size(68, 21)
        Me.cboScore.TabIndex = 46
        Me.cboScore.Text = "200"
        '
        'lblGamesOverUser
        '
        Me.lblGamesOverUser.ForeColor = System.Drawing.Color.Indigo
        Me.lblGamesOverUser.Location = New System.Drawing.Point(56, 152)
        Me.lblGamesOverUser.Name = "lblGamesOverUser"
        Me.lblGamesOverUser.Size = New System.Drawing.Size(72, 14)
        Me.lblGamesOverUser.TabIndex = 45
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(0, 128)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(192, 16)
        Me.Label44.TabIndex = 44
        Me.Label44.Text = "# games at/over "
        '
        'lblGamesOverGoal
        '
        Me.lblGamesOverGoal.ForeColor = System.Drawing.Color.Indigo
        Me.lblGamesOverGoal.Location = New System.Drawing.Point(54, 104)
        Me.lblGamesOverGoal.Name = "lblGamesOverGoal"
        Me.lblGamesOverGoal.Size = New System.Drawing.Size(72, 14)
        Me.lblGamesOverGoal.TabIndex = 43
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(-2, 84)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 16)
        Me.Label40.TabIndex = 42
        Me.Label40.Text = "# games at/over Set Goal:"
        '
        'lblGamesOverAvg
        '
        Me.lblGamesOverAvg.ForeColor = System.Drawing.Color.Indigo
        Me.lblGamesOverAvg.Location = New System.Drawing.Point(56, 64)
        Me.lblGamesOverAvg.Name = "lblGamesOverAvg"
        Me.lblGamesOverAvg.Size = New System.Drawing.Size(72, 14)
        Me.lblGamesOverAvg.TabIndex = 41
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(0, 44)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(192, 16)
        Me.Label41.TabIndex = 40
        Me.Label41.Text = "# games at/over Starting Avg:"
        '
        'lblTotalAvg
        '
        Me.lblTotalAvg.ForeColor = System.Drawing.Color.Indigo
        Me.lblTotalAvg.Location = New System.Drawing.Point(132, 20)
        Me.lblTotalAvg.Name = "lblTotalAvg"
        Me.lblTotalAvg.Size = New System.Drawing.Size(52, 14)
        Me.lblTotalAvg.TabIndex = 39
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(4, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(128, 16)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "Total Game Average:"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Navy
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Silver
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(188, 16)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "G A M E   T R A C K I N G"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.lblMissedPinGames)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Controls.Add(Me.lblMostModel)
        Me.Panel6.Controls.Add(Me.lblMostManuf)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.lblNumberGames)
        Me.Panel6.Controls.Add(Me.Label35)
        Me.Panel6.Controls.Add(Me.lblLowGame)
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Controls.Add(Me.lblHighGame)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Location = New System.Drawing.Point(219, 288)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(196, 176)
        Me.Panel6.TabIndex = 5
        '
        'lblMissedPinGames
        '
        Me.lblMissedPinGames.ForeColor = System.Drawing.Color.Indigo
        Me.lblMissedPinGames.Location = New System.Drawing.Point(128, 136)
        Me.lblMissedPinGames.Name = "lblMissedPinGames"
        Me.lblMissedPinGames.Size = New System.Drawing.Size(40, 16)
        Me.lblMissedPinGames.TabIndex = 42
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(12, 124)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(136, 28)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "# of Games Tracked in Pins Missed Chart:"
        '
        'lblMostModel
        '
        Me.lblMostModel.ForeColor = System.Drawing.Color.Indigo
        Me.lblMostModel.Location = New System.Drawing.Point(36, 102)
        Me.lblMostModel.Name = "lblMostModel"
        Me.lblMostModel.Size = New System.Drawing.Size(120, 14)
        Me.lblMostModel.TabIndex = 40
        Me.lblMostModel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMostManuf
        '
        Me.lblMostManuf.ForeColor = System.Drawing.Color.Indigo
        Me.lblMostManuf.Location = New System.Drawing.Point(36, 88)
        Me.lblMostManuf.Name = "lblMostManuf"
        Me.lblMostManuf.Size = New System.Drawing.Size(120, 14)
        Me.lblMostManuf.TabIndex = 39
        Me.lblMostManuf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(0, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(188, 16)
        Me.Label37.TabIndex = 38
        Me.Label37.Text = "Most Used Ball:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNumberGames
        '
        Me.lblNumberGames.ForeColor = System.Drawing.Color.Indigo
        Me.lblNumberGames.Location = New System.Drawing.Point(120, 52)
        Me.lblNumberGames.Name = "lblNumberGames"
        Me.lblNumberGames.Size = New System.Drawing.Size(44, 14)
        Me.lblNumberGames.TabIndex = 37
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 52)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(108, 16)
        Me.Label35.TabIndex = 36
        Me.Label35.Text = "# Games Bowled:"
        '
        'lblLowGame
        '
        Me.lblLowGame.ForeColor = System.Drawing.Color.Indigo
        Me.lblLowGame.Location = New System.Drawing.Point(92, 36)
        Me.lblLowGame.Name = "lblLowGame"
        Me.lblLowGame.Size = New System.Drawing.Size(44, 14)
        Me.lblLowGame.TabIndex = 35
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 36)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 16)
        Me.Label36.TabIndex = 34
        Me.Label36.Text = "Low Game:"
        '
        'lblHighGame
        '
        Me.lblHighGame.ForeColor = System.Drawing.Color.Indigo
        Me.lblHighGame.Location = New System.Drawing.Point(92, 20)
        Me.lblHighGame.Name = "lblHighGame"
        Me.lblHighGame.Size = New System.Drawing.Size(44, 14)
        Me.lblHighGame.TabIndex = 33
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 16)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "High Game:"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Navy
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Silver
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(192, 16)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "G E N E R A L   I N F O"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.ListView1)
        Me.Panel5.Controls.Add(Me.Label42)
        Me.Panel5.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel5.Location = New System.Drawing.Point(4, 288)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(212, 230)
        Me.Panel5.TabIndex = 4
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10})
        Me.ListView1.Location = New System.Drawing.Point(4, 16)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(203, 207)
        Me.ListView1.TabIndex = 1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Pin #"
        Me.ColumnHeader1.Width = 55
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "# Missed"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 88
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "%"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Navy
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Silver
        Me.Label42.Location = New System.Drawing.Point(0, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(208, 16)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "P I N S   M I S S E D   C H A R T"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.chkL)
        Me.Panel4.Controls.Add(Me.chkT)
        Me.Panel4.Controls.Add(Me.chkP)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Location = New System.Drawing.Point(4, 264)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(607, 20)
        Me.Panel4.TabIndex = 3
        '
        'chkL
        '
        Me.chkL.Checked = True
        Me.chkL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkL.Location = New System.Drawing.Point(324, -4)
        Me.chkL.Name = "chkL"
        Me.chkL.Size = New System.Drawing.Size(104, 24)
        Me.chkL.TabIndex = 3
        Me.chkL.Text = "League"
        '
        'chkT
        '
        Me.chkT.Checked = True
        Me.chkT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkT.Location = New System.Drawing.Point(464, -4)
        Me.chkT.Name = "chkT"
        Me.chkT.Size = New System.Drawing.Size(104, 24)
        Me.chkT.TabIndex = 2
        Me.chkT.Text = "Tournament"
        '
        'chkP
        '
        Me.chkP.Checked = True
        Me.chkP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP.Location = New System.Drawing.Point(192, -4)
        Me.chkP.Name = "chkP"
        Me.chkP.Size = New System.Drawing.Size(104, 24)
        Me.chkP.TabIndex = 1
        Me.chkP.Text = "Practice"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(152, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "View Extended Stats for:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.lblPurchased)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.lblDrillingCost)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.lblBallPrice)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.lblDrillersName)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.lblDateDrilled)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.lblSerial)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.lblFingerType)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.lblWeight)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.lblColor)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.lblModelName)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.lblManufacturer)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.cboSelectBall)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Location = New System.Drawing.Point(4, 152)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(607, 108)
        Me.Panel3.TabIndex = 2
        '
        'lblPurchased
        '
        Me.lblPurchased.ForeColor = System.Drawing.Color.Indigo
        Me.lblPurchased.Location = New System.Drawing.Point(420, 88)
        Me.lblPurchased.Name = "lblPurchased"
        Me.lblPurchased.Size = New System.Drawing.Size(156, 14)
        Me.lblPurchased.TabIndex = 33
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(328, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "Purchased At:"
        '
        'lblDrillingCost
        '
        Me.lblDrillingCost.ForeColor = System.Drawing.Color.Indigo
        Me.lblDrillingCost.Location = New System.Drawing.Point(540, 68)
        Me.lblDrillingCost.Name = "lblDrillingCost"
        Me.lblDrillingCost.Size = New System.Drawing.Size(44, 14)
        Me.lblDrillingCost.TabIndex = 31
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(456, 68)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 16)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "Drilling Cost:"
        '
        'lblBallPrice
        '
        Me.lblBallPrice.ForeColor = System.Drawing.Color.Indigo
        Me.lblBallPrice.Location = New System.Drawing.Point(408, 68)
        Me.lblBallPrice.Name = "lblBallPrice"
        Me.lblBallPrice.Size = New System.Drawing.Size(48, 14)
        Me.lblBallPrice.TabIndex = 29
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(328, 68)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 16)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "Price of Ball:"
        '
        'lblDrillersName
        '
        Me.lblDrillersName.ForeColor = System.Drawing.Color.Indigo
        Me.lblDrillersName.Location = New System.Drawing.Point(420, 52)
        Me.lblDrillersName.Name = "lblDrillersName"
        Me.lblDrillersName.Size = New System.Drawing.Size(164, 14)
        Me.lblDrillersName.TabIndex = 27
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(328, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 16)
        Me.Label27.TabIndex = 26
        Me.Label27.Text = "Drillers Name:"
        '
        'lblDateDrilled
        '
        Me.lblDateDrilled.ForeColor = System.Drawing.Color.Indigo
        Me.lblDateDrilled.Location = New System.Drawing.Point(412, 36)
        Me.lblDateDrilled.Name = "lblDateDrilled"
        Me.lblDateDrilled.Size = New System.Drawing.Size(172, 14)
        Me.lblDateDrilled.TabIndex = 25
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(328, 36)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 16)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Date Drilled:"
        '
        'lblSerial
        '
        Me.lblSerial.ForeColor = System.Drawing.Color.Indigo
        Me.lblSerial.Location = New System.Drawing.Point(380, 20)
        Me.lblSerial.Name = "lblSerial"
        Me.lblSerial.Size = New System.Drawing.Size(204, 14)
        Me.lblSerial.TabIndex = 23
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(328, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 16)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Serial #:"
        '
        'lblFingerType
        '
        Me.lblFingerType.ForeColor = System.Drawing.Color.Indigo
        Me.lblFingerType.Location = New System.Drawing.Point(84, 88)
        Me.lblFingerType.Name = "lblFingerType"
        Me.lblFingerType.Size = New System.Drawing.Size(88, 14)
        Me.lblFingerType.TabIndex = 21
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(4, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Finger Type:"
        '
        'lblWeight
        '
        Me.lblWeight.ForeColor = System.Drawing.Color.Indigo
        Me.lblWeight.Location = New System.Drawing.Point(212, 72)
        Me.lblWeight.Name = "lblWeight"
        Me.lblWeight.Size = New System.Drawing.Size(88, 14)
        Me.lblWeight.TabIndex = 19
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(160, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 16)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Weight:"
        '
        'lblColor
        '
        Me.lblColor.ForeColor = System.Drawing.Color.Indigo
        Me.lblColor.Location = New System.Drawing.Point(56, 72)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(88, 14)
        Me.lblColor.TabIndex = 17
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(4, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 14)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Color:"
        '
        'lblModelName
        '
        Me.lblModelName.ForeColor = System.Drawing.Color.Indigo
        Me.lblModelName.Location = New System.Drawing.Point(96, 56)
        Me.lblModelName.Name = "lblModelName"
        Me.lblModelName.Size = New System.Drawing.Size(128, 14)
        Me.lblModelName.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(4, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 14)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Model:"
        '
        'lblManufacturer
        '
        Me.lblManufacturer.ForeColor = System.Drawing.Color.Indigo
        Me.lblManufacturer.Location = New System.Drawing.Point(96, 40)
        Me.lblManufacturer.Name = "lblManufacturer"
        Me.lblManufacturer.Size = New System.Drawing.Size(128, 14)
        Me.lblManufacturer.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(4, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 14)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Manufacturer:"
        '
        'cboSelectBall
        '
        Me.cboSelectBall.Location = New System.Drawing.Point(4, 16)
        Me.cboSelectBall.Name = "cboSelectBall"
        Me.cboSelectBall.Size = New System.Drawing.Size(156, 21)
        Me.cboSelectBall.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Navy
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Silver
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(603, 16)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "B A L L    I N F O R M A T I O N "
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.lblNoBalls)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.lblCert)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.lblSkill)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.lblHand)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.lblStartAvg)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(336, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(275, 144)
        Me.Panel2.TabIndex = 1
        '
        'lblNoBalls
        '
        Me.lblNoBalls.ForeColor = System.Drawing.Color.Indigo
        Me.lblNoBalls.Location = New System.Drawing.Point(112, 116)
        Me.lblNoBalls.Name = "lblNoBalls"
        Me.lblNoBalls.Size = New System.Drawing.Size(132, 14)
        Me.lblNoBalls.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(4, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 16)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Number of Balls:"
        '
        'lblCert
        '
        Me.lblCert.ForeColor = System.Drawing.Color.Indigo
        Me.lblCert.Location = New System.Drawing.Point(112, 88)
        Me.lblCert.Name = "lblCert"
        Me.lblCert.Size = New System.Drawing.Size(132, 14)
        Me.lblCert.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(4, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 16)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Certification #:"
        '
        'lblSkill
        '
        Me.lblSkill.ForeColor = System.Drawing.Color.Indigo
        Me.lblSkill.Location = New System.Drawing.Point(112, 68)
        Me.lblSkill.Name = "lblSkill"
        Me.lblSkill.Size = New System.Drawing.Size(132, 14)
        Me.lblSkill.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(4, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 16)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Skill Rating:"
        '
        'lblHand
        '
        Me.lblHand.ForeColor = System.Drawing.Color.Indigo
        Me.lblHand.Location = New System.Drawing.Point(112, 40)
        Me.lblHand.Name = "lblHand"
        Me.lblHand.Size = New System.Drawing.Size(132, 14)
        Me.lblHand.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(4, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 16)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Bowling Hand:"
        '
        'lblStartAvg
        '
        Me.lblStartAvg.ForeColor = System.Drawing.Color.Indigo
        Me.lblStartAvg.Location = New System.Drawing.Point(112, 24)
        Me.lblStartAvg.Name = "lblStartAvg"
        Me.lblStartAvg.Size = New System.Drawing.Size(132, 14)
        Me.lblStartAvg.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 16)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Starting Average:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Navy
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(271, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "B O W L I N G    I N F O R M A T I O N"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lblPhone)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lblEmail)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblCSZ)
        Me.Panel1.Controls.Add(Me.lblAddress)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblNickName)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lblRealName)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 144)
        Me.Panel1.TabIndex = 0
        '
        'lblPhone
        '
        Me.lblPhone.ForeColor = System.Drawing.Color.Indigo
        Me.lblPhone.Location = New System.Drawing.Point(80, 116)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(236, 14)
        Me.lblPhone.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 116)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 14)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Phone:"
        '
        'lblEmail
        '
        Me.lblEmail.ForeColor = System.Drawing.Color.Indigo
        Me.lblEmail.Location = New System.Drawing.Point(80, 100)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(236, 14)
        Me.lblEmail.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 14)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Email:"
        '
        'lblCSZ
        '
        Me.lblCSZ.ForeColor = System.Drawing.Color.Indigo
        Me.lblCSZ.Location = New System.Drawing.Point(80, 80)
        Me.lblCSZ.Name = "lblCSZ"
        Me.lblCSZ.Size = New System.Drawing.Size(236, 14)
        Me.lblCSZ.TabIndex = 7
        '
        'lblAddress
        '
        Me.lblAddress.ForeColor = System.Drawing.Color.Indigo
        Me.lblAddress.Location = New System.Drawing.Point(80, 64)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(236, 14)
        Me.lblAddress.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 14)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Address:"
        '
        'lblNickName
        '
        Me.lblNickName.ForeColor = System.Drawing.Color.Indigo
        Me.lblNickName.Location = New System.Drawing.Point(80, 40)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Size = New System.Drawing.Size(236, 14)
        Me.lblNickName.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 14)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Nick Name:"
        '
        'lblRealName
        '
        Me.lblRealName.ForeColor = System.Drawing.Color.Indigo
        Me.lblRealName.Location = New System.Drawing.Point(80, 24)
        Me.lblRealName.Name = "lblRealName"
        Me.lblRealName.Size = New System.Drawing.Size(236, 14)
        Me.lblRealName.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 14)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Real Name:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Navy
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(324, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "A D D R E S S    I N F O R M A T I O N"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmBowlerStats
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(613, 521)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBowlerStats"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Information"
        Me.XpGradientPanel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XpGradientPanel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblRealName As System.Windows.Forms.Label
    Friend WithEvents lblNickName As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCSZ As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblStartAvg As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblHand As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblSkill As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblNoBalls As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cboSelectBall As System.Windows.Forms.ComboBox
    Friend WithEvents lblManufacturer As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblModelName As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblWeight As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblDrillersName As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblBallPrice As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblDrillingCost As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblPurchased As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblHighGame As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lblLowGame As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblNumberGames As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblMostManuf As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblMostModel As System.Windows.Forms.Label
    Friend WithEvents lblMissedPinGames As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lblTotalAvg As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblGamesOverAvg As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblGamesOverGoal As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblGamesOverUser As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents cboScore As System.Windows.Forms.ComboBox
    Friend WithEvents chkP As System.Windows.Forms.CheckBox
    Friend WithEvents chkT As System.Windows.Forms.CheckBox
    Friend WithEvents chkL As System.Windows.Forms.CheckBox
    Friend WithEvents lblCert As System.Windows.Forms.Label
    Friend WithEvents lblDateDrilled As System.Windows.Forms.Label
    Friend WithEvents lblSerial As System.Windows.Forms.Label
    Friend WithEvents lblFingerType As System.Windows.Forms.Label
    Friend WithEvents lblColor As System.Windows.Forms.Label
End Class
