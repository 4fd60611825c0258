<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGameSummary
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.lblGame = New System.Windows.Forms.Label()
        Me.lblScore = New System.Windows.Forms.Label()
        Me.lblStrikes = New System.Windows.Forms.Label()
        Me.lblSpares = New System.Windows.Forms.Label()
        Me.lblSinglePins = New System.Windows.Forms.Label()
        Me.lblOpens = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Back"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Next Game"
        '
        'lblGame
        '
        Me.lblGame.BackColor = System.Drawing.Color.CornflowerBlue
        Me.lblGame.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblGame.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblGame.Location = New System.Drawing.Point(0, 0)
        Me.lblGame.Name = "lblGame"
        Me.lblGame.Size = New System.Drawing.Size(240, 20)
        Me.lblGame.Text = "G A M E   1"
        Me.lblGame.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore
        '
        Me.lblScore.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblScore.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblScore.Location = New System.Drawing.Point(0, 29)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(240, 16)
        Me.lblScore.Text = "Score:"
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblStrikes
        '
        Me.lblStrikes.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblStrikes.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblStrikes.Location = New System.Drawing.Point(0, 49)
        Me.lblStrikes.Name = "lblStrikes"
        Me.lblStrikes.Size = New System.Drawing.Size(240, 16)
        Me.lblStrikes.Text = "Strikes:"
        Me.lblStrikes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSpares
        '
        Me.lblSpares.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSpares.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblSpares.Location = New System.Drawing.Point(0, 69)
        Me.lblSpares.Name = "lblSpares"
        Me.lblSpares.Size = New System.Drawing.Size(240, 16)
        Me.lblSpares.Text = "Spares:"
        Me.lblSpares.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSinglePins
        '
        Me.lblSinglePins.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSinglePins.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblSinglePins.Location = New System.Drawing.Point(3, 89)
        Me.lblSinglePins.Name = "lblSinglePins"
        Me.lblSinglePins.Size = New System.Drawing.Size(237, 16)
        Me.lblSinglePins.Text = "Single Pins:"
        Me.lblSinglePins.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblOpens
        '
        Me.lblOpens.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblOpens.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblOpens.Location = New System.Drawing.Point(0, 109)
        Me.lblOpens.Name = "lblOpens"
        Me.lblOpens.Size = New System.Drawing.Size(240, 16)
        Me.lblOpens.Text = "Opens:"
        Me.lblOpens.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmGameSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(240, 188)
        Me.Controls.Add(Me.lblOpens)
        Me.Controls.Add(Me.lblSinglePins)
        Me.Controls.Add(Me.lblSpares)
        Me.Controls.Add(Me.lblStrikes)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.lblGame)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmGameSummary"
        Me.Text = "Game Summary"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents lblStrikes As System.Windows.Forms.Label
    Friend WithEvents lblSpares As System.Windows.Forms.Label
    Friend WithEvents lblSinglePins As System.Windows.Forms.Label
    Friend WithEvents lblOpens As System.Windows.Forms.Label
End Class
