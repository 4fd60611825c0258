<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReports
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lstReports As System.Windows.Forms.ListView
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents cboSelectionFields As System.Windows.Forms.ComboBox
    Friend WithEvents cboSelectValues As System.Windows.Forms.ComboBox
    Friend WithEvents cboOperands As System.Windows.Forms.ComboBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnRemoveSelection As System.Windows.Forms.Button
    Friend WithEvents btnAddSelection As System.Windows.Forms.Button
    Friend WithEvents lstReportFields As System.Windows.Forms.ListView
    Friend WithEvents lstSelectionCriteria As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtReportID As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDisplayName As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents XpGradientPanel1 As SteepValley.Windows.Forms.XPGradientPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkL As System.Windows.Forms.CheckBox
    Friend WithEvents chkT As System.Windows.Forms.CheckBox
    Friend WithEvents chkP As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents XpGradientPanel2 As SteepValley.Windows.Forms.XPGradientPanel
    Friend WithEvents lstResults As System.Windows.Forms.ListView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnNewReport As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnHowTo As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmReports))
        Me.lstReports = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.lstReportFields = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lstSelectionCriteria = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.btnRemoveSelection = New System.Windows.Forms.Button()
        Me.btnAddSelection = New System.Windows.Forms.Button()
        Me.cboOperands = New System.Windows.Forms.ComboBox()
        Me.cboSelectValues = New System.Windows.Forms.ComboBox()
        Me.cboSelectionFields = New System.Windows.Forms.ComboBox()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.txtDisplayName = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtReportID = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.XpGradientPanel1 = New SteepValley.Windows.Forms.XPGradientPanel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.chkL = New System.Windows.Forms.CheckBox()
        Me.chkT = New System.Windows.Forms.CheckBox()
        Me.chkP = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnNewReport = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.XpGradientPanel2 = New SteepValley.Windows.Forms.XPGradientPanel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnHowTo = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lstResults = New System.Windows.Forms.ListView()
        Me.XpGradientPanel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.XpGradientPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstReports
        '
        Me.lstReports.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lstReports.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstReports.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.lstReports.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstReports.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lstReports.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstReports.FullRowSelect = True
        Me.lstReports.GridLines = True
        Me.lstReports.HideSelection = False
        Me.lstReports.Location = New System.Drawing.Point(0, 16)
        Me.lstReports.Name = "lstReports"
        Me.lstReports.Size = New System.Drawing.Size(244, 312)
        Me.lstReports.TabIndex = 0
        Me.lstReports.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Report Name"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 107
        '
        'lstReportFields
        '
        Me.lstReportFields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstReportFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstReportFields.CheckBoxes = True
        Me.lstReportFields.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lstReportFields.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstReportFields.FullRowSelect = True
        Me.lstReportFields.GridLines = True
        Me.lstReportFields.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstReportFields.HideSelection = False
        Me.lstReportFields.Location = New System.Drawing.Point(0, 16)
        Me.lstReportFields.Name = "lstReportFields"
        Me.lstReportFields.Size = New System.Drawing.Size(564, 144)
        Me.lstReportFields.TabIndex = 8
        Me.lstReportFields.View = System.Windows.Forms.View.List
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Field"
        Me.ColumnHeader4.Width = 122
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ActualName"
        Me.ColumnHeader5.Width = 122
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'lstSelectionCriteria
        '
        Me.lstSelectionCriteria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstSelectionCriteria.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lstSelectionCriteria.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSelectionCriteria.FullRowSelect = True
        Me.lstSelectionCriteria.GridLines = True
        Me.lstSelectionCriteria.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstSelectionCriteria.HideSelection = False
        Me.lstSelectionCriteria.Location = New System.Drawing.Point(300, 16)
        Me.lstSelectionCriteria.Name = "lstSelectionCriteria"
        Me.lstSelectionCriteria.Size = New System.Drawing.Size(264, 72)
        Me.lstSelectionCriteria.TabIndex = 9
        Me.lstSelectionCriteria.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Field"
        Me.ColumnHeader6.Width = 141
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = ""
        Me.ColumnHeader7.Width = 31
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Value"
        Me.ColumnHeader8.Width = 74
        '
        'btnRemoveSelection
        '
        Me.btnRemoveSelection.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRemoveSelection.Image = CType(resources.GetObject("btnRemoveSelection.Image"), System.Drawing.Image)
        Me.btnRemoveSelection.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRemoveSelection.Location = New System.Drawing.Point(4, 64)
        Me.btnRemoveSelection.Name = "btnRemoveSelection"
        Me.btnRemoveSelection.Size = New System.Drawing.Size(84, 22)
        Me.btnRemoveSelection.TabIndex = 8
        Me.btnRemoveSelection.Text = "Delete"
        Me.btnRemoveSelection.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnRemoveSelection, "Remove Selection")
        '
        'btnAddSelection
        '
        Me.btnAddSelection.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAddSelection.Image = CType(resources.GetObject("btnAddSelection.Image"), System.Drawing.Image)
        Me.btnAddSelection.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddSelection.Location = New System.Drawing.Point(224, 64)
        Me.btnAddSelection.Name = "btnAddSelection"
        Me.btnAddSelection.Size = New System.Drawing.Size(72, 22)
        Me.btnAddSelection.TabIndex = 7
        Me.btnAddSelection.Text = "Save"
        Me.btnAddSelection.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnAddSelection, "Add Selection")
        '
        'cboOperands
        '
        Me.cboOperands.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOperands.Items.AddRange(New Object() {"=", "<>", "<", "<=", ">", ">=", "LIKE", "NOT LIKE"})
        Me.cboOperands.Location = New System.Drawing.Point(112, 40)
        Me.cboOperands.Name = "cboOperands"
        Me.cboOperands.Size = New System.Drawing.Size(56, 21)
        Me.cboOperands.TabIndex = 6
        Me.cboOperands.Text = "="
        '
        'cboSelectValues
        '
        Me.cboSelectValues.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSelectValues.Location = New System.Drawing.Point(168, 40)
        Me.cboSelectValues.Name = "cboSelectValues"
        Me.cboSelectValues.Size = New System.Drawing.Size(128, 21)
        Me.cboSelectValues.TabIndex = 5
        '
        'cboSelectionFields
        '
        Me.cboSelectionFields.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSelectionFields.Location = New System.Drawing.Point(4, 40)
        Me.cboSelectionFields.Name = "cboSelectionFields"
        Me.cboSelectionFields.Size = New System.Drawing.Size(108, 21)
        Me.cboSelectionFields.TabIndex = 0
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "Save"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "Save As"
        '
        'txtDisplayName
        '
        Me.txtDisplayName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplayName.Location = New System.Drawing.Point(8, 76)
        Me.txtDisplayName.Name = "txtDisplayName"
        Me.txtDisplayName.Size = New System.Drawing.Size(244, 21)
        Me.txtDisplayName.TabIndex = 12
        Me.txtDisplayName.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Display:"
        '
        'txtReportID
        '
        Me.txtReportID.Location = New System.Drawing.Point(212, 56)
        Me.txtReportID.Name = "txtReportID"
        Me.txtReportID.Size = New System.Drawing.Size(36, 21)
        Me.txtReportID.TabIndex = 10
        Me.txtReportID.Text = "0"
        Me.txtReportID.Visible = False
        '
        'txtDescription
        '
        Me.txtDescription.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(256, 36)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(196, 60)
        Me.txtDescription.TabIndex = 5
        Me.txtDescription.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(252, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Description:"
        '
        'txtname
        '
        Me.txtname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(8, 36)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(244, 21)
        Me.txtname.TabIndex = 1
        Me.txtname.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name:"
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.Panel5)
        Me.XpGradientPanel1.Controls.Add(Me.Panel4)
        Me.XpGradientPanel1.Controls.Add(Me.Panel2)
        Me.XpGradientPanel1.Controls.Add(Me.Panel1)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(818, 360)
        Me.XpGradientPanel1.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.lstSelectionCriteria)
        Me.Panel5.Controls.Add(Me.btnRemoveSelection)
        Me.Panel5.Controls.Add(Me.btnAddSelection)
        Me.Panel5.Controls.Add(Me.cboOperands)
        Me.Panel5.Controls.Add(Me.cboSelectValues)
        Me.Panel5.Controls.Add(Me.cboSelectionFields)
        Me.Panel5.Enabled = False
        Me.Panel5.Location = New System.Drawing.Point(248, 268)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(568, 92)
        Me.Panel5.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(0, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 14)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Where :"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Navy
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.ForeColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(564, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "S E L E C T I O N   C R I T E R I A"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.lstReportFields)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(248, 104)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(568, 164)
        Me.Panel4.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Navy
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.ForeColor = System.Drawing.Color.Silver
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(564, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "R E P O R T   F I E L D S"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Controls.Add(Me.chkL)
        Me.Panel2.Controls.Add(Me.chkT)
        Me.Panel2.Controls.Add(Me.chkP)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txtDisplayName)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txtReportID)
        Me.Panel2.Controls.Add(Me.txtDescription)
        Me.Panel2.Controls.Add(Me.txtname)
        Me.Panel2.Location = New System.Drawing.Point(248, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(568, 104)
        Me.Panel2.TabIndex = 1
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.LimeGreen
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(460, 76)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 22)
        Me.btnSave.TabIndex = 16
        Me.btnSave.Text = "Save Report"
        '
        'chkL
        '
        Me.chkL.Checked = True
        Me.chkL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkL.Location = New System.Drawing.Point(464, 36)
        Me.chkL.Name = "chkL"
        Me.chkL.Size = New System.Drawing.Size(104, 20)
        Me.chkL.TabIndex = 15
        Me.chkL.Text = "League"
        '
        'chkT
        '
        Me.chkT.Checked = True
        Me.chkT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkT.Location = New System.Drawing.Point(464, 52)
        Me.chkT.Name = "chkT"
        Me.chkT.Size = New System.Drawing.Size(104, 20)
        Me.chkT.TabIndex = 14
        Me.chkT.Text = "Tournament"
        '
        'chkP
        '
        Me.chkP.Checked = True
        Me.chkP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP.Location = New System.Drawing.Point(464, 20)
        Me.chkP.Name = "chkP"
        Me.chkP.Size = New System.Drawing.Size(104, 20)
        Me.chkP.TabIndex = 13
        Me.chkP.Text = "Practice"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Navy
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.ForeColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(564, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "R E P O R T   I N F O"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lstReports)
        Me.Panel1.Controls.Add(Me.btnNewReport)
        Me.Panel1.Controls.Add(Me.btnDelete)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(248, 360)
        Me.Panel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Navy
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(244, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "S A V E D   R E P O R T S"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNewReport
        '
        Me.btnNewReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNewReport.BackColor = System.Drawing.Color.Transparent
        Me.btnNewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewReport.Location = New System.Drawing.Point(4, 332)
        Me.btnNewReport.Name = "btnNewReport"
        Me.btnNewReport.Size = New System.Drawing.Size(104, 22)
        Me.btnNewReport.TabIndex = 8
        Me.btnNewReport.Text = "New Report"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.Red
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(136, 332)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(104, 22)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Delete Report"
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Splitter1.Cursor = System.Windows.Forms.Cursors.HSplit
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(0, 360)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(818, 4)
        Me.Splitter1.TabIndex = 9
        Me.Splitter1.TabStop = False
        '
        'XpGradientPanel2
        '
        Me.XpGradientPanel2.Controls.Add(Me.btnClose)
        Me.XpGradientPanel2.Controls.Add(Me.btnHowTo)
        Me.XpGradientPanel2.Controls.Add(Me.btnView)
        Me.XpGradientPanel2.Controls.Add(Me.Label10)
        Me.XpGradientPanel2.Controls.Add(Me.lstResults)
        Me.XpGradientPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel2.Location = New System.Drawing.Point(0, 364)
        Me.XpGradientPanel2.Name = "XpGradientPanel2"
        Me.XpGradientPanel2.Size = New System.Drawing.Size(818, 220)
        Me.XpGradientPanel2.TabIndex = 10
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(736, 196)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 22)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "Close"
        '
        'btnHowTo
        '
        Me.btnHowTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHowTo.BackColor = System.Drawing.Color.Indigo
        Me.btnHowTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHowTo.ForeColor = System.Drawing.Color.Thistle
        Me.btnHowTo.Location = New System.Drawing.Point(4, 196)
        Me.btnHowTo.Name = "btnHowTo"
        Me.btnHowTo.Size = New System.Drawing.Size(104, 22)
        Me.btnHowTo.TabIndex = 7
        Me.btnHowTo.Text = "How To"
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnView.BackColor = System.Drawing.Color.Gold
        Me.btnView.Enabled = False
        Me.btnView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnView.Location = New System.Drawing.Point(388, 196)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(104, 22)
        Me.btnView.TabIndex = 4
        Me.btnView.Text = "HTML It"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Navy
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.ForeColor = System.Drawing.Color.Silver
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(818, 16)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "R E S U L T S   /   P R E V I E W"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstResults
        '
        Me.lstResults.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstResults.Location = New System.Drawing.Point(0, 16)
        Me.lstResults.Name = "lstResults"
        Me.lstResults.Size = New System.Drawing.Size(816, 176)
        Me.lstResults.TabIndex = 0
        Me.lstResults.View = System.Windows.Forms.View.Details
        '
        'frmReports
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 14)
        Me.ClientSize = New System.Drawing.Size(818, 584)
        Me.Controls.Add(Me.XpGradientPanel2)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmReports"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Generator"
        Me.XpGradientPanel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.XpGradientPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
