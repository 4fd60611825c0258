<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintSelect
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintSelect))
        Me.pnlAllScores = New System.Windows.Forms.Panel
        Me.rbDateRangeAndLC = New System.Windows.Forms.RadioButton
        Me.rbDateRange = New System.Windows.Forms.RadioButton
        Me.rbLC = New System.Windows.Forms.RadioButton
        Me.lblHeader = New System.Windows.Forms.Label
        Me.pnlDateRange = New System.Windows.Forms.Panel
        Me.dtTo = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtFrom = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlLaneCondition = New System.Windows.Forms.Panel
        Me.cboLaneCondition = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pnlEvent = New System.Windows.Forms.Panel
        Me.rbAll = New System.Windows.Forms.RadioButton
        Me.cboTournament = New System.Windows.Forms.ComboBox
        Me.cboLeague = New System.Windows.Forms.ComboBox
        Me.rbTournament = New System.Windows.Forms.RadioButton
        Me.rbLeague = New System.Windows.Forms.RadioButton
        Me.rbPractice = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.pnlMissedSpares = New System.Windows.Forms.Panel
        Me.rbTop100 = New System.Windows.Forms.RadioButton
        Me.rbTop50 = New System.Windows.Forms.RadioButton
        Me.rbTop25 = New System.Windows.Forms.RadioButton
        Me.rbTop10 = New System.Windows.Forms.RadioButton
        Me.rbTop5 = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.pnlAllScores.SuspendLayout()
        Me.pnlDateRange.SuspendLayout()
        Me.pnlLaneCondition.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlEvent.SuspendLayout()
        Me.pnlMissedSpares.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlAllScores
        '
        Me.pnlAllScores.BackColor = System.Drawing.Color.Transparent
        Me.pnlAllScores.Controls.Add(Me.rbDateRangeAndLC)
        Me.pnlAllScores.Controls.Add(Me.rbDateRange)
        Me.pnlAllScores.Controls.Add(Me.rbLC)
        Me.pnlAllScores.Controls.Add(Me.lblHeader)
        Me.pnlAllScores.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlAllScores.Location = New System.Drawing.Point(0, 0)
        Me.pnlAllScores.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlAllScores.Name = "pnlAllScores"
        Me.pnlAllScores.Size = New System.Drawing.Size(642, 122)
        Me.pnlAllScores.TabIndex = 0
        Me.pnlAllScores.Visible = False
        '
        'rbDateRangeAndLC
        '
        Me.rbDateRangeAndLC.AutoSize = True
        Me.rbDateRangeAndLC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDateRangeAndLC.Location = New System.Drawing.Point(117, 92)
        Me.rbDateRangeAndLC.Margin = New System.Windows.Forms.Padding(4)
        Me.rbDateRangeAndLC.Name = "rbDateRangeAndLC"
        Me.rbDateRangeAndLC.Size = New System.Drawing.Size(252, 20)
        Me.rbDateRangeAndLC.TabIndex = 16
        Me.rbDateRangeAndLC.TabStop = True
        Me.rbDateRangeAndLC.Text = "By Date Range AND Lane Condition"
        Me.rbDateRangeAndLC.UseVisualStyleBackColor = True
        '
        'rbDateRange
        '
        Me.rbDateRange.AutoSize = True
        Me.rbDateRange.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDateRange.Location = New System.Drawing.Point(117, 60)
        Me.rbDateRange.Margin = New System.Windows.Forms.Padding(4)
        Me.rbDateRange.Name = "rbDateRange"
        Me.rbDateRange.Size = New System.Drawing.Size(122, 20)
        Me.rbDateRange.TabIndex = 15
        Me.rbDateRange.TabStop = True
        Me.rbDateRange.Text = "By Date Range"
        Me.rbDateRange.UseVisualStyleBackColor = True
        '
        'rbLC
        '
        Me.rbLC.AutoSize = True
        Me.rbLC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLC.Location = New System.Drawing.Point(117, 28)
        Me.rbLC.Margin = New System.Windows.Forms.Padding(4)
        Me.rbLC.Name = "rbLC"
        Me.rbLC.Size = New System.Drawing.Size(141, 20)
        Me.rbLC.TabIndex = 14
        Me.rbLC.TabStop = True
        Me.rbLC.Text = "By Lane Condition"
        Me.rbLC.UseVisualStyleBackColor = True
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.DarkGreen
        Me.lblHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeader.ForeColor = System.Drawing.Color.Honeydew
        Me.lblHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(642, 21)
        Me.lblHeader.TabIndex = 13
        Me.lblHeader.Text = "ALL Scores Report"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlDateRange
        '
        Me.pnlDateRange.BackColor = System.Drawing.Color.Transparent
        Me.pnlDateRange.Controls.Add(Me.dtTo)
        Me.pnlDateRange.Controls.Add(Me.Label3)
        Me.pnlDateRange.Controls.Add(Me.dtFrom)
        Me.pnlDateRange.Controls.Add(Me.Label2)
        Me.pnlDateRange.Controls.Add(Me.Label1)
        Me.pnlDateRange.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDateRange.Location = New System.Drawing.Point(0, 176)
        Me.pnlDateRange.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlDateRange.Name = "pnlDateRange"
        Me.pnlDateRange.Size = New System.Drawing.Size(642, 64)
        Me.pnlDateRange.TabIndex = 1
        Me.pnlDateRange.Visible = False
        '
        'dtTo
        '
        Me.dtTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTo.Location = New System.Drawing.Point(372, 29)
        Me.dtTo.Name = "dtTo"
        Me.dtTo.Size = New System.Drawing.Size(134, 23)
        Me.dtTo.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(337, 34)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 16)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "To:"
        '
        'dtFrom
        '
        Me.dtFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFrom.Location = New System.Drawing.Point(165, 29)
        Me.dtFrom.Name = "dtFrom"
        Me.dtFrom.Size = New System.Drawing.Size(134, 23)
        Me.dtFrom.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(114, 34)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 16)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "From:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkGreen
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Honeydew
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(642, 22)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Select Date Range"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLaneCondition
        '
        Me.pnlLaneCondition.BackColor = System.Drawing.Color.Transparent
        Me.pnlLaneCondition.Controls.Add(Me.cboLaneCondition)
        Me.pnlLaneCondition.Controls.Add(Me.Label4)
        Me.pnlLaneCondition.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlLaneCondition.Location = New System.Drawing.Point(0, 240)
        Me.pnlLaneCondition.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlLaneCondition.Name = "pnlLaneCondition"
        Me.pnlLaneCondition.Size = New System.Drawing.Size(642, 55)
        Me.pnlLaneCondition.TabIndex = 2
        Me.pnlLaneCondition.Visible = False
        '
        'cboLaneCondition
        '
        Me.cboLaneCondition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLaneCondition.FormattingEnabled = True
        Me.cboLaneCondition.Location = New System.Drawing.Point(117, 25)
        Me.cboLaneCondition.Name = "cboLaneCondition"
        Me.cboLaneCondition.Size = New System.Drawing.Size(389, 24)
        Me.cboLaneCondition.TabIndex = 16
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkGreen
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Honeydew
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(642, 22)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Select Lane Condition"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(564, 2)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 24)
        Me.btnPrint.TabIndex = 17
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 481)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(642, 28)
        Me.Panel1.TabIndex = 18
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(3, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 24)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'pnlEvent
        '
        Me.pnlEvent.BackColor = System.Drawing.Color.Transparent
        Me.pnlEvent.Controls.Add(Me.rbAll)
        Me.pnlEvent.Controls.Add(Me.cboTournament)
        Me.pnlEvent.Controls.Add(Me.cboLeague)
        Me.pnlEvent.Controls.Add(Me.rbTournament)
        Me.pnlEvent.Controls.Add(Me.rbLeague)
        Me.pnlEvent.Controls.Add(Me.rbPractice)
        Me.pnlEvent.Controls.Add(Me.Label5)
        Me.pnlEvent.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlEvent.Location = New System.Drawing.Point(0, 295)
        Me.pnlEvent.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlEvent.Name = "pnlEvent"
        Me.pnlEvent.Size = New System.Drawing.Size(642, 143)
        Me.pnlEvent.TabIndex = 19
        Me.pnlEvent.Visible = False
        '
        'rbAll
        '
        Me.rbAll.AutoSize = True
        Me.rbAll.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAll.Location = New System.Drawing.Point(117, 120)
        Me.rbAll.Margin = New System.Windows.Forms.Padding(4)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(90, 20)
        Me.rbAll.TabIndex = 20
        Me.rbAll.TabStop = True
        Me.rbAll.Text = "All Events"
        Me.rbAll.UseVisualStyleBackColor = True
        '
        'cboTournament
        '
        Me.cboTournament.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTournament.FormattingEnabled = True
        Me.cboTournament.Location = New System.Drawing.Point(249, 89)
        Me.cboTournament.Name = "cboTournament"
        Me.cboTournament.Size = New System.Drawing.Size(257, 24)
        Me.cboTournament.TabIndex = 19
        '
        'cboLeague
        '
        Me.cboLeague.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLeague.FormattingEnabled = True
        Me.cboLeague.Location = New System.Drawing.Point(249, 59)
        Me.cboLeague.Name = "cboLeague"
        Me.cboLeague.Size = New System.Drawing.Size(257, 24)
        Me.cboLeague.TabIndex = 18
        '
        'rbTournament
        '
        Me.rbTournament.AutoSize = True
        Me.rbTournament.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTournament.Location = New System.Drawing.Point(117, 92)
        Me.rbTournament.Margin = New System.Windows.Forms.Padding(4)
        Me.rbTournament.Name = "rbTournament"
        Me.rbTournament.Size = New System.Drawing.Size(111, 20)
        Me.rbTournament.TabIndex = 16
        Me.rbTournament.TabStop = True
        Me.rbTournament.Text = "Tournaments"
        Me.rbTournament.UseVisualStyleBackColor = True
        '
        'rbLeague
        '
        Me.rbLeague.AutoSize = True
        Me.rbLeague.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLeague.Location = New System.Drawing.Point(117, 60)
        Me.rbLeague.Margin = New System.Windows.Forms.Padding(4)
        Me.rbLeague.Name = "rbLeague"
        Me.rbLeague.Size = New System.Drawing.Size(80, 20)
        Me.rbLeague.TabIndex = 15
        Me.rbLeague.TabStop = True
        Me.rbLeague.Text = "Leagues"
        Me.rbLeague.UseVisualStyleBackColor = True
        '
        'rbPractice
        '
        Me.rbPractice.AutoSize = True
        Me.rbPractice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPractice.Location = New System.Drawing.Point(117, 28)
        Me.rbPractice.Margin = New System.Windows.Forms.Padding(4)
        Me.rbPractice.Name = "rbPractice"
        Me.rbPractice.Size = New System.Drawing.Size(86, 20)
        Me.rbPractice.TabIndex = 14
        Me.rbPractice.TabStop = True
        Me.rbPractice.Text = "Practices"
        Me.rbPractice.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DarkGreen
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Honeydew
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(642, 21)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Event"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMissedSpares
        '
        Me.pnlMissedSpares.BackColor = System.Drawing.Color.Transparent
        Me.pnlMissedSpares.Controls.Add(Me.rbTop100)
        Me.pnlMissedSpares.Controls.Add(Me.rbTop50)
        Me.pnlMissedSpares.Controls.Add(Me.rbTop25)
        Me.pnlMissedSpares.Controls.Add(Me.rbTop10)
        Me.pnlMissedSpares.Controls.Add(Me.rbTop5)
        Me.pnlMissedSpares.Controls.Add(Me.Label6)
        Me.pnlMissedSpares.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMissedSpares.Location = New System.Drawing.Point(0, 122)
        Me.pnlMissedSpares.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlMissedSpares.Name = "pnlMissedSpares"
        Me.pnlMissedSpares.Size = New System.Drawing.Size(642, 54)
        Me.pnlMissedSpares.TabIndex = 20
        Me.pnlMissedSpares.Visible = False
        '
        'rbTop100
        '
        Me.rbTop100.AutoSize = True
        Me.rbTop100.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTop100.Location = New System.Drawing.Point(397, 25)
        Me.rbTop100.Margin = New System.Windows.Forms.Padding(4)
        Me.rbTop100.Name = "rbTop100"
        Me.rbTop100.Size = New System.Drawing.Size(139, 20)
        Me.rbTop100.TabIndex = 18
        Me.rbTop100.TabStop = True
        Me.rbTop100.Text = "All Missed Spares"
        Me.rbTop100.UseVisualStyleBackColor = True
        '
        'rbTop50
        '
        Me.rbTop50.AutoSize = True
        Me.rbTop50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTop50.Location = New System.Drawing.Point(333, 25)
        Me.rbTop50.Margin = New System.Windows.Forms.Padding(4)
        Me.rbTop50.Name = "rbTop50"
        Me.rbTop50.Size = New System.Drawing.Size(56, 20)
        Me.rbTop50.TabIndex = 17
        Me.rbTop50.TabStop = True
        Me.rbTop50.Text = "50%"
        Me.rbTop50.UseVisualStyleBackColor = True
        '
        'rbTop25
        '
        Me.rbTop25.AutoSize = True
        Me.rbTop25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTop25.Location = New System.Drawing.Point(269, 25)
        Me.rbTop25.Margin = New System.Windows.Forms.Padding(4)
        Me.rbTop25.Name = "rbTop25"
        Me.rbTop25.Size = New System.Drawing.Size(56, 20)
        Me.rbTop25.TabIndex = 16
        Me.rbTop25.TabStop = True
        Me.rbTop25.Text = "25%"
        Me.rbTop25.UseVisualStyleBackColor = True
        '
        'rbTop10
        '
        Me.rbTop10.AutoSize = True
        Me.rbTop10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTop10.Location = New System.Drawing.Point(205, 25)
        Me.rbTop10.Margin = New System.Windows.Forms.Padding(4)
        Me.rbTop10.Name = "rbTop10"
        Me.rbTop10.Size = New System.Drawing.Size(56, 20)
        Me.rbTop10.TabIndex = 15
        Me.rbTop10.TabStop = True
        Me.rbTop10.Text = "10%"
        Me.rbTop10.UseVisualStyleBackColor = True
        '
        'rbTop5
        '
        Me.rbTop5.AutoSize = True
        Me.rbTop5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTop5.Location = New System.Drawing.Point(122, 25)
        Me.rbTop5.Margin = New System.Windows.Forms.Padding(4)
        Me.rbTop5.Name = "rbTop5"
        Me.rbTop5.Size = New System.Drawing.Size(75, 20)
        Me.rbTop5.TabIndex = 14
        Me.rbTop5.TabStop = True
        Me.rbTop5.Text = "Top 5%"
        Me.rbTop5.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DarkGreen
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Honeydew
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(642, 21)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Missed Spares Report"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPrintSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(642, 509)
        Me.Controls.Add(Me.pnlEvent)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlLaneCondition)
        Me.Controls.Add(Me.pnlDateRange)
        Me.Controls.Add(Me.pnlMissedSpares)
        Me.Controls.Add(Me.pnlAllScores)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Selections"
        Me.pnlAllScores.ResumeLayout(False)
        Me.pnlAllScores.PerformLayout()
        Me.pnlDateRange.ResumeLayout(False)
        Me.pnlDateRange.PerformLayout()
        Me.pnlLaneCondition.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlEvent.ResumeLayout(False)
        Me.pnlEvent.PerformLayout()
        Me.pnlMissedSpares.ResumeLayout(False)
        Me.pnlMissedSpares.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlAllScores As System.Windows.Forms.Panel
    Friend WithEvents pnlDateRange As System.Windows.Forms.Panel
    Friend WithEvents pnlLaneCondition As System.Windows.Forms.Panel
    Friend WithEvents rbDateRange As System.Windows.Forms.RadioButton
    Friend WithEvents rbLC As System.Windows.Forms.RadioButton
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents rbDateRangeAndLC As System.Windows.Forms.RadioButton
    Friend WithEvents dtTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboLaneCondition As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlEvent As System.Windows.Forms.Panel
    Friend WithEvents cboTournament As System.Windows.Forms.ComboBox
    Friend WithEvents cboLeague As System.Windows.Forms.ComboBox
    Friend WithEvents rbTournament As System.Windows.Forms.RadioButton
    Friend WithEvents rbLeague As System.Windows.Forms.RadioButton
    Friend WithEvents rbPractice As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rbAll As System.Windows.Forms.RadioButton
    Friend WithEvents pnlMissedSpares As System.Windows.Forms.Panel
    Friend WithEvents rbTop10 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTop5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rbTop100 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTop50 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTop25 As System.Windows.Forms.RadioButton
End Class
