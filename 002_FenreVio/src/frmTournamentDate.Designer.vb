<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTournamentDate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtPointsLost = New System.Windows.Forms.TextBox
        Me.txtPointsWon = New System.Windows.Forms.TextBox
        Me.txtNumberOfGames = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnNewCenter = New System.Windows.Forms.Button
        Me.cboCenter = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboLanes = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnAddNewPattern = New System.Windows.Forms.Button
        Me.cboOilPattern = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtEquipment = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDryCleaning = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtFood = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtGas = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtHotel = New System.Windows.Forms.TextBox
        Me.txtSideWon = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtSideCost = New System.Windows.Forms.TextBox
        Me.txtBracketsWon = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtBracketsCost = New System.Windows.Forms.TextBox
        Me.txtEntryWon = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtEntryCost = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPDate = New System.Windows.Forms.DateTimePicker
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem3)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Save"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Cancel"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "Delete"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.Location = New System.Drawing.Point(0, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 157)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.Controls.Add(Me.txtPointsLost)
        Me.TabPage1.Controls.Add(Me.txtPointsWon)
        Me.TabPage1.Controls.Add(Me.txtNumberOfGames)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.btnNewCenter)
        Me.TabPage1.Controls.Add(Me.cboCenter)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.cboLanes)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 136)
        Me.TabPage1.Text = "Info"
        '
        'txtPointsLost
        '
        Me.txtPointsLost.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtPointsLost.Location = New System.Drawing.Point(166, 58)
        Me.txtPointsLost.Name = "txtPointsLost"
        Me.txtPointsLost.Size = New System.Drawing.Size(69, 19)
        Me.txtPointsLost.TabIndex = 73
        '
        'txtPointsWon
        '
        Me.txtPointsWon.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtPointsWon.Location = New System.Drawing.Point(94, 58)
        Me.txtPointsWon.Name = "txtPointsWon"
        Me.txtPointsWon.Size = New System.Drawing.Size(66, 19)
        Me.txtPointsWon.TabIndex = 72
        '
        'txtNumberOfGames
        '
        Me.txtNumberOfGames.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtNumberOfGames.Location = New System.Drawing.Point(7, 58)
        Me.txtNumberOfGames.Name = "txtNumberOfGames"
        Me.txtNumberOfGames.Size = New System.Drawing.Size(81, 19)
        Me.txtNumberOfGames.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(7, 39)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.Text = "# of Games:"
        '
        'btnNewCenter
        '
        Me.btnNewCenter.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.btnNewCenter.Location = New System.Drawing.Point(200, 16)
        Me.btnNewCenter.Name = "btnNewCenter"
        Me.btnNewCenter.Size = New System.Drawing.Size(35, 20)
        Me.btnNewCenter.TabIndex = 63
        Me.btnNewCenter.Text = "View"
        '
        'cboCenter
        '
        Me.cboCenter.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboCenter.Location = New System.Drawing.Point(7, 16)
        Me.cboCenter.Name = "cboCenter"
        Me.cboCenter.Size = New System.Drawing.Size(188, 20)
        Me.cboCenter.TabIndex = 62
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(7, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.Text = "Bowling Center:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(181, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 16)
        Me.Label4.Text = "Lost:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(94, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.Text = "Points Won:"
        '
        'cboLanes
        '
        Me.cboLanes.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboLanes.Location = New System.Drawing.Point(7, 101)
        Me.cboLanes.Name = "cboLanes"
        Me.cboLanes.Size = New System.Drawing.Size(108, 20)
        Me.cboLanes.TabIndex = 36
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(7, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.Text = "Lanes:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.Controls.Add(Me.btnAddNewPattern)
        Me.TabPage2.Controls.Add(Me.cboOilPattern)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.txtComments)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(240, 136)
        Me.TabPage2.Text = "Oil / Comments"
        '
        'btnAddNewPattern
        '
        Me.btnAddNewPattern.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.btnAddNewPattern.Location = New System.Drawing.Point(195, 25)
        Me.btnAddNewPattern.Name = "btnAddNewPattern"
        Me.btnAddNewPattern.Size = New System.Drawing.Size(38, 20)
        Me.btnAddNewPattern.TabIndex = 61
        Me.btnAddNewPattern.Text = "View"
        '
        'cboOilPattern
        '
        Me.cboOilPattern.Location = New System.Drawing.Point(7, 23)
        Me.cboOilPattern.Name = "cboOilPattern"
        Me.cboOilPattern.Size = New System.Drawing.Size(186, 22)
        Me.cboOilPattern.TabIndex = 60
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(7, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.Text = "Oil Pattern:"
        '
        'txtComments
        '
        Me.txtComments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComments.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtComments.Location = New System.Drawing.Point(7, 83)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(227, 50)
        Me.txtComments.TabIndex = 57
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(8, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.Text = "Comments"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.txtEquipment)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.txtDryCleaning)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.txtFood)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.txtGas)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.txtHotel)
        Me.TabPage3.Controls.Add(Me.txtSideWon)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.txtSideCost)
        Me.TabPage3.Controls.Add(Me.txtBracketsWon)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.txtBracketsCost)
        Me.TabPage3.Controls.Add(Me.txtEntryWon)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.txtEntryCost)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(240, 136)
        Me.TabPage3.Text = "Money"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label18.Location = New System.Drawing.Point(109, 110)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 16)
        Me.Label18.Text = "Equipment:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEquipment
        '
        Me.txtEquipment.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtEquipment.Location = New System.Drawing.Point(205, 110)
        Me.txtEquipment.Name = "txtEquipment"
        Me.txtEquipment.Size = New System.Drawing.Size(32, 19)
        Me.txtEquipment.TabIndex = 41
        Me.txtEquipment.Text = "0"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(109, 85)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 16)
        Me.Label14.Text = "Dry Cleaning:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDryCleaning
        '
        Me.txtDryCleaning.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtDryCleaning.Location = New System.Drawing.Point(205, 85)
        Me.txtDryCleaning.Name = "txtDryCleaning"
        Me.txtDryCleaning.Size = New System.Drawing.Size(32, 19)
        Me.txtDryCleaning.TabIndex = 37
        Me.txtDryCleaning.Text = "0"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label17.Location = New System.Drawing.Point(155, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 16)
        Me.Label17.Text = "Food:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFood
        '
        Me.txtFood.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtFood.Location = New System.Drawing.Point(205, 60)
        Me.txtFood.Name = "txtFood"
        Me.txtFood.Size = New System.Drawing.Size(32, 19)
        Me.txtFood.TabIndex = 36
        Me.txtFood.Text = "0"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(155, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 16)
        Me.Label13.Text = "Gas:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtGas
        '
        Me.txtGas.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtGas.Location = New System.Drawing.Point(205, 38)
        Me.txtGas.Name = "txtGas"
        Me.txtGas.Size = New System.Drawing.Size(32, 19)
        Me.txtGas.TabIndex = 32
        Me.txtGas.Text = "0"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(155, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 16)
        Me.Label2.Text = "Hotel:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHotel
        '
        Me.txtHotel.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtHotel.Location = New System.Drawing.Point(205, 16)
        Me.txtHotel.Name = "txtHotel"
        Me.txtHotel.Size = New System.Drawing.Size(32, 19)
        Me.txtHotel.TabIndex = 29
        Me.txtHotel.Text = "0"
        '
        'txtSideWon
        '
        Me.txtSideWon.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtSideWon.Location = New System.Drawing.Point(114, 63)
        Me.txtSideWon.Name = "txtSideWon"
        Me.txtSideWon.Size = New System.Drawing.Size(35, 19)
        Me.txtSideWon.TabIndex = 22
        Me.txtSideWon.Text = "0"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(3, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 16)
        Me.Label12.Text = "Pots:"
        '
        'txtSideCost
        '
        Me.txtSideCost.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtSideCost.Location = New System.Drawing.Point(74, 63)
        Me.txtSideCost.Name = "txtSideCost"
        Me.txtSideCost.Size = New System.Drawing.Size(35, 19)
        Me.txtSideCost.TabIndex = 21
        Me.txtSideCost.Text = "0"
        '
        'txtBracketsWon
        '
        Me.txtBracketsWon.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtBracketsWon.Location = New System.Drawing.Point(114, 41)
        Me.txtBracketsWon.Name = "txtBracketsWon"
        Me.txtBracketsWon.Size = New System.Drawing.Size(35, 19)
        Me.txtBracketsWon.TabIndex = 18
        Me.txtBracketsWon.Text = "0"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(3, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 16)
        Me.Label11.Text = "Brackets:"
        '
        'txtBracketsCost
        '
        Me.txtBracketsCost.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtBracketsCost.Location = New System.Drawing.Point(73, 41)
        Me.txtBracketsCost.Name = "txtBracketsCost"
        Me.txtBracketsCost.Size = New System.Drawing.Size(35, 19)
        Me.txtBracketsCost.TabIndex = 17
        Me.txtBracketsCost.Text = "0"
        '
        'txtEntryWon
        '
        Me.txtEntryWon.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtEntryWon.Location = New System.Drawing.Point(114, 19)
        Me.txtEntryWon.Name = "txtEntryWon"
        Me.txtEntryWon.Size = New System.Drawing.Size(35, 19)
        Me.txtEntryWon.TabIndex = 15
        Me.txtEntryWon.Text = "0"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(2, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 16)
        Me.Label10.Text = "Fee:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(115, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 16)
        Me.Label9.Text = "Won"
        '
        'txtEntryCost
        '
        Me.txtEntryCost.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtEntryCost.Location = New System.Drawing.Point(73, 19)
        Me.txtEntryCost.Name = "txtEntryCost"
        Me.txtEntryCost.Size = New System.Drawing.Size(35, 19)
        Me.txtEntryCost.TabIndex = 9
        Me.txtEntryCost.Text = "0"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(74, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 16)
        Me.Label8.Text = "Cost"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtPDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 31)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(2, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 17)
        Me.Label1.Text = "Event Date:"
        '
        'txtPDate
        '
        Me.txtPDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtPDate.Location = New System.Drawing.Point(106, 3)
        Me.txtPDate.Name = "txtPDate"
        Me.txtPDate.Size = New System.Drawing.Size(106, 22)
        Me.txtPDate.TabIndex = 2
        '
        'frmTournamentDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(240, 188)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmTournamentDate"
        Me.Text = "Tourney Day"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboLanes As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtSideWon As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtSideCost As System.Windows.Forms.TextBox
    Friend WithEvents txtBracketsWon As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtBracketsCost As System.Windows.Forms.TextBox
    Friend WithEvents txtEntryWon As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEntryCost As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnNewCenter As System.Windows.Forms.Button
    Friend WithEvents cboCenter As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents btnAddNewPattern As System.Windows.Forms.Button
    Friend WithEvents cboOilPattern As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtDryCleaning As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtFood As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtGas As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtHotel As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtEquipment As System.Windows.Forms.TextBox
    Friend WithEvents txtNumberOfGames As System.Windows.Forms.TextBox
    Friend WithEvents txtPointsLost As System.Windows.Forms.TextBox
    Friend WithEvents txtPointsWon As System.Windows.Forms.TextBox

End Class
