<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScoreSheetType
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.rbBoxes = New System.Windows.Forms.RadioButton
        Me.rbPins = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.nudGames = New System.Windows.Forms.NumericUpDown
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.nudGames, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Score sheet type:"
        '
        'rbBoxes
        '
        Me.rbBoxes.Location = New System.Drawing.Point(16, 28)
        Me.rbBoxes.Name = "rbBoxes"
        Me.rbBoxes.Size = New System.Drawing.Size(212, 20)
        Me.rbBoxes.TabIndex = 1
        Me.rbBoxes.Text = "Frame boxes only"
        '
        'rbPins
        '
        Me.rbPins.Checked = True
        Me.rbPins.Location = New System.Drawing.Point(16, 50)
        Me.rbPins.Name = "rbPins"
        Me.rbPins.Size = New System.Drawing.Size(212, 20)
        Me.rbPins.TabIndex = 2
        Me.rbPins.TabStop = True
        Me.rbPins.Text = "Frame boxes with pin diagrams"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Games:"
        '
        'nudGames
        '
        Me.nudGames.Location = New System.Drawing.Point(72, 80)
        Me.nudGames.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudGames.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudGames.Name = "nudGames"
        Me.nudGames.Size = New System.Drawing.Size(48, 21)
        Me.nudGames.TabIndex = 4
        Me.nudGames.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(72, 112)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "Print"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(153, 112)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'frmScoreSheetType
        '
        Me.AcceptButton = Me.btnPrint
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(236, 145)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbBoxes)
        Me.Controls.Add(Me.rbPins)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nudGames)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmScoreSheetType"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Score Sheet"
        CType(Me.nudGames, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbBoxes As System.Windows.Forms.RadioButton
    Friend WithEvents rbPins As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudGames As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
