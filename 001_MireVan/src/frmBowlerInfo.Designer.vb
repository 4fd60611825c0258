Partial Class frmBowlerInfo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Name:  Dana Whitfield")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nick Name: XXX")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Certification Number: 1111-22222")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Storm XXXtreme")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Columbia White Dot")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bowling Balls", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Personal Information", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode6})
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3-10-06 : 6 Games 198 Avg")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Practice Games", New System.Windows.Forms.TreeNode() {TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Total Games:  87")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Total Pins:  17574")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Avg:  202.3")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("United Classic", New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode11, TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Leagues", New System.Windows.Forms.TreeNode() {TreeNode13})
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mt. Pleasant City Tournament")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Martys Bar Singles")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tournaments", New System.Windows.Forms.TreeNode() {TreeNode15, TreeNode16})
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MireVan Mobile")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Print Score Sheet")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reports", New System.Windows.Forms.TreeNode() {TreeNode19})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBowlerInfo))
        Me.XpSoftBarrier1 = New SteepValley.Windows.Forms.ThemedControls.XPSoftBarrier()
        Me.btnSwitch = New System.Windows.Forms.Button()
        Me.txtBowlerID = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tvwBowling = New System.Windows.Forms.TreeView()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.cmNew = New System.Windows.Forms.MenuItem()
        Me.cmOpen = New System.Windows.Forms.MenuItem()
        Me.cmDelete = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.cmProfit = New System.Windows.Forms.MenuItem()
        Me.cmExport = New System.Windows.Forms.MenuItem()
        Me.cmImport = New System.Windows.Forms.MenuItem()
        Me.cmInstall = New System.Windows.Forms.MenuItem()
        Me.img24x24 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.xpTourney = New SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial()
        Me.btnDeleteTournament = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnViewTournament = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnNewTournament = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.xpReports = New SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial()
        Me.btnCustomReports = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.xpLeague = New SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial()
        Me.XpLinkedLabelIcon1 = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnViewLeague = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnNewLeague = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.xpPractice = New SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial()
        Me.btnDeletePractice = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnViewPractice = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnNewPractice = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.XpTaskBoxSpecial1 = New SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial()
        Me.btnDeleteball = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnViewBall = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnAddBall = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnAddressBook = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.btnModifyInfo = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.img32x32 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmPopup = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.XpLinkedLabelIcon2 = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.XpLinkedLabelIcon3 = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.XpLinkedLabelIcon4 = New SteepValley.Windows.Forms.XPLinkedLabelIcon()
        Me.XpSoftBarrier1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.xpReports.SuspendLayout()
        Me.xpTourney.SuspendLayout()
        Me.xpLeague.SuspendLayout()
        Me.xpPractice.SuspendLayout()
        Me.XpTaskBoxSpecial1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpSoftBarrier1
        '
        Me.XpSoftBarrier1.BackColor = System.Drawing.Color.Transparent
        Me.XpSoftBarrier1.Controls.Add(Me.btnSwitch)
        Me.XpSoftBarrier1.Controls.Add(Me.txtBowlerID)
        Me.XpSoftBarrier1.Controls.Add(Me.Panel2)
        Me.XpSoftBarrier1.Controls.Add(Me.Panel1)
        Me.XpSoftBarrier1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpSoftBarrier1.HeaderText = "Dana Whitfield"
        Me.XpSoftBarrier1.Location = New System.Drawing.Point(0, 0)
        Me.XpSoftBarrier1.Name = "XpSoftBarrier1"
        Me.XpSoftBarrier1.Padding = New System.Windows.Forms.Padding(0, 48, 0, 0)
        Me.XpSoftBarrier1.ShowHeader = True
        Me.XpSoftBarrier1.Size = New System.Drawing.Size(646, 725)
        Me.XpSoftBarrier1.TabIndex = 0
        Me.XpSoftBarrier1.ThemeFormat.BottomBodyColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.HeaderHeight = 48
        Me.XpSoftBarrier1.ThemeFormat.HeaderTextColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.HeaderTextFont = New System.Drawing.Font("Franklin Gothic Medium", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XpSoftBarrier1.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.XpSoftBarrier1.ThemeFormat.TopBodyColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(210, Byte), Integer))
        '
        'btnSwitch
        '
        Me.btnSwitch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSwitch.Location = New System.Drawing.Point(604, 12)
        Me.btnSwitch.Name = "btnSwitch"
        Me.btnSwitch.Size = New System.Drawing.Size(36, 28)
        Me.btnSwitch.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btnSwitch, "Switch Bowlers")
        '
        'txtBowlerID
        '
        Me.txtBowlerID.Location = New System.Drawing.Point(256, 12)
        Me.txtBowlerID.Name = "txtBowlerID"
        Me.txtBowlerID.Size = New System.Drawing.Size(40, 21)
        Me.txtBowlerID.TabIndex = 2
        Me.txtBowlerID.Text = "0"
        Me.txtBowlerID.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Location = New System.Drawing.Point(172, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(472, 678)
        Me.Panel2.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.tvwBowling)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 678)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bowler Information"
        '
        'tvwBowling
        '
        Me.tvwBowling.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvwBowling.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tvwBowling.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tvwBowling.ContextMenu = Me.ContextMenu1
        Me.tvwBowling.HideSelection = False
        Me.tvwBowling.ImageIndex = 0
        Me.tvwBowling.ImageList = Me.img24x24
        Me.tvwBowling.Location = New System.Drawing.Point(4, 20)
        Me.tvwBowling.Name = "tvwBowling"
        TreeNode1.Name = ""
        TreeNode1.Text = "Name:  Dana Whitfield"
        TreeNode2.Name = ""
        TreeNode2.Text = "Nick Name: XXX"
        TreeNode3.Name = ""
        TreeNode3.Text = "Certification Number: 1111-22222"
        TreeNode4.Name = ""
        TreeNode4.Text = "Storm XXXtreme"
        TreeNode5.Name = ""
        TreeNode5.Text = "Columbia White Dot"
        TreeNode6.Name = ""
        TreeNode6.Text = "Bowling Balls"
        TreeNode7.Name = ""
        TreeNode7.Text = "Personal Information"
        TreeNode8.Name = ""
        TreeNode8.Text = "3-10-06 : 6 Games 198 Avg"
        TreeNode9.Name = ""
        TreeNode9.Text = "Practice Games"
        TreeNode10.Name = ""
        TreeNode10.Text = "Total Games:  87"
        TreeNode11.Name = ""
        TreeNode11.Text = "Total Pins:  17574"
        TreeNode12.Name = ""
        TreeNode12.Text = "Avg:  202.3"
        TreeNode13.Name = ""
        TreeNode13.Text = "United Classic"
        TreeNode14.Name = ""
        TreeNode14.Text = "Leagues"
        TreeNode15.Name = ""
        TreeNode15.Text = "Mt. Pleasant City Tournament"
        TreeNode16.Name = ""
        TreeNode16.Text = "Martys Bar Singles"
        TreeNode17.Name = ""
        TreeNode17.Text = "Tournaments"
        TreeNode18.ImageIndex = 15
        TreeNode18.Name = "Node0"
        TreeNode18.Text = "MireVan Mobile"
        TreeNode19.Name = "Node1"
        TreeNode19.Text = "Print Score Sheet"
        TreeNode20.Name = "Node0"
        TreeNode20.Text = "Reports"
        Me.tvwBowling.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode9, TreeNode14, TreeNode17, TreeNode18, TreeNode20})
        Me.tvwBowling.SelectedImageIndex = 0
        Me.tvwBowling.Size = New System.Drawing.Size(464, 654)
        Me.tvwBowling.TabIndex = 0
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmNew, Me.cmOpen, Me.cmDelete, Me.MenuItem2, Me.cmProfit, Me.cmExport, Me.cmImport, Me.cmInstall})
        '
        'cmNew
        '
        Me.cmNew.Index = 0
        Me.cmNew.Text = "New"
        '
        'cmOpen
        '
        Me.cmOpen.Index = 1
        Me.cmOpen.Text = "Open"
        '
        'cmDelete
        '
        Me.cmDelete.Index = 2
        Me.cmDelete.Text = "Delete"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 3
        Me.MenuItem2.Text = "-"
        '
        'cmProfit
        '
        Me.cmProfit.Index = 4
        Me.cmProfit.Text = "Profit/Loss"
        '
        'cmExport
        '
        Me.cmExport.Index = 5
        Me.cmExport.Text = "Transer to MireVan Mobile"
        '
        'cmImport
        '
        Me.cmImport.Index = 6
        Me.cmImport.Text = "Import Data"
        '
        'cmInstall
        '
        Me.cmInstall.Index = 7
        Me.cmInstall.Text = "Install MireVan Mobile"
        '
        'img24x24
        '
        Me.img24x24.ImageStream = CType(resources.GetObject("img24x24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img24x24.TransparentColor = System.Drawing.Color.Transparent
        Me.img24x24.Images.SetKeyName(0, "")
        Me.img24x24.Images.SetKeyName(1, "")
        Me.img24x24.Images.SetKeyName(2, "")
        Me.img24x24.Images.SetKeyName(3, "")
        Me.img24x24.Images.SetKeyName(4, "")
        Me.img24x24.Images.SetKeyName(5, "")
        Me.img24x24.Images.SetKeyName(6, "")
        Me.img24x24.Images.SetKeyName(7, "")
        Me.img24x24.Images.SetKeyName(8, "")
        Me.img24x24.Images.SetKeyName(9, "")
        Me.img24x24.Images.SetKeyName(10, "")
        Me.img24x24.Images.SetKeyName(11, "")
        Me.img24x24.Images.SetKeyName(12, "")
        Me.img24x24.Images.SetKeyName(13, "")
        Me.img24x24.Images.SetKeyName(14, "")
        Me.img24x24.Images.SetKeyName(15, "")
        Me.img24x24.Images.SetKeyName(16, "")
        Me.img24x24.Images.SetKeyName(17, "")
        Me.img24x24.Images.SetKeyName(18, "printer.ico")
        Me.img24x24.Images.SetKeyName(19, "Adobe Reader File.ico")
        Me.img24x24.Images.SetKeyName(20, "googles.ico")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.xpReports)
        Me.Panel1.Controls.Add(Me.xpTourney)
        Me.Panel1.Controls.Add(Me.xpLeague)
        Me.Panel1.Controls.Add(Me.xpPractice)
        Me.Panel1.Controls.Add(Me.XpTaskBoxSpecial1)
        Me.Panel1.Location = New System.Drawing.Point(0, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 690)
        Me.Panel1.TabIndex = 0
        '
        'xpReports
        '
        Me.xpReports.BackColor = System.Drawing.Color.Transparent
        Me.xpReports.Controls.Add(Me.btnCustomReports)
        Me.xpReports.Dock = System.Windows.Forms.DockStyle.Top
        Me.xpReports.HeaderText = "Reports"
        Me.xpReports.Icon = CType(resources.GetObject("xpReports.Icon"), System.Drawing.Icon)
        Me.xpReports.Location = New System.Drawing.Point(0, 586)
        Me.xpReports.Name = "xpReports"
        Me.xpReports.Padding = New System.Windows.Forms.Padding(4, 44, 4, 4)
        Me.xpReports.Size = New System.Drawing.Size(172, 72)
        Me.xpReports.TabIndex = 4
        Me.xpReports.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpReports.ThemeFormat.BodyFont = New System.Drawing.Font("Tahoma", 8.0!)
        Me.xpReports.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.xpReports.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.xpReports.ThemeFormat.ChevronDown = CType(resources.GetObject("resource.ChevronDown"), System.Drawing.Bitmap)
        Me.xpReports.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject("resource.ChevronDownHighlight"), System.Drawing.Bitmap)
        Me.xpReports.ThemeFormat.ChevronUp = CType(resources.GetObject("resource.ChevronUp"), System.Drawing.Bitmap)
        Me.xpReports.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject("resource.ChevronUpHighlight"), System.Drawing.Bitmap)
        Me.xpReports.ThemeFormat.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xpReports.ThemeFormat.HeaderTextColor = System.Drawing.Color.White
        Me.xpReports.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpReports.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.xpReports.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(197, Byte), Integer))
        '
        'btnCustomReports
        '
        Me.btnCustomReports.BackColor = System.Drawing.Color.Transparent
        Me.btnCustomReports.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnCustomReports.Icon = CType(resources.GetObject("btnCustomReports.Icon"), System.Drawing.Icon)
        Me.btnCustomReports.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.btnCustomReports.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCustomReports.Location = New System.Drawing.Point(8, 48)
        Me.btnCustomReports.Name = "btnCustomReports"
        Me.btnCustomReports.Size = New System.Drawing.Size(145, 18)
        Me.btnCustomReports.TabIndex = 0
        Me.btnCustomReports.Text = "Custom Reports"
        Me.btnCustomReports.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'xpTourney
        '
        Me.xpTourney.BackColor = System.Drawing.Color.Transparent
        Me.xpTourney.Controls.Add(Me.btnDeleteTournament)
        Me.xpTourney.Controls.Add(Me.btnViewTournament)
        Me.xpTourney.Controls.Add(Me.btnNewTournament)
        Me.xpTourney.Dock = System.Windows.Forms.DockStyle.Top
        Me.xpTourney.HeaderText = "Tournaments"
        Me.xpTourney.Icon = CType(resources.GetObject("xpTourney.Icon"), System.Drawing.Icon)
        Me.xpTourney.Location = New System.Drawing.Point(0, 478)
        Me.xpTourney.Name = "xpTourney"
        Me.xpTourney.Padding = New System.Windows.Forms.Padding(4, 44, 4, 4)
        Me.xpTourney.Size = New System.Drawing.Size(172, 108)
        Me.xpTourney.TabIndex = 3
        Me.xpTourney.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpTourney.ThemeFormat.BodyFont = New System.Drawing.Font("Tahoma", 8.0!)
        Me.xpTourney.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.xpTourney.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.xpTourney.ThemeFormat.ChevronDown = CType(resources.GetObject("resource.ChevronDown"), System.Drawing.Bitmap)
        Me.xpTourney.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject("resource.ChevronDownHighlight"), System.Drawing.Bitmap)
        Me.xpTourney.ThemeFormat.ChevronUp = CType(resources.GetObject("resource.ChevronUp"), System.Drawing.Bitmap)
        Me.xpTourney.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject("resource.ChevronUpHighlight"), System.Drawing.Bitmap)
        Me.xpTourney.ThemeFormat.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xpTourney.ThemeFormat.HeaderTextColor = System.Drawing.Color.White
        Me.xpTourney.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpTourney.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.xpTourney.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(197, Byte), Integer))
        '
        'btnDeleteTournament
        '
        Me.btnDeleteTournament.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteTournament.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnDeleteTournament.Icon = CType(resources.GetObject("btnDeleteTournament.Icon"), System.Drawing.Icon)
        Me.btnDeleteTournament.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.btnDeleteTournament.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDeleteTournament.Location = New System.Drawing.Point(8, 88)
        Me.btnDeleteTournament.Name = "btnDeleteTournament"
        Me.btnDeleteTournament.Size = New System.Drawing.Size(145, 18)
        Me.btnDeleteTournament.TabIndex = 11
        Me.btnDeleteTournament.Text = "Delete Tournament"
        Me.btnDeleteTournament.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnViewTournament
        '
        Me.btnViewTournament.BackColor = System.Drawing.Color.Transparent
        Me.btnViewTournament.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnViewTournament.Icon = CType(resources.GetObject("btnViewTournament.Icon"), System.Drawing.Icon)
        Me.btnViewTournament.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.btnViewTournament.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnViewTournament.Location = New System.Drawing.Point(8, 68)
        Me.btnViewTournament.Name = "btnViewTournament"
        Me.btnViewTournament.Size = New System.Drawing.Size(135, 18)
        Me.btnViewTournament.TabIndex = 10
        Me.btnViewTournament.Text = "View Tournament"
        Me.btnViewTournament.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnNewTournament
        '
        Me.btnNewTournament.BackColor = System.Drawing.Color.Transparent
        Me.btnNewTournament.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnNewTournament.Icon = CType(resources.GetObject("btnNewTournament.Icon"), System.Drawing.Icon)
        Me.btnNewTournament.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.btnNewTournament.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnNewTournament.Location = New System.Drawing.Point(8, 48)
        Me.btnNewTournament.Name = "btnNewTournament"
        Me.btnNewTournament.Size = New System.Drawing.Size(132, 18)
        Me.btnNewTournament.TabIndex = 9
        Me.btnNewTournament.Text = "New Tournament"
        Me.btnNewTournament.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'xpLeague
        '
        Me.xpLeague.BackColor = System.Drawing.Color.Transparent
        Me.xpLeague.Controls.Add(Me.XpLinkedLabelIcon1)
        Me.xpLeague.Controls.Add(Me.btnViewLeague)
        Me.xpLeague.Controls.Add(Me.btnNewLeague)
        Me.xpLeague.Dock = System.Windows.Forms.DockStyle.Top
        Me.xpLeague.HeaderText = "League Play"
        Me.xpLeague.Icon = CType(resources.GetObject("xpLeague.Icon"), System.Drawing.Icon)
        Me.xpLeague.Location = New System.Drawing.Point(0, 358)
        Me.xpLeague.Name = "xpLeague"
        Me.xpLeague.Padding = New System.Windows.Forms.Padding(4, 44, 4, 4)
        Me.xpLeague.Size = New System.Drawing.Size(172, 120)
        Me.xpLeague.TabIndex = 2
        Me.xpLeague.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpLeague.ThemeFormat.BodyFont = New System.Drawing.Font("Tahoma", 8.0!)
        Me.xpLeague.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.xpLeague.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.xpLeague.ThemeFormat.ChevronDown = CType(resources.GetObject("resource.ChevronDown1"), System.Drawing.Bitmap)
        Me.xpLeague.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject("resource.ChevronDownHighlight1"), System.Drawing.Bitmap)
        Me.xpLeague.ThemeFormat.ChevronUp = CType(resources.GetObject("resource.ChevronUp1"), System.Drawing.Bitmap)
        Me.xpLeague.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject("resource.ChevronUpHighlight1"), System.Drawing.Bitmap)
        Me.xpLeague.ThemeFormat.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xpLeague.ThemeFormat.HeaderTextColor = System.Drawing.Color.White
        Me.xpLeague.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpLeague.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.xpLeague.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(197, Byte), Integer))
        '
        'XpLinkedLabelIcon1
        '
        Me.XpLinkedLabelIcon1.BackColor = System.Drawing.Color.Transparent
        Me.XpLinkedLabelIcon1.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.XpLinkedLabelIcon1.Icon = CType(resources.GetObject("XpLinkedLabelIcon1.Icon"), System.Drawing.Icon)
        Me.XpLinkedLabelIcon1.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.XpLinkedLabelIcon1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpLinkedLabelIcon1.Location = New System.Drawing.Point(7, 88)
        Me.XpLinkedLabelIcon1.Name = "XpLinkedLabelIcon1"
        Me.XpLinkedLabelIcon1.Size = New System.Drawing.Size(113, 18)
        Me.XpLinkedLabelIcon1.TabIndex = 8
        Me.XpLinkedLabelIcon1.Text = "Delete League"
        Me.XpLinkedLabelIcon1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnViewLeague
        '
        Me.btnViewLeague.BackColor = System.Drawing.Color.Transparent
        Me.btnViewLeague.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnViewLeague.Icon = CType(resources.GetObject("btnViewLeague.Icon"), System.Drawing.Icon)
        Me.btnViewLeague.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.btnViewLeague.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnViewLeague.Location = New System.Drawing.Point(8, 68)
        Me.btnViewLeague.Name = "btnViewLeague"
        Me.btnViewLeague.Size = New System.Drawing.Size(103, 18)
        Me.btnViewLeague.TabIndex = 7
        Me.btnViewLeague.Text = "View League"
        Me.btnViewLeague.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnNewLeague
        '
        Me.btnNewLeague.BackColor = System.Drawing.Color.Transparent
        Me.btnNewLeague.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnNewLeague.Icon = CType(resources.GetObject("btnNewLeague.Icon"), System.Drawing.Icon)
        Me.btnNewLeague.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.btnNewLeague.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnNewLeague.Location = New System.Drawing.Point(7, 47)
        Me.btnNewLeague.Name = "btnNewLeague"
        Me.btnNewLeague.Size = New System.Drawing.Size(100, 18)
        Me.btnNewLeague.TabIndex = 6
        Me.btnNewLeague.Text = "New League"
        Me.btnNewLeague.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'xpPractice
        '
        Me.xpPractice.BackColor = System.Drawing.Color.Transparent
        Me.xpPractice.Controls.Add(Me.btnDeletePractice)
        Me.xpPractice.Controls.Add(Me.btnViewPractice)
        Me.xpPractice.Controls.Add(Me.btnNewPractice)
        Me.xpPractice.Dock = System.Windows.Forms.DockStyle.Top
        Me.xpPractice.HeaderText = "Practice Games"
        Me.xpPractice.Icon = CType(resources.GetObject("xpPractice.Icon"), System.Drawing.Icon)
        Me.xpPractice.Location = New System.Drawing.Point(0, 238)
        Me.xpPractice.Name = "xpPractice"
        Me.xpPractice.Padding = New System.Windows.Forms.Padding(4, 44, 4, 4)
        Me.xpPractice.Size = New System.Drawing.Size(172, 120)
        Me.xpPractice.TabIndex = 1
        Me.xpPractice.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpPractice.ThemeFormat.BodyFont = New System.Drawing.Font("Tahoma", 8.0!)
        Me.xpPractice.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.xpPractice.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.xpPractice.ThemeFormat.ChevronDown = CType(resources.GetObject("resource.ChevronDown2"), System.Drawing.Bitmap)
        Me.xpPractice.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject("resource.ChevronDownHighlight2"), System.Drawing.Bitmap)
        Me.xpPractice.ThemeFormat.ChevronUp = CType(resources.GetObject("resource.ChevronUp2"), System.Drawing.Bitmap)
        Me.xpPractice.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject("resource.ChevronUpHighlight2"), System.Drawing.Bitmap)
        Me.xpPractice.ThemeFormat.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xpPractice.ThemeFormat.HeaderTextColor = System.Drawing.Color.White
        Me.xpPractice.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpPractice.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.xpPractice.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(197, Byte), Integer))
        '
        'btnDeletePractice
        '
        Me.btnDeletePractice.BackColor = System.Drawing.Color.Transparent
        Me.btnDeletePractice.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnDeletePractice.Icon = CType(resources.GetObject("btnDeletePractice.Icon"), System.Drawing.Icon)
        Me.btnDeletePractice.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.btnDeletePractice.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDeletePractice.Location = New System.Drawing.Point(8, 84)
        Me.btnDeletePractice.Name = "btnDeletePractice"
        Me.btnDeletePractice.Size = New System.Drawing.Size(116, 18)
        Me.btnDeletePractice.TabIndex = 5
        Me.btnDeletePractice.Text = "Delete Session"
        Me.btnDeletePractice.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnViewPractice
        '
        Me.btnViewPractice.BackColor = System.Drawing.Color.Transparent
        Me.btnViewPractice.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnViewPractice.Icon = CType(resources.GetObject("btnViewPractice.Icon"), System.Drawing.Icon)
        Me.btnViewPractice.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.btnViewPractice.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnViewPractice.Location = New System.Drawing.Point(8, 64)
        Me.btnViewPractice.Name = "btnViewPractice"
        Me.btnViewPractice.Size = New System.Drawing.Size(106, 18)
        Me.btnViewPractice.TabIndex = 4
        Me.btnViewPractice.Text = "View Session"
        Me.btnViewPractice.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnNewPractice
        '
        Me.btnNewPractice.BackColor = System.Drawing.Color.Transparent
        Me.btnNewPractice.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnNewPractice.Icon = CType(resources.GetObject("btnNewPractice.Icon"), System.Drawing.Icon)
        Me.btnNewPractice.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.btnNewPractice.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnNewPractice.Location = New System.Drawing.Point(8, 44)
        Me.btnNewPractice.Name = "btnNewPractice"
        Me.btnNewPractice.Size = New System.Drawing.Size(158, 18)
        Me.btnNewPractice.TabIndex = 3
        Me.btnNewPractice.Text = "New Practice Session"
        Me.btnNewPractice.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'XpTaskBoxSpecial1
        '
        Me.XpTaskBoxSpecial1.BackColor = System.Drawing.Color.Transparent
        Me.XpTaskBoxSpecial1.Controls.Add(Me.XpLinkedLabelIcon2)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.XpLinkedLabelIcon3)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.XpLinkedLabelIcon4)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnDeleteball)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnViewBall)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnAddBall)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnAddressBook)
        Me.XpTaskBoxSpecial1.Controls.Add(Me.btnModifyInfo)
        Me.XpTaskBoxSpecial1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XpTaskBoxSpecial1.HeaderText = "Bowler Info"
        Me.XpTaskBoxSpecial1.Icon = CType(resources.GetObject("XpTaskBoxSpecial1.Icon"), System.Drawing.Icon)
        Me.XpTaskBoxSpecial1.Location = New System.Drawing.Point(0, 0)
        Me.XpTaskBoxSpecial1.Name = "XpTaskBoxSpecial1"
        Me.XpTaskBoxSpecial1.Padding = New System.Windows.Forms.Padding(4, 44, 4, 4)
        Me.XpTaskBoxSpecial1.Size = New System.Drawing.Size(172, 238)
        Me.XpTaskBoxSpecial1.TabIndex = 0
        Me.XpTaskBoxSpecial1.ThemeFormat.BodyColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpTaskBoxSpecial1.ThemeFormat.BodyFont = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XpTaskBoxSpecial1.ThemeFormat.BodyTextColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpTaskBoxSpecial1.ThemeFormat.BorderColor = System.Drawing.Color.White
        Me.XpTaskBoxSpecial1.ThemeFormat.ChevronDown = CType(resources.GetObject("resource.ChevronDown"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial1.ThemeFormat.ChevronDownHighlight = CType(resources.GetObject("resource.ChevronDownHighlight"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial1.ThemeFormat.ChevronUp = CType(resources.GetObject("resource.ChevronUp"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial1.ThemeFormat.ChevronUpHighlight = CType(resources.GetObject("resource.ChevronUpHighlight"), System.Drawing.Bitmap)
        Me.XpTaskBoxSpecial1.ThemeFormat.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XpTaskBoxSpecial1.ThemeFormat.HeaderTextColor = System.Drawing.Color.White
        Me.XpTaskBoxSpecial1.ThemeFormat.HeaderTextHighlightColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpTaskBoxSpecial1.ThemeFormat.LeftHeaderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.XpTaskBoxSpecial1.ThemeFormat.RightHeaderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(197, Byte), Integer))
        '
        'btnDeleteball
        '
        Me.btnDeleteball.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteball.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnDeleteball.Icon = CType(resources.GetObject("btnDeleteball.Icon"), System.Drawing.Icon)
        Me.btnDeleteball.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.btnDeleteball.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDeleteball.Location = New System.Drawing.Point(8, 140)
        Me.btnDeleteball.Name = "btnDeleteball"
        Me.btnDeleteball.Size = New System.Drawing.Size(146, 18)
        Me.btnDeleteball.TabIndex = 4
        Me.btnDeleteball.Text = "Delete Bowling Ball"
        Me.btnDeleteball.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnViewBall
        '
        Me.btnViewBall.BackColor = System.Drawing.Color.Transparent
        Me.btnViewBall.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnViewBall.Icon = CType(resources.GetObject("btnViewBall.Icon"), System.Drawing.Icon)
        Me.btnViewBall.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.btnViewBall.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnViewBall.Location = New System.Drawing.Point(8, 120)
        Me.btnViewBall.Name = "btnViewBall"
        Me.btnViewBall.Size = New System.Drawing.Size(136, 18)
        Me.btnViewBall.TabIndex = 3
        Me.btnViewBall.Text = "View Bowling Ball"
        Me.btnViewBall.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnAddBall
        '
        Me.btnAddBall.BackColor = System.Drawing.Color.Transparent
        Me.btnAddBall.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnAddBall.Icon = CType(resources.GetObject("btnAddBall.Icon"), System.Drawing.Icon)
        Me.btnAddBall.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.btnAddBall.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAddBall.Location = New System.Drawing.Point(8, 100)
        Me.btnAddBall.Name = "btnAddBall"
        Me.btnAddBall.Size = New System.Drawing.Size(130, 18)
        Me.btnAddBall.TabIndex = 2
        Me.btnAddBall.Text = "Add Bowling Ball"
        Me.btnAddBall.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnAddressBook
        '
        Me.btnAddressBook.BackColor = System.Drawing.Color.Transparent
        Me.btnAddressBook.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnAddressBook.Icon = CType(resources.GetObject("btnAddressBook.Icon"), System.Drawing.Icon)
        Me.btnAddressBook.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.btnAddressBook.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAddressBook.Location = New System.Drawing.Point(9, 68)
        Me.btnAddressBook.Name = "btnAddressBook"
        Me.btnAddressBook.Size = New System.Drawing.Size(146, 18)
        Me.btnAddressBook.TabIndex = 1
        Me.btnAddressBook.Text = "Open Address Book"
        Me.btnAddressBook.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'btnModifyInfo
        '
        Me.btnModifyInfo.BackColor = System.Drawing.Color.Transparent
        Me.btnModifyInfo.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.btnModifyInfo.Icon = CType(resources.GetObject("btnModifyInfo.Icon"), System.Drawing.Icon)
        Me.btnModifyInfo.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.btnModifyInfo.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnModifyInfo.Location = New System.Drawing.Point(8, 48)
        Me.btnModifyInfo.Name = "btnModifyInfo"
        Me.btnModifyInfo.Size = New System.Drawing.Size(160, 13)
        Me.btnModifyInfo.TabIndex = 0
        Me.btnModifyInfo.Text = "Modify Personal Info"
        Me.btnModifyInfo.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'img32x32
        '
        Me.img32x32.ImageStream = CType(resources.GetObject("img32x32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img32x32.TransparentColor = System.Drawing.Color.Transparent
        Me.img32x32.Images.SetKeyName(0, "Alpha Dista Icon 17.ico")
        Me.img32x32.Images.SetKeyName(1, "Alpha Dista Icon 11.ico")
        Me.img32x32.Images.SetKeyName(2, "My-Documents.ico")
        Me.img32x32.Images.SetKeyName(3, "MireVan.ico")
        Me.img32x32.Images.SetKeyName(4, "Search_black.ico")
        Me.img32x32.Images.SetKeyName(5, "Error3.ico")
        Me.img32x32.Images.SetKeyName(6, "wi0126-32.ico")
        Me.img32x32.Images.SetKeyName(7, "wi0064-32.ico")
        Me.img32x32.Images.SetKeyName(8, "wi0122-32.ico")
        Me.img32x32.Images.SetKeyName(9, "Alpha Dista Icon 21.ico")
        '
        'cmPopup
        '
        Me.cmPopup.Name = "cmPopup"
        Me.cmPopup.Size = New System.Drawing.Size(61, 4)
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.SpringGreen
        '
        'XpLinkedLabelIcon2
        '
        Me.XpLinkedLabelIcon2.BackColor = System.Drawing.Color.Transparent
        Me.XpLinkedLabelIcon2.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.XpLinkedLabelIcon2.Icon = CType(resources.GetObject("XpLinkedLabelIcon2.Icon"), System.Drawing.Icon)
        Me.XpLinkedLabelIcon2.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.XpLinkedLabelIcon2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpLinkedLabelIcon2.Location = New System.Drawing.Point(9, 214)
        Me.XpLinkedLabelIcon2.Name = "XpLinkedLabelIcon2"
        Me.XpLinkedLabelIcon2.Size = New System.Drawing.Size(114, 18)
        Me.XpLinkedLabelIcon2.TabIndex = 7
        Me.XpLinkedLabelIcon2.Text = "Delete Pattern"
        Me.XpLinkedLabelIcon2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'XpLinkedLabelIcon3
        '
        Me.XpLinkedLabelIcon3.BackColor = System.Drawing.Color.Transparent
        Me.XpLinkedLabelIcon3.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.XpLinkedLabelIcon3.Icon = CType(resources.GetObject("XpLinkedLabelIcon3.Icon"), System.Drawing.Icon)
        Me.XpLinkedLabelIcon3.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.XpLinkedLabelIcon3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpLinkedLabelIcon3.Location = New System.Drawing.Point(9, 194)
        Me.XpLinkedLabelIcon3.Name = "XpLinkedLabelIcon3"
        Me.XpLinkedLabelIcon3.Size = New System.Drawing.Size(126, 18)
        Me.XpLinkedLabelIcon3.TabIndex = 6
        Me.XpLinkedLabelIcon3.Text = "View Oil Pattern"
        Me.XpLinkedLabelIcon3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'XpLinkedLabelIcon4
        '
        Me.XpLinkedLabelIcon4.BackColor = System.Drawing.Color.Transparent
        Me.XpLinkedLabelIcon4.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.XpLinkedLabelIcon4.Icon = CType(resources.GetObject("XpLinkedLabelIcon4.Icon"), System.Drawing.Icon)
        Me.XpLinkedLabelIcon4.LinkArea = New System.Windows.Forms.LinkArea(0, 20)
        Me.XpLinkedLabelIcon4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpLinkedLabelIcon4.Location = New System.Drawing.Point(9, 174)
        Me.XpLinkedLabelIcon4.Name = "XpLinkedLabelIcon4"
        Me.XpLinkedLabelIcon4.Size = New System.Drawing.Size(119, 18)
        Me.XpLinkedLabelIcon4.TabIndex = 5
        Me.XpLinkedLabelIcon4.Text = "Add Oil Pattern"
        Me.XpLinkedLabelIcon4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'frmBowlerInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 14)
        Me.ClientSize = New System.Drawing.Size(646, 725)
        Me.Controls.Add(Me.XpSoftBarrier1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBowlerInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MireVan 2008"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.XpSoftBarrier1.ResumeLayout(False)
        Me.XpSoftBarrier1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.xpReports.ResumeLayout(False)
        Me.xpTourney.ResumeLayout(False)
        Me.xpLeague.ResumeLayout(False)
        Me.xpPractice.ResumeLayout(False)
        Me.XpTaskBoxSpecial1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
