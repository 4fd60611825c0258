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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGameSummary))
        Me.lblOpens = New System.Windows.Forms.Label()
        Me.lblSinglePins = New System.Windows.Forms.Label()
        Me.lblSpares = New System.Windows.Forms.Label()
        Me.lblStrikes = New System.Windows.Forms.Label()
        Me.lblScore = New System.Windows.Forms.Label()
        Me.lblGame = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblOpens
        '
        Me.lblOpens.BackColor = System.Drawing.Color.Transparent
        Me.lblOpens.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOpens.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpens.ForeColor = System.Drawing.Color.Honeydew
        Me.lblOpens.Location = New System.Drawing.Point(0, 108)
        Me.lblOpens.Name = "lblOpens"
        Me.lblOpens.Size = New System.Drawing.Size(356, 22)
        Me.lblOpens.TabIndex = 5
        Me.lblOpens.Text = "Opens:"
        Me.lblOpens.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSinglePins
        '
        Me.lblSinglePins.BackColor = System.Drawing.Color.Transparent
        Me.lblSinglePins.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSinglePins.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSinglePins.ForeColor = System.Drawing.Color.Honeydew
        Me.lblSinglePins.Location = New System.Drawing.Point(0, 86)
        Me.lblSinglePins.Name = "lblSinglePins"
        Me.lblSinglePins.Size = New System.Drawing.Size(356, 22)
        Me.lblSinglePins.TabIndex = 6
        Me.lblSinglePins.Text = "Single Pins:"
        Me.lblSinglePins.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSpares
        '
        Me.lblSpares.BackColor = System.Drawing.Color.Transparent
        Me.lblSpares.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSpares.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpares.ForeColor = System.Drawing.Color.Honeydew
        Me.lblSpares.Location = New System.Drawing.Point(0, 64)
        Me.lblSpares.Name = "lblSpares"
        Me.lblSpares.Size = New System.Drawing.Size(356, 22)
        Me.lblSpares.TabIndex = 7
        Me.lblSpares.Text = "Spares:"
        Me.lblSpares.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblStrikes
        '
        Me.lblStrikes.BackColor = System.Drawing.Color.Transparent
        Me.lblStrikes.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblStrikes.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrikes.ForeColor = System.Drawing.Color.Honeydew
        Me.lblStrikes.Location = New System.Drawing.Point(0, 42)
        Me.lblStrikes.Name = "lblStrikes"
        Me.lblStrikes.Size = New System.Drawing.Size(356, 22)
        Me.lblStrikes.TabIndex = 8
        Me.lblStrikes.Text = "Strikes:"
        Me.lblStrikes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore
        '
        Me.lblScore.BackColor = System.Drawing.Color.Transparent
        Me.lblScore.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblScore.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.ForeColor = System.Drawing.Color.Honeydew
        Me.lblScore.Location = New System.Drawing.Point(0, 20)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(356, 22)
        Me.lblScore.TabIndex = 9
        Me.lblScore.Text = "Score:"
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGame
        '
        Me.lblGame.BackColor = System.Drawing.Color.DarkGreen
        Me.lblGame.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblGame.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblGame.ForeColor = System.Drawing.Color.Honeydew
        Me.lblGame.Location = New System.Drawing.Point(0, 0)
        Me.lblGame.Name = "lblGame"
        Me.lblGame.Size = New System.Drawing.Size(356, 20)
        Me.lblGame.TabIndex = 11
        Me.lblGame.Text = "G A M E   1"
        Me.lblGame.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 147)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Back"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(281, 147)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Next Game"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmGameSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 171)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblOpens)
        Me.Controls.Add(Me.lblSinglePins)
        Me.Controls.Add(Me.lblSpares)
        Me.Controls.Add(Me.lblStrikes)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.lblGame)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGameSummary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Game Summary"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblOpens As System.Windows.Forms.Label
    Friend WithEvents lblSinglePins As System.Windows.Forms.Label
    Friend WithEvents lblSpares As System.Windows.Forms.Label
    Friend WithEvents lblStrikes As System.Windows.Forms.Label
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
