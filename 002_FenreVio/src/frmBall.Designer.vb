<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBall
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
        Me.btnSave = New System.Windows.Forms.MenuItem
        Me.btnCancel = New System.Windows.Forms.MenuItem
        Me.btnDelete = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.cboFingerStyle = New System.Windows.Forms.ComboBox
        Me.txtSN = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtWeight = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtColor = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtModel = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtPurchasedAt = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtBallPrice = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtDrillingCost = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtDrilledBy = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtDateDrilled = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtBallID = New System.Windows.Forms.TextBox
        Me.txtMFG = New System.Windows.Forms.ComboBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.btnSave)
        Me.mainMenu1.MenuItems.Add(Me.btnCancel)
        Me.mainMenu1.MenuItems.Add(Me.btnDelete)
        '
        'btnSave
        '
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Text = "Cancel"
        '
        'btnDelete
        '
        Me.btnDelete.Text = "Delete"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(3, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 18)
        Me.Label1.Text = "Manufacturer:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.None
        Me.TabControl1.Location = New System.Drawing.Point(3, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(234, 142)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cboFingerStyle)
        Me.TabPage1.Controls.Add(Me.txtSN)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtWeight)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtColor)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtModel)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(234, 119)
        Me.TabPage1.Text = "Model"
        '
        'cboFingerStyle
        '
        Me.cboFingerStyle.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboFingerStyle.Items.Add("FingerTip")
        Me.cboFingerStyle.Items.Add("Semi FingerTip")
        Me.cboFingerStyle.Items.Add("Conventional")
        Me.cboFingerStyle.Location = New System.Drawing.Point(109, 50)
        Me.cboFingerStyle.Name = "cboFingerStyle"
        Me.cboFingerStyle.Size = New System.Drawing.Size(118, 20)
        Me.cboFingerStyle.TabIndex = 17
        '
        'txtSN
        '
        Me.txtSN.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtSN.Location = New System.Drawing.Point(89, 94)
        Me.txtSN.Name = "txtSN"
        Me.txtSN.Size = New System.Drawing.Size(138, 19)
        Me.txtSN.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(3, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 18)
        Me.Label6.Text = "Serial No.:"
        '
        'txtWeight
        '
        Me.txtWeight.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtWeight.Location = New System.Drawing.Point(89, 72)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(138, 19)
        Me.txtWeight.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(3, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 18)
        Me.Label5.Text = "Weight:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(3, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 18)
        Me.Label4.Text = "Finger Style:"
        '
        'txtColor
        '
        Me.txtColor.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtColor.Location = New System.Drawing.Point(89, 28)
        Me.txtColor.Name = "txtColor"
        Me.txtColor.Size = New System.Drawing.Size(138, 19)
        Me.txtColor.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(3, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.Text = "Color:"
        '
        'txtModel
        '
        Me.txtModel.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtModel.Location = New System.Drawing.Point(89, 3)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(138, 19)
        Me.txtModel.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(3, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 18)
        Me.Label2.Text = "Model:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtPurchasedAt)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtBallPrice)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.txtDrillingCost)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txtDrilledBy)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtDateDrilled)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(226, 116)
        Me.TabPage2.Text = "Drilling"
        '
        'txtPurchasedAt
        '
        Me.txtPurchasedAt.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtPurchasedAt.Location = New System.Drawing.Point(109, 95)
        Me.txtPurchasedAt.Name = "txtPurchasedAt"
        Me.txtPurchasedAt.Size = New System.Drawing.Size(118, 19)
        Me.txtPurchasedAt.TabIndex = 18
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(3, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 18)
        Me.Label11.Text = "Purchased At:"
        '
        'txtBallPrice
        '
        Me.txtBallPrice.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtBallPrice.Location = New System.Drawing.Point(109, 73)
        Me.txtBallPrice.Name = "txtBallPrice"
        Me.txtBallPrice.Size = New System.Drawing.Size(118, 19)
        Me.txtBallPrice.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(3, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 18)
        Me.Label10.Text = "Ball Price:"
        '
        'txtDrillingCost
        '
        Me.txtDrillingCost.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtDrillingCost.Location = New System.Drawing.Point(109, 51)
        Me.txtDrillingCost.Name = "txtDrillingCost"
        Me.txtDrillingCost.Size = New System.Drawing.Size(118, 19)
        Me.txtDrillingCost.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(3, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 18)
        Me.Label9.Text = "Drilling Cost:"
        '
        'txtDrilledBy
        '
        Me.txtDrilledBy.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtDrilledBy.Location = New System.Drawing.Point(109, 29)
        Me.txtDrilledBy.Name = "txtDrilledBy"
        Me.txtDrilledBy.Size = New System.Drawing.Size(118, 19)
        Me.txtDrilledBy.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(3, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 18)
        Me.Label8.Text = "Drilled By:"
        '
        'txtDateDrilled
        '
        Me.txtDateDrilled.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtDateDrilled.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDateDrilled.Location = New System.Drawing.Point(109, 4)
        Me.txtDateDrilled.Name = "txtDateDrilled"
        Me.txtDateDrilled.Size = New System.Drawing.Size(118, 20)
        Me.txtDateDrilled.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(3, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 18)
        Me.Label7.Text = "Date Drilled:"
        '
        'txtBallID
        '
        Me.txtBallID.Location = New System.Drawing.Point(0, -13)
        Me.txtBallID.Name = "txtBallID"
        Me.txtBallID.Size = New System.Drawing.Size(100, 21)
        Me.txtBallID.TabIndex = 5
        Me.txtBallID.Text = "0"
        Me.txtBallID.Visible = False
        '
        'txtMFG
        '
        Me.txtMFG.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtMFG.Items.Add("FingerTip")
        Me.txtMFG.Items.Add("Semi FingerTip")
        Me.txtMFG.Items.Add("Conventional")
        Me.txtMFG.Location = New System.Drawing.Point(92, 9)
        Me.txtMFG.Name = "txtMFG"
        Me.txtMFG.Size = New System.Drawing.Size(138, 20)
        Me.txtMFG.TabIndex = 18
        '
        'frmBall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtMFG)
        Me.Controls.Add(Me.txtBallID)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmBall"
        Me.Text = "Bowling Ball"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.MenuItem
    Friend WithEvents btnCancel As System.Windows.Forms.MenuItem
    Friend WithEvents btnDelete As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents cboFingerStyle As System.Windows.Forms.ComboBox
    Friend WithEvents txtSN As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtWeight As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtColor As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtModel As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtDateDrilled As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPurchasedAt As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtBallPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDrillingCost As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDrilledBy As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtBallID As System.Windows.Forms.TextBox
    Friend WithEvents txtMFG As System.Windows.Forms.ComboBox
End Class
