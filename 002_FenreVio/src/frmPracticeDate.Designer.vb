<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPracticeDate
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtNumberOfGames = New System.Windows.Forms.TextBox
        Me.cboLanes = New System.Windows.Forms.ComboBox
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnNewCenter = New System.Windows.Forms.Button
        Me.cboCenter = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtWantedAvg = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnAddNewPattern = New System.Windows.Forms.Button
        Me.cboOilPattern = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPDate = New System.Windows.Forms.DateTimePicker
        Me.Panel1 = New System.Windows.Forms.Panel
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
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Save"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Cancel"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.Location = New System.Drawing.Point(0, 22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 166)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.Controls.Add(Me.txtNumberOfGames)
        Me.TabPage1.Controls.Add(Me.cboLanes)
        Me.TabPage1.Controls.Add(Me.txtDescription)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.btnNewCenter)
        Me.TabPage1.Controls.Add(Me.cboCenter)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtWantedAvg)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.cboStatus)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 144)
        Me.TabPage1.Text = "Info"
        '
        'txtNumberOfGames
        '
        Me.txtNumberOfGames.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtNumberOfGames.Location = New System.Drawing.Point(124, 121)
        Me.txtNumberOfGames.Multiline = True
        Me.txtNumberOfGames.Name = "txtNumberOfGames"
        Me.txtNumberOfGames.Size = New System.Drawing.Size(109, 20)
        Me.txtNumberOfGames.TabIndex = 7
        '
        'cboLanes
        '
        Me.cboLanes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboLanes.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboLanes.Location = New System.Drawing.Point(6, 121)
        Me.cboLanes.Name = "cboLanes"
        Me.cboLanes.Size = New System.Drawing.Size(112, 20)
        Me.cboLanes.TabIndex = 6
        Me.cboLanes.Visible = False
        '
        'txtDescription
        '
        Me.txtDescription.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtDescription.Location = New System.Drawing.Point(7, 15)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(227, 19)
        Me.txtDescription.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(7, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.Text = "Description:"
        '
        'btnNewCenter
        '
        Me.btnNewCenter.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.btnNewCenter.Location = New System.Drawing.Point(199, 51)
        Me.btnNewCenter.Name = "btnNewCenter"
        Me.btnNewCenter.Size = New System.Drawing.Size(35, 20)
        Me.btnNewCenter.TabIndex = 3
        Me.btnNewCenter.Text = "View"
        '
        'cboCenter
        '
        Me.cboCenter.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboCenter.Location = New System.Drawing.Point(7, 51)
        Me.cboCenter.Name = "cboCenter"
        Me.cboCenter.Size = New System.Drawing.Size(188, 20)
        Me.cboCenter.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(7, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.Text = "Bowling Center:"
        '
        'txtWantedAvg
        '
        Me.txtWantedAvg.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtWantedAvg.Location = New System.Drawing.Point(124, 89)
        Me.txtWantedAvg.Name = "txtWantedAvg"
        Me.txtWantedAvg.Size = New System.Drawing.Size(110, 19)
        Me.txtWantedAvg.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(124, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 16)
        Me.Label4.Text = "Wanted Avg:"
        '
        'cboStatus
        '
        Me.cboStatus.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboStatus.Location = New System.Drawing.Point(6, 88)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(112, 20)
        Me.cboStatus.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(6, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 16)
        Me.Label2.Text = "Status:"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(124, 106)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 16)
        Me.Label15.Text = "# of Games:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(6, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.Text = "Lanes:"
        Me.Label6.Visible = False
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
        Me.TabPage2.Size = New System.Drawing.Size(240, 144)
        Me.TabPage2.Text = "Oil / Comments"
        '
        'btnAddNewPattern
        '
        Me.btnAddNewPattern.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.btnAddNewPattern.Location = New System.Drawing.Point(199, 26)
        Me.btnAddNewPattern.Name = "btnAddNewPattern"
        Me.btnAddNewPattern.Size = New System.Drawing.Size(38, 20)
        Me.btnAddNewPattern.TabIndex = 39
        Me.btnAddNewPattern.Text = "View"
        '
        'cboOilPattern
        '
        Me.cboOilPattern.Location = New System.Drawing.Point(7, 24)
        Me.cboOilPattern.Name = "cboOilPattern"
        Me.cboOilPattern.Size = New System.Drawing.Size(186, 22)
        Me.cboOilPattern.TabIndex = 38
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(7, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.Text = "Oil Pattern:"
        '
        'txtComments
        '
        Me.txtComments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtComments.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtComments.Location = New System.Drawing.Point(7, 77)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(227, 50)
        Me.txtComments.TabIndex = 35
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(7, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.Text = "Comments"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.DarkSeaGreen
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
        Me.TabPage3.Size = New System.Drawing.Size(232, 142)
        Me.TabPage3.Text = "Money"
        '
        'txtSideWon
        '
        Me.txtSideWon.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtSideWon.Location = New System.Drawing.Point(160, 73)
        Me.txtSideWon.Name = "txtSideWon"
        Me.txtSideWon.Size = New System.Drawing.Size(52, 19)
        Me.txtSideWon.TabIndex = 6
        Me.txtSideWon.Text = "0"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(7, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 16)
        Me.Label12.Text = "Side Pots:"
        '
        'txtSideCost
        '
        Me.txtSideCost.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtSideCost.Location = New System.Drawing.Point(82, 73)
        Me.txtSideCost.Name = "txtSideCost"
        Me.txtSideCost.Size = New System.Drawing.Size(52, 19)
        Me.txtSideCost.TabIndex = 5
        Me.txtSideCost.Text = "0"
        '
        'txtBracketsWon
        '
        Me.txtBracketsWon.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtBracketsWon.Location = New System.Drawing.Point(160, 48)
        Me.txtBracketsWon.Name = "txtBracketsWon"
        Me.txtBracketsWon.Size = New System.Drawing.Size(52, 19)
        Me.txtBracketsWon.TabIndex = 4
        Me.txtBracketsWon.Text = "0"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(7, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 16)
        Me.Label11.Text = "Brackets:"
        '
        'txtBracketsCost
        '
        Me.txtBracketsCost.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtBracketsCost.Location = New System.Drawing.Point(82, 48)
        Me.txtBracketsCost.Name = "txtBracketsCost"
        Me.txtBracketsCost.Size = New System.Drawing.Size(52, 19)
        Me.txtBracketsCost.TabIndex = 3
        Me.txtBracketsCost.Text = "0"
        '
        'txtEntryWon
        '
        Me.txtEntryWon.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtEntryWon.Location = New System.Drawing.Point(160, 23)
        Me.txtEntryWon.Name = "txtEntryWon"
        Me.txtEntryWon.Size = New System.Drawing.Size(52, 19)
        Me.txtEntryWon.TabIndex = 2
        Me.txtEntryWon.Text = "0"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(7, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 16)
        Me.Label10.Text = "Entry Fee:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(160, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 16)
        Me.Label9.Text = "Won"
        '
        'txtEntryCost
        '
        Me.txtEntryCost.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtEntryCost.Location = New System.Drawing.Point(82, 23)
        Me.txtEntryCost.Name = "txtEntryCost"
        Me.txtEntryCost.Size = New System.Drawing.Size(52, 19)
        Me.txtEntryCost.TabIndex = 1
        Me.txtEntryCost.Text = "0"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(82, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 16)
        Me.Label8.Text = "Cost"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(7, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 17)
        Me.Label1.Text = "Event Date:"
        '
        'txtPDate
        '
        Me.txtPDate.CustomFormat = "MM-dd-yyyy"
        Me.txtPDate.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtPDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtPDate.Location = New System.Drawing.Point(106, -1)
        Me.txtPDate.Name = "txtPDate"
        Me.txtPDate.Size = New System.Drawing.Size(106, 20)
        Me.txtPDate.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtPDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 22)
        '
        'frmPracticeDate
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
        Me.Name = "frmPracticeDate"
        Me.Text = "Practice"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtWantedAvg As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnNewCenter As System.Windows.Forms.Button
    Friend WithEvents cboCenter As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents cboLanes As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtEntryWon As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEntryCost As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSideWon As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtSideCost As System.Windows.Forms.TextBox
    Friend WithEvents txtBracketsWon As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtBracketsCost As System.Windows.Forms.TextBox
    Friend WithEvents txtNumberOfGames As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnAddNewPattern As System.Windows.Forms.Button
    Friend WithEvents cboOilPattern As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
