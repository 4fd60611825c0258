Imports Xunit
Imports MireVan

' Job M1, the desktop's start as frmMain's Load joins it: splash, update check, connection, the
' licence gate passed through Start Trial Mode, and the main window's bowler list.
Public Class DesktopStartTests

    <Fact>
    Public Sub StartPassesTheTrialGateAndListsEachBowlersGamesPinsAverageAndProfit()
        DesktopAnswers.NewDatabase()
        Dim frm As New frmNewBowler
        frm.issLoadData(0, 1)
        frm.txtBowlerName.Text = "Ann"
        frm.issSaveData()
        Dim iAnn As Integer = CInt(clsUtilities.issDlookup("tblBowlers", "BowlerID", "BowlerName='Ann'", basMain.myApp.myCn))
        Dim da = basDataAccess.csiGetDataAdapter("tblPractices", basMain.myApp.myCn, "PracticeID", "1=0", "", True)
        Dim dt As New DataTable
        da.Fill(dt)
        dt.Rows.Add(dt.NewRow)
        dt.Rows(0)("BowlerID") = iAnn
        For Each sMoney As String In {"SidePots", "Brackets", "EntryFee"}
            dt.Rows(0)(sMoney & "Cost") = If(sMoney = "Brackets", 0, 5)
            dt.Rows(0)(sMoney & "Won") = If(sMoney = "SidePots", 20, 0)
        Next
        da.Update(dt)
        da = basDataAccess.csiGetDataAdapter("tblGames", basMain.myApp.myCn, "GameID", "1=0", "", True)
        Dim games As New DataTable
        da.Fill(games)
        For Each iScore As Integer In {160, 190}
            Dim r As DataRow = games.NewRow
            r("PracticeID") = dt.Rows(0)("PracticeID")
            r("Score") = iScore
            games.Rows.Add(r)
        Next
        da.Update(games)

        Dim main As New frmMain
        Dim sRemain As String = DesktopAnswers.StartMain(main)
        ' The trial's days left, as the gate counts them from the start it keeps in the registry.
        Dim sCode As String = basSettings.issGetSubKeys("Software\MireVan\2008")(0)
        Dim dStart As Date = Date.FromFileTime(CLng(basSettings.issReadFromRegistry("Software\MireVan\2008\" & sCode, "RegKey")))
        Assert.Equal(30 - Date.Today.Subtract(dStart).Days & " days remaining in your trial.", sRemain)

        Assert.Equal(1, main.lstBowlers.Items.Count)
        Assert.Equal({"Ann", "2", "350", "175.00", Format(10, "Currency")},
                     main.lstBowlers.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray)
        main.Close()
    End Sub

End Class
