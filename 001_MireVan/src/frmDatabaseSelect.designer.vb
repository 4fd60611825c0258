<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatabaseSelect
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
        Me.rbNew = New System.Windows.Forms.RadioButton
        Me.rbExisting = New System.Windows.Forms.RadioButton
        Me.rbUpgrade = New System.Windows.Forms.RadioButton
        Me.txtExistingDB = New System.Windows.Forms.TextBox
        Me.txtUpgrade = New System.Windows.Forms.TextBox
        Me.btnExisting = New System.Windows.Forms.Button
        Me.btnUpgrade = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnGo = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'rbNew
        '
        Me.rbNew.AutoSize = True
        Me.rbNew.BackColor = System.Drawing.Color.Transparent
        Me.rbNew.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNew.Location = New System.Drawing.Point(15, 55)
        Me.rbNew.Name = "rbNew"
        Me.rbNew.Size = New System.Drawing.Size(194, 20)
        Me.rbNew.TabIndex = 0
        Me.rbNew.TabStop = True
        Me.rbNew.Text = "Create a new database"
        Me.rbNew.UseVisualStyleBackColor = False
        '
        'rbExisting
        '
        Me.rbExisting.AutoSize = True
        Me.rbExisting.BackColor = System.Drawing.Color.Transparent
        Me.rbExisting.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbExisting.Location = New System.Drawing.Point(15, 114)
        Me.rbExisting.Name = "rbExisting"
        Me.rbExisting.Size = New System.Drawing.Size(219, 20)
        Me.rbExisting.TabIndex = 1
        Me.rbExisting.TabStop = True
        Me.rbExisting.Text = "Copy an existing database"
        Me.rbExisting.UseVisualStyleBackColor = False
        '
        'rbUpgrade
        '
        Me.rbUpgrade.AutoSize = True
        Me.rbUpgrade.BackColor = System.Drawing.Color.Transparent
        Me.rbUpgrade.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbUpgrade.Location = New System.Drawing.Point(15, 178)
        Me.rbUpgrade.Name = "rbUpgrade"
        Me.rbUpgrade.Size = New System.Drawing.Size(309, 20)
        Me.rbUpgrade.TabIndex = 2
        Me.rbUpgrade.TabStop = True
        Me.rbUpgrade.Text = "Upgrade a database from Mirevan2006"
        Me.rbUpgrade.UseVisualStyleBackColor = False
        '
        'txtExistingDB
        '
        Me.txtExistingDB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExistingDB.Location = New System.Drawing.Point(361, 113)
        Me.txtExistingDB.Name = "txtExistingDB"
        Me.txtExistingDB.Size = New System.Drawing.Size(333, 21)
        Me.txtExistingDB.TabIndex = 4
        Me.txtExistingDB.Visible = False
        '
        'txtUpgrade
        '
        Me.txtUpgrade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUpgrade.Location = New System.Drawing.Point(361, 179)
        Me.txtUpgrade.Name = "txtUpgrade"
        Me.txtUpgrade.Size = New System.Drawing.Size(333, 21)
        Me.txtUpgrade.TabIndex = 5
        Me.txtUpgrade.Visible = False
        '
        'btnExisting
        '
        Me.btnExisting.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExisting.Location = New System.Drawing.Point(690, 112)
        Me.btnExisting.Name = "btnExisting"
        Me.btnExisting.Size = New System.Drawing.Size(38, 21)
        Me.btnExisting.TabIndex = 7
        Me.btnExisting.Text = "..."
        Me.btnExisting.UseVisualStyleBackColor = True
        Me.btnExisting.Visible = False
        '
        'btnUpgrade
        '
        Me.btnUpgrade.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpgrade.Location = New System.Drawing.Point(690, 179)
        Me.btnUpgrade.Name = "btnUpgrade"
        Me.btnUpgrade.Size = New System.Drawing.Size(38, 21)
        Me.btnUpgrade.TabIndex = 8
        Me.btnUpgrade.Text = "..."
        Me.btnUpgrade.UseVisualStyleBackColor = True
        Me.btnUpgrade.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(15, 223)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGo.Location = New System.Drawing.Point(653, 223)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(75, 23)
        Me.btnGo.TabIndex = 10
        Me.btnGo.Text = "Go"
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(226, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(273, 25)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Database Registration"
        '
        'frmDatabaseSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 249)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnUpgrade)
        Me.Controls.Add(Me.btnExisting)
        Me.Controls.Add(Me.txtUpgrade)
        Me.Controls.Add(Me.txtExistingDB)
        Me.Controls.Add(Me.rbUpgrade)
        Me.Controls.Add(Me.rbExisting)
        Me.Controls.Add(Me.rbNew)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDatabaseSelect"
        Me.Text = "Select a database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbNew As System.Windows.Forms.RadioButton
    Friend WithEvents rbExisting As System.Windows.Forms.RadioButton
    Friend WithEvents rbUpgrade As System.Windows.Forms.RadioButton
    Friend WithEvents txtExistingDB As System.Windows.Forms.TextBox
    Friend WithEvents txtUpgrade As System.Windows.Forms.TextBox
    Friend WithEvents btnExisting As System.Windows.Forms.Button
    Friend WithEvents btnUpgrade As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
