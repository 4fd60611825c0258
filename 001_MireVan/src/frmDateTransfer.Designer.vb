<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDateTransfer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDateTransfer))
        Me.lstEvents = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.lblHeader = New System.Windows.Forms.Label
        Me.btnTransfer = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblYES = New System.Windows.Forms.Label
        Me.lblNO = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lstEvents
        '
        Me.lstEvents.CheckBoxes = True
        Me.lstEvents.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstEvents.GridLines = True
        Me.lstEvents.Location = New System.Drawing.Point(3, 73)
        Me.lstEvents.Name = "lstEvents"
        Me.lstEvents.Size = New System.Drawing.Size(279, 139)
        Me.lstEvents.TabIndex = 0
        Me.lstEvents.UseCompatibleStateImageBehavior = False
        Me.lstEvents.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Event Dates"
        Me.ColumnHeader1.Width = 260
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.DarkGreen
        Me.lblHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeader.ForeColor = System.Drawing.Color.Honeydew
        Me.lblHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(284, 20)
        Me.lblHeader.TabIndex = 12
        Me.lblHeader.Text = "LEAGUE"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnTransfer
        '
        Me.btnTransfer.Location = New System.Drawing.Point(3, 216)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(75, 23)
        Me.btnTransfer.TabIndex = 13
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(207, 216)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblYES
        '
        Me.lblYES.BackColor = System.Drawing.Color.Transparent
        Me.lblYES.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblYES.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYES.Location = New System.Drawing.Point(0, 20)
        Me.lblYES.Name = "lblYES"
        Me.lblYES.Size = New System.Drawing.Size(284, 50)
        Me.lblYES.TabIndex = 15
        Me.lblYES.Text = "Check which dates to transfer.  This will overwrite any data entered for this dat" & _
            "e on the desktop version of the software.  Are you Sure?"
        Me.lblYES.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNO
        '
        Me.lblNO.BackColor = System.Drawing.Color.Transparent
        Me.lblNO.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNO.Location = New System.Drawing.Point(0, 70)
        Me.lblNO.Name = "lblNO"
        Me.lblNO.Size = New System.Drawing.Size(284, 31)
        Me.lblNO.TabIndex = 17
        Me.lblNO.Text = "An event with this name does not exist in MireVan.  Please go back and add it firs" & _
            "t."
        Me.lblNO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmDateTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 242)
        Me.Controls.Add(Me.lblNO)
        Me.Controls.Add(Me.lblYES)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnTransfer)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.lstEvents)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDateTransfer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Date Transfer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstEvents As System.Windows.Forms.ListView
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblYES As System.Windows.Forms.Label
    Friend WithEvents lblNO As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
End Class
