Imports System.IO
Imports Xunit
Imports MireVan

' The desktop's database, file, help, registration, centre, address book, bowler,
' ball and oil pattern jobs, as its menus and forms join them (the start: DesktopStartTests).
Public Class DesktopSetupTests

    Private Shared Function Names(ByVal lst As ListView) As String()
        Return lst.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray
    End Function

    ' Upgrade, on a database of the previous layout: the template without what the upgrade adds.
    <Fact>
    Public Sub UpgradeBringsADatabaseOfThePreviousLayoutToTheCurrentOne()
        Dim sData As String = NewDatabase()
        NewBowler("Old Timer")
        For Each sTable As String In {"tblAwardScores", "tblFrames", "tblNotes", "tblPatterns"}
            Exec("DROP TABLE " & sTable)
        Next
        Dim sDays As String = "PatternID ScoreStyle OilLength MotelCosts FoodCosts DryCleaning Gas Equipment OtherCosts"
        Dim added As New Dictionary(Of String, String) From {{"tblLeagueDays", sDays}, {"tblTournamentDays", sDays},
            {"tblPractices", sDays & " EntryFeeCost EntryFeeWon BracketsCost BracketsWon SidePotsCost SidePotsWon Comments"}}
        For Each kv In added
            For Each sColumn As String In kv.Value.Split(" "c)
                Exec("ALTER TABLE " & kv.Key & " DROP COLUMN " & sColumn)
            Next
        Next
        Dim sOld As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N") & ".mdb")
        File.Copy(sData, sOld)
        File.Delete(sData)

        Assert.Equal({"Conversion complete!"}, Answer(Sub() basDatabase.issUpgradeDatabase(sOld), Reply(DialogResult.OK)))
        ' The program works on it at once: its tables and columns are there, its data kept.
        For Each kv In added
            Dim cols As DataColumnCollection = basDataAccess.csiGetDataTable("SELECT * FROM " & kv.Key & " WHERE 1=0", basMain.myApp.myCn).Columns
            For Each sColumn As String In kv.Value.Split(" "c)
                Assert.True(cols.Contains(sColumn), kv.Key & "." & sColumn)
            Next
        Next
        Assert.Equal(0, basDataAccess.csiGetDataTable("SELECT FrameID, NoteID, PatternID FROM tblFrames, tblNotes, tblPatterns", basMain.myApp.myCn).Rows.Count)
        Assert.Equal("Perfect Game", Lookup("tblAwardScores", "AwardText", "AwardScore=300"))
        Assert.Equal(13, CInt(Lookup("tblAwardScores", "Count(*)", "1=1")))
        Assert.Equal("Old Timer", Lookup("tblBowlers", "BowlerName", "Bowler=-1"))
    End Sub

    ' Copy an existing database replaces this one only when the user agrees to overwrite it.
    <Fact>
    Public Sub CopyReplacesTheDatabaseOnlyWhenTheUserAgrees()
        Dim sData As String = NewDatabase()
        NewBowler("Ann")
        Dim sCopy As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N") & ".mdb")
        File.Copy(sData, sCopy)
        NewBowler("Bob")
        For Each r As DialogResult In {DialogResult.No, DialogResult.Yes}
            Dim frm As New frmDatabaseSelect
            frm.Show()
            ' A file dialog cancelled keeps the file chosen before.
            frm.rbUpgrade.Checked = True
            frm.txtUpgrade.Text = sCopy
            Answer(Sub() frm.btnUpgrade.PerformClick())
            frm.rbExisting.Checked = True
            frm.txtExistingDB.Text = sCopy
            Answer(Sub() frm.btnExisting.PerformClick())
            Assert.Equal({sCopy, sCopy}, {frm.txtExistingDB.Text, frm.txtUpgrade.Text})
            Dim msgs As List(Of String) = Answer(Sub() frm.btnGo.PerformClick(), Reply(r), Reply(DialogResult.OK))
            Assert.StartsWith("You already have a database", msgs(0))
            Assert.Equal(If(r = DialogResult.Yes, 0, 1), CInt(Lookup("tblBowlers", "Count(*)", "BowlerName='Bob'")))
        Next
        Assert.Equal(1, CInt(Lookup("tblBowlers", "Count(*)", "BowlerName='Ann'")))
    End Sub

    ' File > Backup, then File > Restore of the chosen backup over data.mdb.
    <Fact>
    Public Sub RestoreOfABackupBringsBackItsData()
        NewDatabase()
        NewBowler("Ann")
        Dim main As New frmMain
        Dim msgs As List(Of String) = Answer(Sub() main.MenuItem12.PerformClick(), Reply(DialogResult.OK), Reply(DialogResult.OK))
        Dim sBackup As String = Path.Combine(Application.StartupPath, "Backup", Format(Date.Today, "MM-dd-yyyy"), "data.mdb")
        Assert.True(File.Exists(sBackup))
        Assert.StartsWith("Backup File created in", msgs(1))
        NewBowler("Bob")

        ' The open dialog is answered with the backup's path, as typed into its file name box.
        Dim pick As Action(Of Form) = Sub(f)
                                          Dim ctl() As Control = Controls(f).ToArray
                                          ctl.First(Function(c) TypeOf c Is ComboBox AndAlso c.Text = "data.mdb").Text = sBackup
                                          CType(ctl.First(Function(c) TypeOf c Is Button AndAlso c.Text = "Open"), Button).PerformClick()
                                      End Sub
        msgs = Answer(Sub() main.MenuItem17.PerformClick(), Reply(DialogResult.OK), pick, Reply(DialogResult.OK))
        Assert.Equal("File has been restored", msgs(2))
        main.issLoadBowlers()
        Assert.Equal({"Ann"}, Names(main.lstBowlers))
    End Sub

    ' Help > Content hands the help page to the browser; View > Tips shows tips.txt by section.
    <Fact>
    Public Sub HelpContentOpensTheHelpPageAndTipsShowTheChosenSection()
        ' A browser that writes down what it was handed.
        Dim sDir As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(sDir)
        Dim sBrowser As String = Path.Combine(sDir, "iexplore")
        File.WriteAllText(sBrowser, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > ""$0.txt""" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & sBrowser).WaitForExit()
        Dim sPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", sDir & Path.PathSeparator & sPath)
        Try
            Dim main As New frmMain
            main.MenuItem19.PerformClick()
            Dim dEnd As Date = Now.AddSeconds(10)
            Do Until File.Exists(sBrowser & ".txt") AndAlso File.ReadAllText(sBrowser & ".txt") <> "" OrElse Now > dEnd
                Threading.Thread.Sleep(100)
            Loop
        Finally
            Environment.SetEnvironmentVariable("PATH", sPath)
        End Try
        Assert.Equal(Application.StartupPath & "\Help\Mirevan.htm", File.ReadAllText(sBrowser & ".txt"))

        Dim tips As New frmTips
        tips.Show()
        Assert.Equal({"Spares", "Strikes", "Splits"}, tips.ComboBox1.Items.Cast(Of String).Take(3).ToArray)
        Assert.StartsWith("Pick up single-pin spares first", tips.txtTips.Text)
        tips.ComboBox1.SelectedIndex = 2
        Assert.StartsWith("On most splits", tips.txtTips.Text)
        Assert.DoesNotContain("[", tips.txtTips.Text)
        Assert.DoesNotContain("pocket", tips.txtTips.Text)
        tips.Close()
    End Sub

    ' Registration > Register: a wrong activation code fails the check; no email, no check.
    <Fact>
    Public Sub WrongActivationCodeIsRefusedAndActivationNeedsAnEmail()
        Dim frm As New frmRegistration
        frm.Show()
        Dim sCode As String = frm.lblSoftwareCode.Text
        Assert.NotEqual("", sCode)
        Assert.False(basActivation.issValidateActivationCode(sCode, "abc-def-ghi", "anna@mail.example"))
        Assert.False(basActivation.issValidateActivationCode(sCode, "", "anna@mail.example"))
        frm.txtActivationCode.Text = "abc-def-ghi"
        Assert.Equal({"Email Address required to activate MireVan."}, Answer(Sub() frm.btnOk.PerformClick(), Reply(DialogResult.OK)))
        Assert.True(frm.Visible)
        Assert.Equal("", basSettings.issReadFromRegistry("Software\MireVan\2008\" & sCode, "Activation", ""))
        frm.Dispose()
    End Sub

    ' Centers > Add New: the lane count is required on save; the centre gets its ID back, its
    ' phone the mask, and the View/Modify menu lists it.
    <Fact>
    Public Sub CentreIsSavedOnlyWithItsLaneCountAndJoinsTheCentersMenu()
        NewDatabase()
        Dim frm As New frmCenter
        frm.issLoadData(0)
        frm.Show()
        frm.txtHouseName.Text = "Strike Lanes"
        frm.txtPhone.Text = "2175551234"
        frm.txtLanes.Text = "many"
        Dim msgs As List(Of String) = Answer(Sub() frm.Close(), Reply(DialogResult.Yes), Reply(DialogResult.OK))
        Assert.Equal({"Save Changes?", "Please enter number of lanes for this house."}, msgs)
        Assert.True(frm.Visible)
        frm.txtLanes.Text = "24"
        Answer(Sub() frm.Close(), Reply(DialogResult.Yes))
        Dim iID As Integer = CInt(frm.txtHouseID.Text)
        Assert.Equal("(217) 555-1234", Lookup("tblHouses", "Phone", "HouseID=" & iID))
        Assert.Equal(24, CInt(Lookup("tblHouses", "NumberLanes", "HouseID=" & iID)))

        Dim main As New frmMain
        main.issLoadCenters()
        Assert.Equal({"Strike Lanes"}, main.mnuUpdateCenter.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text).ToArray)
    End Sub

    ' View > Address Book fills its list on opening; cards and centres, delete card, HTML It.
    <Fact>
    Public Sub AddressBookListsCardsAndCentresAndDeletesACard()
        NewDatabase()
        NewBowler("Carl Friend", 2)
        NewBowler("Anna Bowler", 1)
        NewBowler("Dora Pal", 2)
        Dim centre As New frmCenter
        centre.issLoadData(0)
        centre.txtHouseName.Text = "Strike Lanes"
        centre.txtCity.Text = "Springfield"
        centre.txtState.Text = "IL"
        centre.issSaveData()

        Dim book As New frmAddressBook
        book.Show()
        Assert.Equal({"Carl Friend", "Dora Pal"}, Names(book.ListView1))
        ' Delete Card with no card chosen deletes none; after two searches it deletes the card found last.
        book.btnDeleteCard.PerformClick()
        For Each sFind As String In {"carl", "dora"}
            book.txtSearch.Text = sFind
            Assert.Equal({"Record Found"}, Answer(Sub() book.btnSearch.PerformClick()))
        Next
        book.btnDeleteCard.PerformClick()
        Assert.Equal({"Carl Friend"}, Names(book.ListView1))
        Answer(Sub() book.btnView.PerformClick())
        Assert.Contains("Carl Friend", File.ReadAllText(Path.Combine(Application.StartupPath, "Report.HTM")))

        book.cboAddressStyle.SelectedIndex = 1
        Assert.Equal({"Strike Lanes"}, Names(book.ListView1))
        ' The City and State columns (4 and 5) hold the centre's city and state.
        Assert.Equal("Springfield", book.ListView1.Items(0).SubItems(4).Text)
        Assert.Equal("IL", book.ListView1.Items(0).SubItems(5).Text)
        book.ListView1.Items(0).Selected = True
        book.btnDeleteCard.PerformClick()
        Assert.Empty(Names(book.ListView1))
        ' Only the card goes: the centre stays a centre.
        Assert.Equal(1, CInt(Lookup("tblHouses", "Count(*)", "HouseName='Strike Lanes'")))
        book.Close()
    End Sub

    ' Add New Bowler joins the main list (not a card), Modify renames, Delete Bowler removes.
    <Fact>
    Public Sub BowlerAddedModifiedAndDeletedThroughTheMainList()
        NewDatabase()
        Dim iAnn As Integer = NewBowler("Ann")
        NewBowler("Carl Friend", 2)
        Dim main As New frmMain
        StartMain(main)
        Assert.Equal({"Ann"}, Names(main.lstBowlers))

        Dim frm As New frmNewBowler
        frm.issLoadData(iAnn, 1)
        Assert.Equal("Ann", frm.txtBowlerName.Text)
        frm.txtBowlerName.Text = "Ann Lee"
        Assert.True(frm.issSaveData())
        NewBowler("Bob")
        main.issLoadBowlers()
        Assert.Equal({"Ann Lee", "Bob"}, Names(main.lstBowlers))

        main.lstBowlers.Items(1).Selected = True
        Answer(Sub() ClickLink(main.btnDeleteBowler), Reply(DialogResult.Yes))
        Assert.Equal({"Ann Lee"}, Names(main.lstBowlers))
        main.Close()
    End Sub

    ' View Bowler Info: the tree's info and the consecutive strikes and marks of the frames
    ' bowled; Switch Bowlers loads another bowler.
    <Fact>
    Public Sub BowlerInfoTreeShowsConsecutiveStrikesAndMarksAndSwitchesBowler()
        NewDatabase()
        Dim iAnn As Integer = NewBowler("Ann")
        NewBowler("Bob")
        ' An earlier year's game, X X then opens, comes first although its month is later.
        Dim iEarlier As Integer = Add("tblGames", "GameID", "PracticeID", Add("tblPractices", "PracticeID", "BowlerID", iAnn, "PracticeDate", #12/20/2007#), "GameNo", 1, "Score", 100)
        For i As Integer = 1 To 10
            Add("tblFrames", "FrameID", "GameID", iEarlier, "FrameNo", i, "Ball1", If(i < 3, "X", "5"), "Ball2", If(i < 3, "", "4"))
        Next
        Dim iPractice As Integer = Add("tblPractices", "PracticeID", "BowlerID", iAnn, "PracticeDate", #3/15/2008#)
        Dim iGame As Integer = Add("tblGames", "GameID", "PracticeID", iPractice, "GameNo", 1, "Score", 150)
        ' X X X 7/ 81, four open frames, then 9/X in the tenth.
        Dim frames() As String = {"X", "X", "X", "7/", "81", "54", "54", "54", "54", "9/X"}
        For i As Integer = 0 To 9
            Add("tblFrames", "FrameID", "GameID", iGame, "FrameNo", i + 1, "Ball1", Mid(frames(i), 1, 1),
                "Ball2", Mid(frames(i), 2, 1), "Ball3", Mid(frames(i), 3, 1))
        Next

        Dim frm As New frmBowlerInfo
        frm.issLoadBowler(iAnn)
        Assert.Equal("Ann", frm.XpSoftBarrier1.HeaderText)
        For Each sTag As String In {"i", "O", "B", "P", "L", "T", "p" & iPractice, "r1", "r2", "r3", "r4", "r5", "r6"}
            Assert.NotNull(Node(frm.tvwBowling.Nodes, Function(n) CStr(n.Tag) = sTag))
        Next
        Dim sAt As String = "03/15/2008 Game: 1 Frame: "
        Dim x As TreeNode = Node(frm.tvwBowling.Nodes, Function(n) n.Text = "Consecutive X's")
        Assert.Equal({"3", "Start:  " & sAt & "1", "End:  " & sAt & "4"}, x.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray)
        Dim s As TreeNode = Node(frm.tvwBowling.Nodes, Function(n) n.Text = "Consecutive Mark's")
        Assert.Equal({"4", "Start:  " & sAt & "1", "End:  " & sAt & "5"}, s.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray)

        frm.Show()
        frm.btnSwitch.PerformClick()
        Assert.Equal({"Bob", "", "Cancel"}, frm.cmPopup.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray)
        frm.cmPopup.Items(0).PerformClick()
        frm.cmPopup.Close()
        Assert.Equal("Bob", frm.XpSoftBarrier1.HeaderText)
        Assert.Null(Node(frm.tvwBowling.Nodes, Function(n) CStr(n.Tag) = "p" & iPractice))
        frm.Close()
    End Sub

    ' A ball saved through frmBall's close prompt joins the bowler's tree and is deleted there.
    <Fact>
    Public Sub BallSavedOnCloseShowsInTheTreeAndIsDeletedThere()
        NewDatabase()
        Dim iAnn As Integer = NewBowler("Ann")
        Dim ball As New frmBall
        ball.issLoadData(0, iAnn)
        ball.Show()
        ball.txtManuf.Text = "Storm"
        ball.txtModel.Text = "Phaze II"
        Assert.Equal({"Save Changes?"}, Answer(Sub() ball.Close(), Reply(DialogResult.Yes)))
        Dim iBall As Integer = CInt(ball.txtBallID.Text)

        Dim again As New frmBall
        again.issLoadData(iBall, iAnn)
        Assert.Equal("Phaze II", again.txtModel.Text)
        Dim info As New frmBowlerInfo
        info.issLoadBowler(iAnn)
        Dim n As TreeNode = Node(info.tvwBowling.Nodes, Function(t) CStr(t.Tag) = "b" & iBall)
        Assert.Equal("Storm:  Phaze II", n.Text)
        info.tvwBowling.SelectedNode = n
        Answer(Sub() ClickLink(info.btnDeleteball), Reply(DialogResult.OK))
        Assert.Equal(0, CInt(Lookup("tblBowlerBalls", "Count(*)", "1=1")))
        Assert.Null(Node(info.tvwBowling.Nodes, Function(t) CStr(t.Tag) = "b" & iBall))
    End Sub

    ' Oil patterns: a name is taken once; a pattern in use is deleted only when confirmed.
    <Fact>
    Public Sub OilPatternNameIsUniqueAndAPatternInUseIsDeletedOnlyWhenConfirmed()
        NewDatabase()
        Dim iAnn As Integer = NewBowler("Ann")
        Dim frm As New frmOilPatterns
        frm.issLoadOil(0)
        frm.Show()
        frm.txtPatternName.Text = "Shark"
        Answer(Sub() frm.Button1.PerformClick(), Reply(DialogResult.Yes))
        Dim iShark As Integer = CInt(frm.txtPatternID.Text)
        Dim dup As New frmOilPatterns
        dup.issLoadOil(0)
        dup.Show()
        dup.txtPatternName.Text = "Shark"
        Assert.Equal({"Save Changes?", "This pattern name already exists!"},
                     Answer(Sub() dup.Button1.PerformClick(), Reply(DialogResult.Yes), Reply(DialogResult.OK)))
        Assert.True(dup.Visible)
        Assert.Equal(1, CInt(Lookup("tblPatterns", "Count(*)", "1=1")))

        Add("tblPractices", "PracticeID", "BowlerID", iAnn, "PracticeDate", #3/15/2008#, "PatternID", iShark)
        Dim info As New frmBowlerInfo
        info.issLoadBowler(iAnn)
        info.tvwBowling.SelectedNode = Node(info.tvwBowling.Nodes, Function(t) CStr(t.Tag) = "o" & iShark)
        Dim msgs As List(Of String) = Answer(Sub() ClickLink(info.XpLinkedLabelIcon2), Reply(DialogResult.OK), Reply(DialogResult.No))
        Assert.StartsWith("This Pattern is being used", msgs(1))
        Assert.Equal(1, CInt(Lookup("tblPatterns", "Count(*)", "1=1")))
        Answer(Sub() ClickLink(info.XpLinkedLabelIcon2), Reply(DialogResult.OK), Reply(DialogResult.Yes))
        Assert.Equal(0, CInt(Lookup("tblPatterns", "Count(*)", "1=1")))
        ' Open Pattern, View Ball and Delete Practice on a node with no tag open and delete nothing.
        info.tvwBowling.SelectedNode = Node(info.tvwBowling.Nodes, Function(t) t.Tag Is Nothing)
        Assert.Empty(Answer(Sub() ClickLink(info.XpLinkedLabelIcon3)))
        Assert.Empty(Answer(Sub() ClickLink(info.btnViewBall)))
        Assert.Equal({"Please select a practice session to view."}, Answer(Sub() ClickLink(info.btnDeletePractice)))
    End Sub

End Class
