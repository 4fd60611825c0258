<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEventSummary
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lstTotals = New System.Windows.Forms.ListBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.lblPin1 = New System.Windows.Forms.Label
        Me.lblPin2 = New System.Windows.Forms.Label
        Me.lblPin3 = New System.Windows.Forms.Label
        Me.lblPin4 = New System.Windows.Forms.Label
        Me.lblPin5 = New System.Windows.Forms.Label
        Me.lblPin6 = New System.Windows.Forms.Label
        Me.lblPin7 = New System.Windows.Forms.Label
        Me.lblPin8 = New System.Windows.Forms.Label
        Me.lblPin9 = New System.Windows.Forms.Label
        Me.lblPin10 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lstGames = New System.Windows.Forms.ListBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Back"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 188)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TabPage1.Controls.Add(Me.lstTotals)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 165)
        Me.TabPage1.Text = "Totals"
        '
        'lstTotals
        '
        Me.lstTotals.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstTotals.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lstTotals.Location = New System.Drawing.Point(0, 0)
        Me.lstTotals.Name = "lstTotals"
        Me.lstTotals.Size = New System.Drawing.Size(240, 165)
        Me.lstTotals.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TabPage2.Controls.Add(Me.lblPin1)
        Me.TabPage2.Controls.Add(Me.lblPin2)
        Me.TabPage2.Controls.Add(Me.lblPin3)
        Me.TabPage2.Controls.Add(Me.lblPin4)
        Me.TabPage2.Controls.Add(Me.lblPin5)
        Me.TabPage2.Controls.Add(Me.lblPin6)
        Me.TabPage2.Controls.Add(Me.lblPin7)
        Me.TabPage2.Controls.Add(Me.lblPin8)
        Me.TabPage2.Controls.Add(Me.lblPin9)
        Me.TabPage2.Controls.Add(Me.lblPin10)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(240, 165)
        Me.TabPage2.Text = "Pins Missed"
        '
        'lblPin1
        '
        Me.lblPin1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin1.Location = New System.Drawing.Point(95, 110)
        Me.lblPin1.Name = "lblPin1"
        Me.lblPin1.Size = New System.Drawing.Size(48, 28)
        Me.lblPin1.Text = "1"
        Me.lblPin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPin2
        '
        Me.lblPin2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin2.Location = New System.Drawing.Point(67, 76)
        Me.lblPin2.Name = "lblPin2"
        Me.lblPin2.Size = New System.Drawing.Size(48, 28)
        Me.lblPin2.Text = "2"
        Me.lblPin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPin3
        '
        Me.lblPin3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin3.Location = New System.Drawing.Point(124, 76)
        Me.lblPin3.Name = "lblPin3"
        Me.lblPin3.Size = New System.Drawing.Size(48, 28)
        Me.lblPin3.Text = "3"
        Me.lblPin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPin4
        '
        Me.lblPin4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin4.Location = New System.Drawing.Point(38, 42)
        Me.lblPin4.Name = "lblPin4"
        Me.lblPin4.Size = New System.Drawing.Size(48, 28)
        Me.lblPin4.Text = "4"
        Me.lblPin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPin5
        '
        Me.lblPin5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin5.Location = New System.Drawing.Point(95, 42)
        Me.lblPin5.Name = "lblPin5"
        Me.lblPin5.Size = New System.Drawing.Size(48, 28)
        Me.lblPin5.Text = "5"
        Me.lblPin5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPin6
        '
        Me.lblPin6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin6.Location = New System.Drawing.Point(152, 42)
        Me.lblPin6.Name = "lblPin6"
        Me.lblPin6.Size = New System.Drawing.Size(48, 28)
        Me.lblPin6.Text = "6"
        Me.lblPin6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPin7
        '
        Me.lblPin7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin7.Location = New System.Drawing.Point(10, 8)
        Me.lblPin7.Name = "lblPin7"
        Me.lblPin7.Size = New System.Drawing.Size(48, 28)
        Me.lblPin7.Text = "7"
        Me.lblPin7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPin8
        '
        Me.lblPin8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin8.Location = New System.Drawing.Point(67, 8)
        Me.lblPin8.Name = "lblPin8"
        Me.lblPin8.Size = New System.Drawing.Size(48, 28)
        Me.lblPin8.Text = "8"
        Me.lblPin8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPin9
        '
        Me.lblPin9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin9.Location = New System.Drawing.Point(124, 8)
        Me.lblPin9.Name = "lblPin9"
        Me.lblPin9.Size = New System.Drawing.Size(48, 28)
        Me.lblPin9.Text = "9"
        Me.lblPin9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPin10
        '
        Me.lblPin10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPin10.Location = New System.Drawing.Point(181, 8)
        Me.lblPin10.Name = "lblPin10"
        Me.lblPin10.Size = New System.Drawing.Size(48, 28)
        Me.lblPin10.Text = "10"
        Me.lblPin10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TabPage3.Controls.Add(Me.lstGames)
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(240, 165)
        Me.TabPage3.Text = "Games"
        '
        'lstGames
        '
        Me.lstGames.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstGames.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lstGames.Location = New System.Drawing.Point(0, 0)
        Me.lstGames.Name = "lstGames"
        Me.lstGames.Size = New System.Drawing.Size(240, 165)
        Me.lstGames.TabIndex = 0
        '
        'frmEventSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(240, 188)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmEventSummary"
        Me.Text = "Event Summary"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lstTotals As System.Windows.Forms.ListBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lblPin1 As System.Windows.Forms.Label
    Friend WithEvents lblPin2 As System.Windows.Forms.Label
    Friend WithEvents lblPin3 As System.Windows.Forms.Label
    Friend WithEvents lblPin4 As System.Windows.Forms.Label
    Friend WithEvents lblPin5 As System.Windows.Forms.Label
    Friend WithEvents lblPin6 As System.Windows.Forms.Label
    Friend WithEvents lblPin7 As System.Windows.Forms.Label
    Friend WithEvents lblPin8 As System.Windows.Forms.Label
    Friend WithEvents lblPin9 As System.Windows.Forms.Label
    Friend WithEvents lblPin10 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lstGames As System.Windows.Forms.ListBox
End Class
