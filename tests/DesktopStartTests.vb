Imports Xunit
Imports MireVan

' The desktop's start as frmMain's Load joins it: splash, update check, connection, the
' licence gate passed through Start Trial Mode, and the main window's bowler list.
Public Class DesktopStartTests

    <Fact>
    Public Sub StartPassesTheTrialGateAndListsEachBowlersGamesPinsAverageAndProfit()
        NewDatabase()
        Dim iPractice As Integer = Add("tblPractices", "PracticeID", "BowlerID", NewBowler("Ann"), "SidePotsCost", 5, "SidePotsWon", 20.25,
            "BracketsCost", 0, "BracketsWon", 0, "EntryFeeCost", 5, "EntryFeeWon", 0)
        For Each iScore As Integer In {160, 190}
            Add("tblGames", "GameID", "PracticeID", iPractice, "Score", iScore)
        Next

        Dim main As New frmMain
        Dim sRemain As String = StartMain(main)
        ' The trial's days left, as the gate counts them from the start it keeps in the registry.
        Dim sCode As String = basSettings.issGetSubKeys("Software\MireVan\2008")(0)
        Dim dStart As Date = Date.FromFileTime(CLng(basSettings.issReadFromRegistry("Software\MireVan\2008\" & sCode, "RegKey")))
        Assert.Equal(30 - Date.Today.Subtract(dStart).Days & " days remaining in your trial.", sRemain)

        Assert.Equal(1, main.lstBowlers.Items.Count)
        Assert.Equal({"Ann", "2", "350", "175.00", Format(10.25, "Currency")},
                     main.lstBowlers.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray)
        main.Close()
    End Sub

End Class
