Imports System.IO
Imports System.Reflection
Imports Xunit
Imports MireVan

' Shared by the desktop tests: a fresh database beside the program (the test folder is the program's
' StartupPath), made as File > Select Database > Create a new database makes it, and the program's
' connection pointed at it as its start does; the modal windows a job opens answered as a user
' would, a link label clicked, rows and SQL sent through the program's own connection.
Module TestSupport

    Public Function NewDesktopDatabase() As String
        DisposeOpenForms()
        Dim sPath As String = Path.Combine(Application.StartupPath, "Data.mdb")
        If File.Exists(sPath) Then File.Delete(sPath)
        MireVan.basMain.myApp = New MireVan.clsApplication
        MireVan.basDatabase.issCreateNewDatabase(Application.StartupPath & "\Data.mdb")
        Return sPath
    End Function

    ' Each test starts with no window of an earlier one open: disposed, not closed, so that no form's
    ' close prompt ("Save Changes?") waits for an answer.
    Public Sub DisposeOpenForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            f.Dispose()
        Next
    End Sub

    ' The Answer calls running now; only the innermost answers.
    Private iAnswering As Integer

    ' Runs a job; the window on top (splash, main window and game strips aside), once new, gets the
    ' next answer, after the timer's tick so that the windows the answer opens are seen too; any
    ' window beyond the answers is closed. Returns each window's message (a message box's text, else
    ' its title) in order. An answer that fails closes its window and fails the job.
    Friend Function Answer(ByVal job As Action, ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim seen As New List(Of Form)(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible))
        Dim msgs As New List(Of String)
        Dim failed As Exception = Nothing
        iAnswering += 1
        Dim iLevel As Integer = iAnswering
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If iLevel <> iAnswering Then Return
                               Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Visible AndAlso x.TopLevel AndAlso Not TypeOf x Is frmMain AndAlso Not TypeOf x Is frmSplash)
                               If f Is Nothing OrElse seen.Contains(f) Then Return
                               seen.Add(f)
                               Dim fi As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                               msgs.Add(If(fi Is Nothing, f.Text, CStr(fi.GetValue(f))))
                               Dim reply As Action(Of Form) = If(msgs.Count <= answers.Length, answers(msgs.Count - 1), Sub(x) x.Close())
                               f.BeginInvoke(Sub()
                                                 Try
                                                     reply(f)
                                                 Catch ex As Exception
                                                     failed = ex
                                                     f.Close()
                                                 End Try
                                             End Sub)
                           End Sub
        t.Start()
        Try
            job()
        Finally
            t.Dispose()
            iAnswering -= 1
        End Try
        If failed IsNot Nothing Then Throw New InvalidOperationException("Answer to window " & msgs.Count & " failed", failed)
        Return msgs
    End Function

    Friend Function Reply(ByVal r As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = r
    End Function

    Friend Iterator Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each d As Control In Controls(c)
                Yield d
            Next
        Next
    End Function

    ' The start as frmMain's Load runs it, the licence gate passed through Start Trial Mode; the
    ' gate's days-left text comes back.
    Friend Function StartMain(ByVal main As frmMain) As String
        Dim sRemain As String = Nothing
        Dim msgs As List(Of String) = Answer(Sub() main.Show(),
            Sub(f)
                Dim gate As frmRegistration = CType(f, frmRegistration)
                sRemain = gate.lblRemain.Text
                gate.btnStartProgram.PerformClick()
            End Sub)
        Assert.Equal({"MireVan Registration"}, msgs)
        Return sRemain
    End Function

    ' NewDesktopDatabase, its "New Database created!" message answered.
    Friend Function NewDatabase() As String
        Dim sPath As String = ""
        Assert.Equal({"New Database created!"}, Answer(Sub() sPath = NewDesktopDatabase(), Reply(DialogResult.OK)))
        Return sPath
    End Function

    ' A click on a link label, as its own link raises it.
    Friend Sub ClickLink(ByVal lnk As SteepValley.Windows.Forms.XPLinkedLabelIcon)
        lnk.GetType.GetMethod("lnkText_LinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lnk, {Nothing, Nothing})
    End Sub

    ' SQL through the program's own OleDbCommand and connection.
    Friend Sub Exec(ByVal sSQL As String)
        Dim cmd As Object = Activator.CreateInstance(GetType(clsApplication).Assembly.GetType("System.Data.OleDb.OleDbCommand"), sSQL, basMain.myApp.myCn)
        basMain.myApp.OpenMycn()
        cmd.ExecuteNonQuery()
        basMain.myApp.CloseMyCn()
    End Sub

    Friend Function Lookup(ByVal sTable As String, ByVal sField As String, ByVal sWhere As String) As Object
        Return clsUtilities.issDlookup(sTable, sField, sWhere, basMain.myApp.myCn)
    End Function

    ' A row of field, value pairs added to a table; the row comes back.
    Friend Function Put(ByVal dt As DataTable, ParamArray v() As Object) As DataRow
        Dim r As DataRow = dt.NewRow
        For i As Integer = 0 To v.Length - 1 Step 2
            r(CStr(v(i))) = v(i + 1)
        Next
        dt.Rows.Add(r)
        Return r
    End Function

    ' A row inserted through the program's own adapter on myApp.myCn; its new key comes back.
    Friend Function Add(ByVal sTable As String, ByVal sKey As String, ParamArray v() As Object) As Integer
        Dim da = basDataAccess.csiGetDataAdapter(sTable, basMain.myApp.myCn, sKey, "1=0", "", True)
        Dim dt As New DataTable
        da.Fill(dt)
        Dim r As DataRow = Put(dt, v)
        da.Update(dt)
        Return CInt(r(sKey))
    End Function

    ' A bowler (mode 1) or an address-book card (mode 2) saved through frmNewBowler.
    Friend Function NewBowler(ByVal sName As String, Optional ByVal iMode As Integer = 1) As Integer
        Dim frm As New frmNewBowler
        frm.issLoadData(0, iMode)
        frm.txtBowlerName.Text = sName
        Assert.True(frm.issSaveData())
        Return CInt(Lookup("tblBowlers", "BowlerID", "BowlerName='" & sName & "'"))
    End Function

    ' The first tree node, at any depth, that matches.
    Friend Function Node(ByVal nodes As TreeNodeCollection, ByVal fMatch As Func(Of TreeNode, Boolean)) As TreeNode
        For Each n As TreeNode In nodes
            If fMatch(n) Then Return n
            Dim c As TreeNode = Node(n.Nodes, fMatch)
            If c IsNot Nothing Then Return c
        Next
        Return Nothing
    End Function

End Module
