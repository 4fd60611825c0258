<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCatchUp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XpSoftBarrier1 As SteepValley.Windows.Forms.ThemedControls.XPSoftBarrier
    Friend WithEvents txtWeeks As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPinFall As System.Windows.Forms.TextBox
    Friend WithEvents dtStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCatchUp))
        Me.XpSoftBarrier1 = New SteepValley.Windows.Forms.ThemedControls.XPSoftBarrier
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnGo = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtStart = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPinFall = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtWeeks = New System.Windows.Forms.TextBox
        Me.XpSoftBarrier1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpSoftBarrier1
        '
        Me.XpSoftBarrier1.BackColor = System.Drawing.Color.Transparent
        Me.XpSoftBarrier1.Controls.Add(Me.btnCancel)
        Me.XpSoftBarrier1.Controls.Add(Me.btnGo)
        Me.XpSoftBarrier1.Controls.Add(Me.Label3)
        Me.XpSoftBarrier1.Controls.Add(Me.dtStart)
        Me.XpSoftBarrier1.Controls.Add(Me.Label2)
        Me.XpSoftBarrier1.Controls.Add(Me.txtPinFall)
        Me.XpSoftBarrier1.Controls.Add(Me.Label1)
        Me.XpSoftBarrier1.Controls.Add(Me.txtWeeks)
        Me.XpSoftBarrier1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpSoftBarrier1.DockPadding.Top = 48
        Me.XpSoftBarrier1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpSoftBarrier1.HeaderText = "Pre-Load Your Scores"
        Me.XpSoftBarrier1.Location = New System.Drawing.Point(0, 0)
        Me.XpSoftBarrier1.Name = "XpSoftBarrier1"
        Me.XpSoftBarrier1.ShowHeader = True
        Me.XpSoftBarrier1.Size = New System.Drawing.Size(262, 160)
        Me.XpSoftBarrier1.TabIndex = 0
        Me.XpSoftBarrier1.ThemeFormat.BottomBodyColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.HeaderHeight = 48
        Me.XpSoftBarrier1.ThemeFormat.HeaderTextColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.HeaderTextFont = New System.Drawing.Font("Franklin Gothic Medium", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XpSoftBarrier1.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.TopBodyColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(210, Byte), Integer))
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(8, 136)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 22)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(140, 136)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(116, 22)
        Me.btnGo.TabIndex = 6
        Me.btnGo.Text = "Load Scores"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Start From Date:"
        '
        'dtStart
        '
        Me.dtStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtStart.Location = New System.Drawing.Point(140, 60)
        Me.dtStart.Name = "dtStart"
        Me.dtStart.Size = New System.Drawing.Size(116, 21)
        Me.dtStart.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Total Pin Fall:"
        '
        'txtPinFall
        '
        Me.txtPinFall.Location = New System.Drawing.Point(140, 108)
        Me.txtPinFall.Name = "txtPinFall"
        Me.txtPinFall.Size = New System.Drawing.Size(116, 21)
        Me.txtPinFall.TabIndex = 2
        Me.txtPinFall.Text = "1800"
        Me.txtPinFall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Number of Weeks:"
        '
        'txtWeeks
        '
        Me.txtWeeks.Location = New System.Drawing.Point(140, 84)
        Me.txtWeeks.Name = "txtWeeks"
        Me.txtWeeks.Size = New System.Drawing.Size(116, 21)
        Me.txtWeeks.TabIndex = 0
        Me.txtWeeks.Text = "3"
        Me.txtWeeks.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmCatchUp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(262, 160)
        Me.Controls.Add(Me.XpSoftBarrier1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCatchUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pre-Load"
        Me.XpSoftBarrier1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
