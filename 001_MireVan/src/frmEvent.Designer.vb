<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEvent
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
        Me.pnlGames = New System.Windows.Forms.Panel
        Me.pnlBottom = New System.Windows.Forms.Panel
        Me.lstGames = New System.Windows.Forms.ListView
        Me.lblSeries = New System.Windows.Forms.Label
        Me.txtSeries = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.pnlTop = New System.Windows.Forms.Panel
        Me.grpMoney = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtEntryFeeCost = New System.Windows.Forms.TextBox
        Me.txtEntryFeeWon = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtBracketsCost = New System.Windows.Forms.TextBox
        Me.txtBracketsWon = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtSidePotsCost = New System.Windows.Forms.TextBox
        Me.txtSidePotsWon = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtMotelCosts = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtFoodCosts = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtDryCleaning = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtGas = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtEquipment = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtOtherCosts = New System.Windows.Forms.TextBox
        Me.pnlGames.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.grpMoney.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGames
        '
        Me.pnlGames.AutoScroll = True
        Me.pnlGames.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGames.Location = New System.Drawing.Point(0, 180)
        Me.pnlGames.Name = "pnlGames"
        Me.pnlGames.Size = New System.Drawing.Size(760, 320)
        Me.pnlGames.TabIndex = 42
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.lstGames)
        Me.pnlBottom.Controls.Add(Me.lblSeries)
        Me.pnlBottom.Controls.Add(Me.txtSeries)
        Me.pnlBottom.Controls.Add(Me.btnSave)
        Me.pnlBottom.Controls.Add(Me.btnClose)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 500)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(760, 140)
        Me.pnlBottom.TabIndex = 43
        '
        'lstGames
        '
        Me.lstGames.FullRowSelect = True
        Me.lstGames.GridLines = True
        Me.lstGames.HideSelection = False
        Me.lstGames.Location = New System.Drawing.Point(4, 4)
        Me.lstGames.Name = "lstGames"
        Me.lstGames.Size = New System.Drawing.Size(752, 100)
        Me.lstGames.TabIndex = 44
        Me.lstGames.UseCompatibleStateImageBehavior = False
        Me.lstGames.View = System.Windows.Forms.View.Details
        '
        'lblSeries
        '
        Me.lblSeries.AutoSize = True
        Me.lblSeries.BackColor = System.Drawing.Color.Transparent
        Me.lblSeries.Location = New System.Drawing.Point(4, 113)
        Me.lblSeries.Name = "lblSeries"
        Me.lblSeries.Size = New System.Drawing.Size(45, 13)
        Me.lblSeries.TabIndex = 45
        Me.lblSeries.Text = "Series:"
        '
        'txtSeries
        '
        Me.txtSeries.Location = New System.Drawing.Point(52, 110)
        Me.txtSeries.Name = "txtSeries"
        Me.txtSeries.ReadOnly = True
        Me.txtSeries.Size = New System.Drawing.Size(60, 20)
        Me.txtSeries.TabIndex = 46
        Me.txtSeries.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(600, 109)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 47
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(681, 109)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 48
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.grpMoney)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(760, 180)
        Me.pnlTop.TabIndex = 49
        '
        'grpMoney
        '
        Me.grpMoney.Controls.Add(Me.Label10)
        Me.grpMoney.Controls.Add(Me.Label11)
        Me.grpMoney.Controls.Add(Me.Label12)
        Me.grpMoney.Controls.Add(Me.txtEntryFeeCost)
        Me.grpMoney.Controls.Add(Me.txtEntryFeeWon)
        Me.grpMoney.Controls.Add(Me.Label13)
        Me.grpMoney.Controls.Add(Me.txtBracketsCost)
        Me.grpMoney.Controls.Add(Me.txtBracketsWon)
        Me.grpMoney.Controls.Add(Me.Label14)
        Me.grpMoney.Controls.Add(Me.txtSidePotsCost)
        Me.grpMoney.Controls.Add(Me.txtSidePotsWon)
        Me.grpMoney.Controls.Add(Me.Label15)
        Me.grpMoney.Controls.Add(Me.txtMotelCosts)
        Me.grpMoney.Controls.Add(Me.Label16)
        Me.grpMoney.Controls.Add(Me.txtFoodCosts)
        Me.grpMoney.Controls.Add(Me.Label17)
        Me.grpMoney.Controls.Add(Me.txtDryCleaning)
        Me.grpMoney.Controls.Add(Me.Label18)
        Me.grpMoney.Controls.Add(Me.txtGas)
        Me.grpMoney.Controls.Add(Me.Label19)
        Me.grpMoney.Controls.Add(Me.txtEquipment)
        Me.grpMoney.Controls.Add(Me.Label20)
        Me.grpMoney.Controls.Add(Me.txtOtherCosts)
        Me.grpMoney.Location = New System.Drawing.Point(4, 88)
        Me.grpMoney.Name = "grpMoney"
        Me.grpMoney.Size = New System.Drawing.Size(752, 86)
        Me.grpMoney.TabIndex = 18
        Me.grpMoney.Text = "Money"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(4, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Spent:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(4, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Won:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(48, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Entry Fee"
        '
        'txtEntryFeeCost
        '
        Me.txtEntryFeeCost.Location = New System.Drawing.Point(48, 32)
        Me.txtEntryFeeCost.Name = "txtEntryFeeCost"
        Me.txtEntryFeeCost.Size = New System.Drawing.Size(72, 20)
        Me.txtEntryFeeCost.TabIndex = 22
        '
        'txtEntryFeeWon
        '
        Me.txtEntryFeeWon.Location = New System.Drawing.Point(48, 56)
        Me.txtEntryFeeWon.Name = "txtEntryFeeWon"
        Me.txtEntryFeeWon.Size = New System.Drawing.Size(72, 20)
        Me.txtEntryFeeWon.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(126, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Brackets"
        '
        'txtBracketsCost
        '
        Me.txtBracketsCost.Location = New System.Drawing.Point(126, 32)
        Me.txtBracketsCost.Name = "txtBracketsCost"
        Me.txtBracketsCost.Size = New System.Drawing.Size(72, 20)
        Me.txtBracketsCost.TabIndex = 25
        '
        'txtBracketsWon
        '
        Me.txtBracketsWon.Location = New System.Drawing.Point(126, 56)
        Me.txtBracketsWon.Name = "txtBracketsWon"
        Me.txtBracketsWon.Size = New System.Drawing.Size(72, 20)
        Me.txtBracketsWon.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(204, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Side Pots"
        '
        'txtSidePotsCost
        '
        Me.txtSidePotsCost.Location = New System.Drawing.Point(204, 32)
        Me.txtSidePotsCost.Name = "txtSidePotsCost"
        Me.txtSidePotsCost.Size = New System.Drawing.Size(72, 20)
        Me.txtSidePotsCost.TabIndex = 28
        '
        'txtSidePotsWon
        '
        Me.txtSidePotsWon.Location = New System.Drawing.Point(204, 56)
        Me.txtSidePotsWon.Name = "txtSidePotsWon"
        Me.txtSidePotsWon.Size = New System.Drawing.Size(72, 20)
        Me.txtSidePotsWon.TabIndex = 29
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(282, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 13)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Motel"
        '
        'txtMotelCosts
        '
        Me.txtMotelCosts.Location = New System.Drawing.Point(282, 32)
        Me.txtMotelCosts.Name = "txtMotelCosts"
        Me.txtMotelCosts.Size = New System.Drawing.Size(72, 20)
        Me.txtMotelCosts.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(360, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 13)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Food"
        '
        'txtFoodCosts
        '
        Me.txtFoodCosts.Location = New System.Drawing.Point(360, 32)
        Me.txtFoodCosts.Name = "txtFoodCosts"
        Me.txtFoodCosts.Size = New System.Drawing.Size(72, 20)
        Me.txtFoodCosts.TabIndex = 33
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(438, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "Dry Cleaning"
        '
        'txtDryCleaning
        '
        Me.txtDryCleaning.Location = New System.Drawing.Point(438, 32)
        Me.txtDryCleaning.Name = "txtDryCleaning"
        Me.txtDryCleaning.Size = New System.Drawing.Size(72, 20)
        Me.txtDryCleaning.TabIndex = 35
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(516, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Gas"
        '
        'txtGas
        '
        Me.txtGas.Location = New System.Drawing.Point(516, 32)
        Me.txtGas.Name = "txtGas"
        Me.txtGas.Size = New System.Drawing.Size(72, 20)
        Me.txtGas.TabIndex = 37
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(594, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 13)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Equipment"
        '
        'txtEquipment
        '
        Me.txtEquipment.Location = New System.Drawing.Point(594, 32)
        Me.txtEquipment.Name = "txtEquipment"
        Me.txtEquipment.Size = New System.Drawing.Size(72, 20)
        Me.txtEquipment.TabIndex = 39
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(672, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 13)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "Other"
        '
        'txtOtherCosts
        '
        Me.txtOtherCosts.Location = New System.Drawing.Point(672, 32)
        Me.txtOtherCosts.Name = "txtOtherCosts"
        Me.txtOtherCosts.Size = New System.Drawing.Size(72, 20)
        Me.txtOtherCosts.TabIndex = 41
        '
        'frmEvent
        '
        Me.ClientSize = New System.Drawing.Size(760, 640)
        Me.Controls.Add(Me.pnlGames)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEvent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Event"
        Me.grpMoney.ResumeLayout(False)
        Me.grpMoney.PerformLayout()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        Me.pnlGames.ResumeLayout(False)
        Me.pnlGames.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlGames As System.Windows.Forms.Panel
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents lstGames As System.Windows.Forms.ListView
    Friend WithEvents lblSeries As System.Windows.Forms.Label
    Friend WithEvents txtSeries As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents grpMoney As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtEntryFeeCost As System.Windows.Forms.TextBox
    Friend WithEvents txtEntryFeeWon As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtBracketsCost As System.Windows.Forms.TextBox
    Friend WithEvents txtBracketsWon As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtSidePotsCost As System.Windows.Forms.TextBox
    Friend WithEvents txtSidePotsWon As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtMotelCosts As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtFoodCosts As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtDryCleaning As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtGas As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtEquipment As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtOtherCosts As System.Windows.Forms.TextBox
End Class
