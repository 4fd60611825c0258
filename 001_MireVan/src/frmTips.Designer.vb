<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTips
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

    Friend WithEvents XpSoftBarrier1 As SteepValley.Windows.Forms.ThemedControls.XPSoftBarrier
    Friend WithEvents txtTips As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTips))
        Me.XpSoftBarrier1 = New SteepValley.Windows.Forms.ThemedControls.XPSoftBarrier
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.txtTips = New System.Windows.Forms.TextBox
        Me.XpSoftBarrier1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpSoftBarrier1
        '
        Me.XpSoftBarrier1.BackColor = System.Drawing.Color.Transparent
        Me.XpSoftBarrier1.Controls.Add(Me.ComboBox1)
        Me.XpSoftBarrier1.Controls.Add(Me.txtTips)
        Me.XpSoftBarrier1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpSoftBarrier1.DockPadding.Top = 48
        Me.XpSoftBarrier1.HeaderText = "Bowling Tips"
        Me.XpSoftBarrier1.Location = New System.Drawing.Point(0, 0)
        Me.XpSoftBarrier1.Name = "XpSoftBarrier1"
        Me.XpSoftBarrier1.ShowHeader = True
        Me.XpSoftBarrier1.Size = New System.Drawing.Size(620, 438)
        Me.XpSoftBarrier1.TabIndex = 0
        Me.XpSoftBarrier1.ThemeFormat.BottomBodyColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.HeaderHeight = 48
        Me.XpSoftBarrier1.ThemeFormat.HeaderTextColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.HeaderTextFont = New System.Drawing.Font("Franklin Gothic Medium", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XpSoftBarrier1.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.TopBodyColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(210, Byte), Integer))
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(4, 52)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(612, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'txtTips
        '
        Me.txtTips.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtTips.Location = New System.Drawing.Point(4, 76)
        Me.txtTips.Multiline = True
        Me.txtTips.Name = "txtTips"
        Me.txtTips.Size = New System.Drawing.Size(612, 360)
        Me.txtTips.TabIndex = 0
        Me.txtTips.Text = ""
        '
        'frmTips
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(620, 438)
        Me.Controls.Add(Me.XpSoftBarrier1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTips"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tips"
        Me.XpSoftBarrier1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
