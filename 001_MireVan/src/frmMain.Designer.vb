Partial Class frmMain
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents img16x16 As System.Windows.Forms.ImageList
    Friend WithEvents img32x32 As System.Windows.Forms.ImageList
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUpdateCenter As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents cmViewBowler As System.Windows.Forms.MenuItem
    Friend WithEvents cmPractice As System.Windows.Forms.MenuItem
    Friend WithEvents cmLeague As System.Windows.Forms.MenuItem
    Friend WithEvents cmTournament As System.Windows.Forms.MenuItem
    Friend WithEvents cmViewBowlerStats As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents XpTaskBoxSpecial2 As SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial
    Friend WithEvents btnBowlerInfo As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnScoreSheet As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnCustomReports As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents XpTaskBoxSpecial1 As SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial
    Friend WithEvents btnDeleteBowler As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnNewBowler As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnAddTourney As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnAddLeague As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnAddPractice As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnViewBowler As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lstBowlers As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents btnNewVersion As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUpdate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuProgramUpdates As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.mnuUpdate = New System.Windows.Forms.MenuItem
        Me.mnuProgramUpdates = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.mnuUpdateCenter = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.img16x16 = New System.Windows.Forms.ImageList(Me.components)
        Me.img32x32 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.cmViewBowler = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.cmPractice = New System.Windows.Forms.MenuItem
        Me.cmLeague = New System.Windows.Forms.MenuItem
        Me.cmTournament = New System.Windows.Forms.MenuItem
        Me.cmViewBowlerStats = New System.Windows.Forms.MenuItem
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.XpTaskBoxSpecial2 = New SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial
        Me.btnBowlerInfo = New SteepValley.Windows.Forms.XPLinkedLabelIcon
        Me.btnScoreSheet = New SteepValley.Windows.Forms.XPLinkedLabelIcon
        Me.btnCustomReports = New SteepValley.Windows.Forms.XPLinkedLabelIcon
        Me.XpTaskBoxSpecial1 = New SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial
        Me.btnDeleteBowler = New SteepValley.Windows.Forms.XPLinkedLabelIcon
        Me.btnNewBowler = New SteepValley.Windows.Forms.XPLinkedLabelIcon
        Me.btnAddTourney = New SteepValley.Windows.Forms.XPLinkedLabelIcon
        Me.btnAddLeague = New SteepValley.Windows.Forms.XPLinkedLabelIcon
        Me.btnAddPractice = New SteepValley.Windows.Forms.XPLinkedLabelIcon
        Me.btnViewBowler = New SteepValley.Windows.Forms.XPLinkedLabelIcon
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnNewVersion = New System.Windows.Forms.Button
        Me.lstBowlers = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.XpTaskBoxSpecial2.SuspendLayout()
        Me.XpTaskBoxSpecial1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem4, Me.MenuItem7, Me.MenuItem5})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem17, Me.MenuItem12, Me.MenuItem20, Me.MenuItem21, Me.mnuUpdate, Me.MenuItem14, Me.MenuItem3})
        Me.MenuItem1.Text = "File"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 0
        Me.MenuItem17.Text = "Restore"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 1
        Me.MenuItem12.Text = "Backup"
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 2
        Me.MenuItem20.Text = "Select Database"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 3
        Me.MenuItem21.Text = "-"
        '
        'mnuUpdate
        '
        Me.mnuUpdate.Index = 4
        Me.mnuUpdate.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProgramUpdates, Me.MenuItem23})
        Me.mnuUpdate.Text = "Program Updates"
        '
        'mnuProgramUpdates
        '
        Me.mnuProgramUpdates.Index = 0
        Me.mnuProgramUpdates.Text = "Download Update"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 1
        Me.MenuItem23.Text = "-"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 5
        Me.MenuItem14.Text = "-"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 6
        Me.MenuItem3.Text = "Exit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem9, Me.mnuUpdateCenter})
        Me.MenuItem2.Text = "Centers"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 0
        Me.MenuItem9.Text = "Add New"
        '
        'mnuUpdateCenter
        '
        Me.mnuUpdateCenter.Index = 1
        Me.mnuUpdateCenter.Text = "View/Modify"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem10, Me.MenuItem13, Me.MenuItem11})
        Me.MenuItem4.Text = "View"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 0
        Me.MenuItem10.Text = "Address Book"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 1
        Me.MenuItem13.Text = "-"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 2
        Me.MenuItem11.Text = "Tips"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 3
        Me.MenuItem7.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem8})
        Me.MenuItem7.Text = "Registration"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 0
        Me.MenuItem8.Text = "Register MireVan"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem19, Me.MenuItem16, Me.MenuItem6})
        Me.MenuItem5.Text = "Help"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 0
        Me.MenuItem19.Text = "Content"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 1
        Me.MenuItem16.Text = "-"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.Text = "About"
        '
        'img16x16
        '
        Me.img16x16.ImageStream = CType(resources.GetObject("img16x16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img16x16.TransparentColor = System.Drawing.Color.Transparent
        Me.img16x16.Images.SetKeyName(0, "Good-Shield.png")
        '
        'img32x32
        '
        Me.img32x32.ImageStream = CType(resources.GetObject("img32x32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img32x32.TransparentColor = System.Drawing.Color.Transparent
        Me.img32x32.Images.SetKeyName(0, "Warning-Shield.png")
        Me.img32x32.Images.SetKeyName(1, "Error-Shield.png")
        Me.img32x32.Images.SetKeyName(2, "Good-Shield.png")
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmViewBowler, Me.MenuItem18, Me.cmViewBowlerStats})
        '
        'cmViewBowler
        '
        Me.cmViewBowler.Index = 0
        Me.cmViewBowler.Text = "View Bowler Info"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 1
        Me.MenuItem18.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmPractice, Me.cmLeague, Me.cmTournament})
        Me.MenuItem18.Text = "Quick Add Score"
        '
        'cmPractice
        '
        Me.cmPractice.Index = 0
        Me.cmPractice.Text = "Practice"
        '
        'cmLeague
        '
        Me.cmLeague.Index = 1
        Me.cmLeague.Text = "League"
        '
        'cmTournament
        '
        Me.cmTournament.Index = 2
        Me.cmTournament.Text = "Tournament"
        '
        'cmViewBowlerStats
        '
        Me.cmViewBowlerStats.Index = 2
        Me.cmViewBowlerStats.Text = "View Bowler Stats"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.XpTaskBoxSpecial2)
        Me.GroupBox2.Controls.Add(Me.XpTaskBoxSpecial1)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(209, 291)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'XpTaskBoxSpecial2
        '
        Me.XpTaskBoxSpecial2.BackColor = System.Drawing.Color.Transparent
        Me.XpTaskBoxSpecial2.Controls.Add(Me.btnBowlerInfo)
        Me.XpTaskBoxSpecial2.Controls.Add(Me.btnScoreSheet)
        Me.XpTaskBoxSpecial2.Controls.Add(Me.btnCustomReports)
        Me.XpTaskBoxSpecial2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.XpTaskBoxSpecial2.HeaderText = "Reports"
        Me.XpTaskBoxSpecial2.Icon = CType(resources.GetObject("XpTaskBoxSpecial2.Icon"), System.Drawing.Icon)
        Me.XpTaskBoxSpecial2.Location = New System.Drawing.Point(3, 168)
        Me.XpTaskBoxSpecial2.Name = "XpTaskBoxSpecial2"
        Me.XpTaskBoxSpecial2.Padding = New System.Windows.Forms.Padding(4, 44, 4, 4)
        Me.XpTaskBoxSpecial2.Size = New System.Drawing.Size(203, 120)
        Me.XpTaskBoxSpecial2.TabIndex = 1
        Me.XpTaskBoxSpecial2.Theme = CType(2, SteepValley.Windows.Forms.ThemedControls.ThemeStyle)
        Me.XpTaskBoxSpecial2.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.XpTaskBoxSpecial2.ThemeFormat.BodyFont = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XpTaskBoxSpecial2.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.XpTaskBoxSpecial2.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.XpTaskBoxSpecial2.ThemeFormat.ChevronDown = CType(resources.GetObject("resource.ChevronDown"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial2.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject("resource.ChevronDownHighlight"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial2.ThemeFormat.ChevronUp = CType(resources.GetObject("resource.ChevronUp"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial2.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject("resource.ChevronUpHighlight"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial2.ThemeFormat.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XpTaskBoxSpecial2.ThemeFormat.HeaderTextColor = System.Drawing.Color.White
        Me.XpTaskBoxSpecial2.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.XpTaskBoxSpecial2.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.XpTaskBoxSpecial2.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(199, Byte), Integer))
        '
        'btnBowlerInfo
        '
        Me.btnBowlerInfo.BackColor = System.Drawing.Color.Transparent
        Me.btnBowlerInfo.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnBowlerInfo.Icon = CType(resources.GetObject("btnBowlerInfo.Icon"), System.Drawing.Icon)
        Me.btnBowlerInfo.LinkArea = New System.Windows.Forms.LinkArea(0, 17)
        Me.btnBowlerInfo.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBowlerInfo.Location = New System.Drawing.Point(12, 64)
        Me.btnBowlerInfo.Name = "btnBowlerInfo"
        Me.btnBowlerInfo.Size = New System.Drawing.Size(135, 13)
        Me.btnBowlerInfo.TabIndex = 6
        Me.btnBowlerInfo.Text = "Print Bowler Info"
        Me.btnBowlerInfo.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnScoreSheet
        '
        Me.btnScoreSheet.BackColor = System.Drawing.Color.Transparent
        Me.btnScoreSheet.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnScoreSheet.Icon = CType(resources.GetObject("btnScoreSheet.Icon"), System.Drawing.Icon)
        Me.btnScoreSheet.LinkArea = New System.Windows.Forms.LinkArea(0, 17)
        Me.btnScoreSheet.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnScoreSheet.Location = New System.Drawing.Point(12, 44)
        Me.btnScoreSheet.Name = "btnScoreSheet"
        Me.btnScoreSheet.Size = New System.Drawing.Size(138, 13)
        Me.btnScoreSheet.TabIndex = 5
        Me.btnScoreSheet.Text = "Print Score Sheet"
        Me.btnScoreSheet.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnCustomReports
        '
        Me.btnCustomReports.BackColor = System.Drawing.Color.Transparent
        Me.btnCustomReports.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnCustomReports.Icon = CType(resources.GetObject("btnCustomReports.Icon"), System.Drawing.Icon)
        Me.btnCustomReports.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.btnCustomReports.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCustomReports.Location = New System.Drawing.Point(12, 84)
        Me.btnCustomReports.Name = "btnCustomReports"
        Me.btnCustomReports.Size = New System.Drawing.Size(135, 13)
        Me.btnCustomReports.TabIndex = 7
        Me.btnCustomReports.Text = "Custom Reports"
        Me.btnCustomReports.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'XpTaskBoxSpecial1
        '
        Me.XpTaskBoxSpecial1.BackColor = System.Drawing.Color.Transparent
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnDeleteBowler)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnNewBowler)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnAddTourney)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnAddLeague)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnAddPractice)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnViewBowler)
        Me.XpTaskBoxSpecial1.HeaderText = "Bowler Info"
        Me.XpTaskBoxSpecial1.Icon = CType(resources.GetObject("XpTaskBoxSpecial1.Icon"), System.Drawing.Icon)
        Me.XpTaskBoxSpecial1.Location = New System.Drawing.Point(3, 0)
        Me.XpTaskBoxSpecial1.Name = "XpTaskBoxSpecial1"
        Me.XpTaskBoxSpecial1.Padding = New System.Windows.Forms.Padding(4, 44, 4, 4)
        Me.XpTaskBoxSpecial1.Size = New System.Drawing.Size(203, 163)
        Me.XpTaskBoxSpecial1.TabIndex = 0
        Me.XpTaskBoxSpecial1.Theme = CType(2, SteepValley.Windows.Forms.ThemedControls.ThemeStyle)
        Me.XpTaskBoxSpecial1.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.XpTaskBoxSpecial1.ThemeFormat.BodyFont = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XpTaskBoxSpecial1.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.XpTaskBoxSpecial1.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.XpTaskBoxSpecial1.ThemeFormat.ChevronDown = CType(resources.GetObject("resource.ChevronDown1"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial1.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject("resource.ChevronDownHighlight1"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial1.ThemeFormat.ChevronUp = CType(resources.GetObject("resource.ChevronUp1"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial1.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject("resource.ChevronUpHighlight1"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial1.ThemeFormat.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XpTaskBoxSpecial1.ThemeFormat.HeaderTextColor = System.Drawing.Color.White
        Me.XpTaskBoxSpecial1.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.XpTaskBoxSpecial1.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.XpTaskBoxSpecial1.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(199, Byte), Integer))
        '
        'btnDeleteBowler
        '
        Me.btnDeleteBowler.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteBowler.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnDeleteBowler.Enabled = False
        Me.btnDeleteBowler.Icon = CType(resources.GetObject("btnDeleteBowler.Icon"), System.Drawing.Icon)
        Me.btnDeleteBowler.LinkArea = New System.Windows.Forms.LinkArea(0, 16)
        Me.btnDeleteBowler.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDeleteBowler.Location = New System.Drawing.Point(8, 144)
        Me.btnDeleteBowler.Name = "btnDeleteBowler"
        Me.btnDeleteBowler.Size = New System.Drawing.Size(112, 18)
        Me.btnDeleteBowler.TabIndex = 5
        Me.btnDeleteBowler.Text = "Delete Bowler"
        Me.btnDeleteBowler.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnNewBowler
        '
        Me.btnNewBowler.BackColor = System.Drawing.Color.Transparent
        Me.btnNewBowler.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnNewBowler.Icon = CType(resources.GetObject("btnNewBowler.Icon"), System.Drawing.Icon)
        Me.btnNewBowler.LinkArea = New System.Windows.Forms.LinkArea(0, 16)
        Me.btnNewBowler.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnNewBowler.Location = New System.Drawing.Point(8, 44)
        Me.btnNewBowler.Name = "btnNewBowler"
        Me.btnNewBowler.Size = New System.Drawing.Size(127, 18)
        Me.btnNewBowler.TabIndex = 4
        Me.btnNewBowler.Text = "Add New Bowler"
        Me.btnNewBowler.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnAddTourney
        '
        Me.btnAddTourney.BackColor = System.Drawing.Color.Transparent
        Me.btnAddTourney.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnAddTourney.Enabled = False
        Me.btnAddTourney.Icon = CType(resources.GetObject("btnAddTourney.Icon"), System.Drawing.Icon)
        Me.btnAddTourney.LinkArea = New System.Windows.Forms.LinkArea(0, 16)
        Me.btnAddTourney.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAddTourney.Location = New System.Drawing.Point(40, 124)
        Me.btnAddTourney.Name = "btnAddTourney"
        Me.btnAddTourney.Size = New System.Drawing.Size(142, 13)
        Me.btnAddTourney.TabIndex = 3
        Me.btnAddTourney.Text = "Add Tourney Date"
        Me.btnAddTourney.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnAddLeague
        '
        Me.btnAddLeague.BackColor = System.Drawing.Color.Transparent
        Me.btnAddLeague.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnAddLeague.Enabled = False
        Me.btnAddLeague.Icon = CType(resources.GetObject("btnAddLeague.Icon"), System.Drawing.Icon)
        Me.btnAddLeague.LinkArea = New System.Windows.Forms.LinkArea(0, 16)
        Me.btnAddLeague.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAddLeague.Location = New System.Drawing.Point(40, 104)
        Me.btnAddLeague.Name = "btnAddLeague"
        Me.btnAddLeague.Size = New System.Drawing.Size(130, 18)
        Me.btnAddLeague.TabIndex = 2
        Me.btnAddLeague.Text = "Add League Date"
        Me.btnAddLeague.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnAddPractice
        '
        Me.btnAddPractice.BackColor = System.Drawing.Color.Transparent
        Me.btnAddPractice.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnAddPractice.Enabled = False
        Me.btnAddPractice.Icon = CType(resources.GetObject("btnAddPractice.Icon"), System.Drawing.Icon)
        Me.btnAddPractice.LinkArea = New System.Windows.Forms.LinkArea(0, 17)
        Me.btnAddPractice.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAddPractice.Location = New System.Drawing.Point(40, 84)
        Me.btnAddPractice.Name = "btnAddPractice"
        Me.btnAddPractice.Size = New System.Drawing.Size(141, 13)
        Me.btnAddPractice.TabIndex = 1
        Me.btnAddPractice.Text = "Add Practice Date"
        Me.btnAddPractice.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnViewBowler
        '
        Me.btnViewBowler.BackColor = System.Drawing.Color.Transparent
        Me.btnViewBowler.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnViewBowler.Enabled = False
        Me.btnViewBowler.Icon = CType(resources.GetObject("btnViewBowler.Icon"), System.Drawing.Icon)
        Me.btnViewBowler.LinkArea = New System.Windows.Forms.LinkArea(0, 16)
        Me.btnViewBowler.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnViewBowler.Location = New System.Drawing.Point(8, 64)
        Me.btnViewBowler.Name = "btnViewBowler"
        Me.btnViewBowler.Size = New System.Drawing.Size(134, 13)
        Me.btnViewBowler.TabIndex = 0
        Me.btnViewBowler.Text = "View Bowler Info"
        Me.btnViewBowler.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btnNewVersion)
        Me.GroupBox1.Controls.Add(Me.lstBowlers)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(209, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(421, 291)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bowlers"
        '
        'btnNewVersion
        '
        Me.btnNewVersion.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnNewVersion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNewVersion.ImageIndex = 2
        Me.btnNewVersion.ImageList = Me.img32x32
        Me.btnNewVersion.Location = New System.Drawing.Point(128, 246)
        Me.btnNewVersion.Name = "btnNewVersion"
        Me.btnNewVersion.Size = New System.Drawing.Size(186, 39)
        Me.btnNewVersion.TabIndex = 1
        Me.btnNewVersion.Text = "New update available"
        Me.btnNewVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnNewVersion, "Click here to download the new update")
        Me.btnNewVersion.UseVisualStyleBackColor = False
        '
        'lstBowlers
        '
        Me.lstBowlers.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstBowlers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstBowlers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lstBowlers.ContextMenu = Me.ContextMenu1
        Me.lstBowlers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstBowlers.FullRowSelect = True
        Me.lstBowlers.GridLines = True
        Me.lstBowlers.HideSelection = False
        Me.lstBowlers.Location = New System.Drawing.Point(3, 17)
        Me.lstBowlers.Name = "lstBowlers"
        Me.lstBowlers.Size = New System.Drawing.Size(415, 271)
        Me.lstBowlers.TabIndex = 0
        Me.lstBowlers.UseCompatibleStateImageBehavior = False
        Me.lstBowlers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 119
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "# Games"
        Me.ColumnHeader2.Width = 69
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "# Pins"
        Me.ColumnHeader3.Width = 61
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Avg"
        Me.ColumnHeader4.Width = 54
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Profit/(Loss)"
        Me.ColumnHeader5.Width = 109
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 14)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(630, 291)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MireVan 2008 "
        Me.GroupBox2.ResumeLayout(False)
        Me.XpTaskBoxSpecial2.ResumeLayout(False)
        Me.XpTaskBoxSpecial1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
