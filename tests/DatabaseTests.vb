Imports Xunit
Imports MireVan

' The desktop's database through its own callers: a new database made from the template, rows
' inserted through csiGetDataAdapter's adapters, and the Jet SQL the program sends to find them.
Public Class DatabaseTests

    <Fact>
    Public Sub RowInsertedThroughAdapterGetsItsAutoNumberAndJetQueriesFindIt()
        NewDatabase()
        Dim cn = basMain.myApp.myCn

        ' Two bowlers, so the second key shows that each insert reads its own AutoNumber back.
        Dim da = basDataAccess.csiGetDataAdapter("tblBowlers", cn, "BowlerID", "1=0", "", True)
        Dim dt As New DataTable
        da.Fill(dt)
        For Each sName As String In {"Ann Lee", "Bob Ray"}
            Dim r As DataRow = dt.NewRow
            r("BowlerName") = sName
            r("Bowler") = True
            dt.Rows.Add(r)
        Next
        da.Update(dt)
        Dim iBob As Integer = CInt(dt.Rows(1)("BowlerID"))
        Assert.Equal(CInt(dt.Rows(0)("BowlerID")) + 1, iBob)

        da = basDataAccess.csiGetDataAdapter("tblPractices", cn, "PracticeID", "1=0", "", True)
        dt = New DataTable
        da.Fill(dt)
        Dim p As DataRow = dt.NewRow
        p("BowlerID") = iBob
        p("PracticeDate") = #3/15/2008#
        dt.Rows.Add(p)
        da.Update(dt)
        Assert.True(CInt(p("PracticeID")) > 0)

        ' A Jet date literal, a Yes/No compared with -1, and a name compared whatever its case.
        Dim found As DataTable = basDataAccess.csiGetDataTable("SELECT PracticeID, PracticeDate FROM tblPractices INNER JOIN tblBowlers " &
            "ON tblPractices.BowlerID = tblBowlers.BowlerID WHERE Bowler=-1 AND BowlerName='BOB RAY' AND PracticeDate=#03/15/2008#", cn)
        Assert.Equal(1, found.Rows.Count)
        Assert.Equal(p("PracticeID"), found.Rows(0)("PracticeID"))
        Assert.Equal(#3/15/2008#, found.Rows(0)("PracticeDate"))
        Assert.Equal(2, basDataAccess.csiGetDataTable("SELECT BowlerID FROM tblBowlers WHERE Bowler=-1", cn).Rows.Count)
    End Sub

End Class
