<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.mnuNewEvent = New System.Windows.Forms.MenuItem
        Me.mnuEditEvent = New System.Windows.Forms.MenuItem
        Me.mnuNewDay = New System.Windows.Forms.MenuItem
        Me.mnuEditDay = New System.Windows.Forms.MenuItem
        Me.mnuBalls = New System.Windows.Forms.MenuItem
        Me.mnuSep1 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboBowler = New System.Windows.Forms.ComboBox
        Me.cboType = New System.Windows.Forms.ComboBox
        Me.cboEvent = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lstDays = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lstGames = New System.Windows.Forms.ListBox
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
        Me.MenuItem1.Text = "Game"
        '
        'MenuItem2
        '
        Me.MenuItem2.MenuItems.Add(Me.mnuNewEvent)
        Me.MenuItem2.MenuItems.Add(Me.mnuEditEvent)
        Me.MenuItem2.MenuItems.Add(Me.mnuNewDay)
        Me.MenuItem2.MenuItems.Add(Me.mnuEditDay)
        Me.MenuItem2.MenuItems.Add(Me.mnuBalls)
        Me.MenuItem2.MenuItems.Add(Me.mnuSep1)
        Me.MenuItem2.MenuItems.Add(Me.mnuExit)
        Me.MenuItem2.Text = "Menu"
        '
        'mnuNewEvent
        '
        Me.mnuNewEvent.Text = "New Event"
        '
        'mnuEditEvent
        '
        Me.mnuEditEvent.Text = "Edit Event"
        '
        'mnuNewDay
        '
        Me.mnuNewDay.Text = "New Day"
        '
        'mnuEditDay
        '
        Me.mnuEditDay.Text = "Edit Day"
        '
        'mnuBalls
        '
        Me.mnuBalls.Text = "Balls"
        '
        'mnuSep1
        '
        Me.mnuSep1.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Text = "Exit"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cboBowler)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 24)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.Text = "Bowler:"
        '
        'cboBowler
        '
        Me.cboBowler.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBowler.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboBowler.Location = New System.Drawing.Point(56, 2)
        Me.cboBowler.Name = "cboBowler"
        Me.cboBowler.Size = New System.Drawing.Size(181, 20)
        Me.cboBowler.TabIndex = 0
        '
        'cboType
        '
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboType.Items.Add("Practices")
        Me.cboType.Items.Add("Leagues")
        Me.cboType.Items.Add("Tournaments")
        Me.cboType.Location = New System.Drawing.Point(3, 28)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(95, 20)
        Me.cboType.TabIndex = 1
        '
        'cboEvent
        '
        Me.cboEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEvent.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboEvent.Location = New System.Drawing.Point(101, 28)
        Me.cboEvent.Name = "cboEvent"
        Me.cboEvent.Size = New System.Drawing.Size(136, 20)
        Me.cboEvent.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(3, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.Text = "Days:"
        '
        'lstDays
        '
        Me.lstDays.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lstDays.Location = New System.Drawing.Point(3, 68)
        Me.lstDays.Name = "lstDays"
        Me.lstDays.Size = New System.Drawing.Size(115, 196)
        Me.lstDays.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(122, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.Text = "Games:"
        '
        'lstGames
        '
        Me.lstGames.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lstGames.Location = New System.Drawing.Point(122, 68)
        Me.lstGames.Name = "lstGames"
        Me.lstGames.Size = New System.Drawing.Size(115, 196)
        Me.lstGames.TabIndex = 4
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.lstGames)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lstDays)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboEvent)
        Me.Controls.Add(Me.cboType)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmMain"
        Me.Text = "FenreVio"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNewEvent As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditEvent As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNewDay As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditDay As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBalls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSep1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboBowler As System.Windows.Forms.ComboBox
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents cboEvent As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstDays As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lstGames As System.Windows.Forms.ListBox
End Class
