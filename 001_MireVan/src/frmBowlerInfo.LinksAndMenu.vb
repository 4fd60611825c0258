' Handles the link buttons, tree context menu and bowler switcher on the bowler form. Each action
' is routed by the first letter of the selected tvwBowling node's Tag, and the rest of the Tag is
' a numeric record ID, so "b42" means ball 42. Delete handlers ask for confirmation, run a
' parameterised DELETE on the shared myApp.myCn connection, close it in a Finally block and then
' rerun issLoadBowler for the current txtBowlerID. The Popup handler decides which menu commands
' show for each prefix. The menu's click handlers call the link-button handlers instead of
' repeating their SQL.
Imports System.Data.OleDb
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports OpenNETCF.Desktop.Communication


Partial Public Class frmBowlerInfo
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region "Handles"
    ''' <summary>
    ''' Opens frmBall with ball ID 0 rather than a node's ID, then reruns issLoadBowler with the
    ''' same bowler ID once the modal dialog closes.
    ''' </summary>
    Private Sub btnAddBall_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddBall.LinkClicked
        Dim myFrm As New frmBall

        myFrm.issLoadData(0, txtBowlerID.Text)
        myFrm.ShowDialog()

        issLoadBowler(txtBowlerID.Text)

    End Sub

    Private Sub btnViewBall_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViewBall.LinkClicked
        If Not tvwBowling.SelectedNode Is Nothing Then
            ' In VB a Nothing tag compares equal to an empty string, so untagged nodes stop here
            ' before Substring could fail on them.
            If CStr(tvwBowling.SelectedNode.Tag) <> "" Then
                If tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1) = "b" Then
                    Dim myFrm As New frmBall

                    ' The ID after the prefix is passed as a string, so tag "b42" opens ball "42".
                    myFrm.issLoadData(tvwBowling.SelectedNode.Tag.ToString.Substring(1), txtBowlerID.Text)
                    myFrm.ShowDialog()

                    issLoadBowler(txtBowlerID.Text)

                End If
            End If
        End If
    End Sub

    Private Sub btnDeleteball_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteball.Load

    End Sub

    Private Sub btnDeleteball_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteball.LinkClicked
        Try
            If Not tvwBowling.SelectedNode Is Nothing Then
                ' A Nothing Tag throws on ToString here; the Catch then shows the exception text
                ' to the user.
                If tvwBowling.SelectedNode.Tag.ToString.Length > 0 Then
                    If tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1) = "b" Then
                        If MessageBox.Show("Ok to delete this Bowling Ball", "Delete", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                            Dim myCmd As OleDbCommand
                            myCmd = New OleDbCommand("DELETE FROM tblBowlerBalls " & _
                                            "WHERE BowlerBallID=?", myApp.myCn)
                            ' CInt of the digits after the prefix: tag "b17" deletes the row with
                            ' BowlerBallID 17. OleDb placeholders are positional, so the parameter
                            ' name is only a label.
                            myCmd.Parameters.AddWithValue("@BowlerBallID", CInt(tvwBowling.SelectedNode.Tag.ToString.Substring(1)))
                            ' If Open or the delete fails, the Finally still closes the shared
                            ' connection, and only when it is actually open.
                            myApp.myCn.Open()
                            myCmd.ExecuteNonQuery()

                            ' The reload sits inside the same Try, so its errors are reported by
                            ' the same Catch, and it runs before the Finally closes the
                            ' connection.
                            issLoadBowler(txtBowlerID.Text)
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        Finally
            If myApp.myCn.State = ConnectionState.Open Then
                myApp.myCn.Close()

            End If
        End Try
    End Sub

    Private Sub btnAddressBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddressBook.Load

    End Sub

    ''' <summary>
    ''' Opens the address book modally; unlike the ball handlers, no reload follows.
    ''' </summary>
    Private Sub btnAddressBook_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddressBook.LinkClicked
        Dim myFrm As New frmAddressBook

        myFrm.ShowDialog()

    End Sub

    Private Sub btnDeletePractice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeletePractice.Load

    End Sub

    Private Sub btnDeletePractice_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeletePractice.LinkClicked

        Dim myCmd As OleDbCommand
        If Not tvwBowling.SelectedNode Is Nothing Then
            ' Any other selection, an untagged node included, gets a prompt instead of a delete.
            If CStr(tvwBowling.SelectedNode.Tag) <> "" AndAlso tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1) = "p" Then
                If MessageBox.Show("Ok to delete this Practice Session", "Delete", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                    myCmd = New OleDbCommand("DELETE FROM tblPractices " & _
                                            "WHERE PracticeID=?", myApp.myCn)
                    myCmd.Parameters.AddWithValue("@PracticeID", CInt(tvwBowling.SelectedNode.Tag.ToString.Substring(1)))
                    ' Only the database work is inside this Try. The Return in Catch skips the
                    ' reload after a failed delete, while Finally still closes the connection.
                    Try
                        myApp.OpenMycn()
                        myCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MessageBox.Show(ex.ToString)
                        Return
                    Finally
                        If myApp.myCn.State = ConnectionState.Open Then
                            myApp.myCn.Close()
                        End If
                    End Try
                    issLoadBowler(txtBowlerID.Text)
                End If
            Else
                MessageBox.Show("Please select a practice session to view.")
            End If

        End If
    End Sub
    Private Sub btnCustomReports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustomReports.Load

    End Sub
    Private Sub btnCustomReports_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustomReports.LinkClicked
        Dim myfrm As New frmReports

        myfrm.ShowDialog()

    End Sub

    ''' <summary>
    ''' The menu is rebuilt on every opening: all items are made visible first, then the Select Case
    ''' hides those that do not apply to the selected prefix.
    ''' </summary>
    Private Sub ContextMenu1_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup
        Try
            ' MouseDown sets SelectedNode to Nothing for a right-click on empty space; that case
            ' and an untagged node both dismiss the menu by sending Escape.
            If Not tvwBowling.SelectedNode Is Nothing Then
                If tvwBowling.SelectedNode.Tag <> "" Then

                    ' A fresh RAPI object is used only to test DevicePresent, so Export and Import
                    ' are enabled only while a device is connected. Whether they are visible is
                    ' decided separately below.
                    Dim mydevice As New OpenNETCF.Desktop.Communication.RAPI
                    If mydevice.DevicePresent = False Then
                        cmExport.Enabled = False
                        cmImport.Enabled = False
                    Else
                        cmExport.Enabled = True
                        cmImport.Enabled = True
                    End If
                    mydevice = Nothing

                    cmNew.Visible = True
                    cmOpen.Visible = True
                    cmDelete.Visible = True
                    cmProfit.Visible = True
                    cmExport.Visible = True
                    cmImport.Visible = True
                    cmInstall.Visible = False

                    ' Resulting menus: "p", "t", "l" and "b" keep Open, Delete, Profit and Export;
                    ' "d" keeps Open and Delete; "i" keeps only Open. Uppercase "L", "T", "P" and
                    ' "B" keep only New, "x" keeps only Import and "m" keeps only Install. Any
                    ' other prefix keeps everything except Install.
                    Select Case tvwBowling.SelectedNode.Tag.substring(0, 1)
                        Case "p"
                            cmNew.Visible = False
                            cmImport.Visible = False

                        Case "t", "l", "b"
                            cmImport.Visible = False
                            cmNew.Visible = False

                        Case "d"
                            cmNew.Visible = False
                            cmProfit.Visible = False
                            cmExport.Visible = False
                            cmImport.Visible = False

                        Case "i"
                            cmNew.Visible = False
                            cmDelete.Visible = False
                            cmProfit.Visible = False
                            cmExport.Visible = False
                            cmImport.Visible = False

                        Case "L", "T", "P", "B"
                            cmDelete.Visible = False
                            cmOpen.Visible = False
                            cmProfit.Visible = False
                            cmImport.Visible = False
                            cmExport.Visible = False

                        Case "x"
                            cmOpen.Visible = False
                            cmDelete.Visible = False
                            cmProfit.Visible = False
                            cmNew.Visible = False
                            cmExport.Visible = False

                        Case "m"
                            cmInstall.Visible = True
                            cmOpen.Visible = False
                            cmDelete.Visible = False
                            cmProfit.Visible = False
                            cmNew.Visible = False
                            cmExport.Visible = False
                            cmImport.Visible = False

                    End Select
                Else
                    'Press esc key
                    SendKeys.Send("{ESC}")
                End If
            Else
                'Press esc key
                SendKeys.Send("{ESC}")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        End Try

    End Sub


    Private Sub cmNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmNew.Click
        Try
            ' New is shown only for uppercase prefixes, so only those are dispatched; other
            ' prefixes fall through. A Nothing SelectedNode throws here and is caught below.
            Select Case tvwBowling.SelectedNode.Tag.substring(0, 1)

                Case "L"
                    btnNewLeague_LinkClicked(sender, e)

                Case "T"
                    btnNewTournament_LinkClicked(sender, e)


                Case "P"
                    btnNewPractice_LinkClicked(sender, e)

                Case "B"
                    btnAddBall_LinkClicked(sender, e)

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub cmOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmOpen.Click
        ' Lowercase prefixes go to the matching view handler, and "d" reuses the tree's
        ' double-click handler.
        Select Case tvwBowling.SelectedNode.Tag.substring(0, 1)

            Case "l"
                btnViewLeague_LinkClicked(sender, e)

            Case "t"
                btnViewTournament_LinkClicked(sender, e)

            Case "p"
                XpLinkedLabelIcon6_LinkClicked(sender, e)

            Case "d"
                tvwBowling_DoubleClick(sender, e)

            Case "b"
                btnViewBall_LinkClicked(sender, e)
        End Select

    End Sub

    ''' <summary>
    ''' Each target handler asks for confirmation itself, so the menu adds no prompt of its own.
    ''' </summary>
    Private Sub cmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmDelete.Click

        Select Case tvwBowling.SelectedNode.Tag.substring(0, 1)

            Case "l"
                XpLinkedLabelIcon1_LinkClicked(sender, e)

            Case "t"
                btnDeleteTournament_LinkClicked(sender, e)

            Case "p"
                btnDeletePractice_LinkClicked(sender, e)

            Case "d"
                ' A date node's own prefix does not say whose date it is, so the parent's prefix
                ' picks the handler. XpLinkedLabelIcon1 and btnDeleteTournament then check that
                ' parent prefix again themselves.
                Select Case tvwBowling.SelectedNode.Parent.Tag.substring(0, 1)
                    Case "l"
                        XpLinkedLabelIcon1_LinkClicked(sender, e)
                    Case "t"
                        btnDeleteTournament_LinkClicked(sender, e)
                    Case "p"
                        btnDeletePractice_LinkClicked(sender, e)
                End Select

            Case "b"
                btnDeleteball_LinkClicked(sender, e)

        End Select
    End Sub

    Private Sub XpLinkedLabelIcon1_Load_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles XpLinkedLabelIcon1.Load

    End Sub

    ''' <summary>
    ''' Deletes a league ("l") or a league date ("d" under an "l" parent); any other prefix falls
    ''' through without action.
    ''' </summary>
    Private Sub XpLinkedLabelIcon1_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles XpLinkedLabelIcon1.LinkClicked
        Try
            If Not tvwBowling.SelectedNode Is Nothing Then
                'League
                Select Case tvwBowling.SelectedNode.Tag.substring(0, 1)
                    Case "l"
                        If MessageBox.Show("Ok to delete this ENTIRE league?", "Delete", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                            Dim mycmd As New OleDbCommand("DELETE FROM tblLeagues " & _
                                                "WHERE LeagueID=?", myApp.myCn)
                            ' Tag "l5" deletes the row with LeagueID 5.
                            mycmd.Parameters.AddWithValue("@LeagueID", CInt(tvwBowling.SelectedNode.Tag.ToString.Substring(1)))
                            myApp.OpenMycn()
                            mycmd.ExecuteNonQuery()
                            ' CloseMyCn runs only on success; if the delete throws, the Finally
                            ' closes the connection instead.
                            myApp.CloseMyCn()
                            issLoadBowler(txtBowlerID.Text)
                        End If

                    Case "d"
                        ' The parent check matters when this handler is reached from its link
                        ' button, where a tournament or practice date could be selected.
                        If tvwBowling.SelectedNode.Parent.Tag.substring(0, 1) = "l" Then
                            If MessageBox.Show("Ok to delete this league date?", "Delete", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                                Dim mycmd As New OleDbCommand("DELETE FROM tblLeagueDays " & _
                                                    "WHERE LeagueDayID=?", myApp.myCn)
                                mycmd.Parameters.AddWithValue("@LeagueDayID", CInt(tvwBowling.SelectedNode.Tag.ToString.Substring(1)))
                                myApp.OpenMycn()
                                mycmd.ExecuteNonQuery()
                                myApp.CloseMyCn()
                                issLoadBowler(txtBowlerID.Text)
                            End If
                        End If
                End Select

            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        Finally
            If myApp.myCn.State = ConnectionState.Open Then
                myApp.myCn.Close()
            End If
        End Try
    End Sub

    Private Sub btnDeleteTournament_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteTournament.Load

    End Sub

    ''' <summary>
    ''' Same structure as the league delete, applied to tblTournaments and tblTournamentDays.
    ''' </summary>
    Private Sub btnDeleteTournament_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteTournament.LinkClicked
        Try
            If Not tvwBowling.SelectedNode Is Nothing Then
                'Tournament
                Select Case tvwBowling.SelectedNode.Tag.substring(0, 1)
                    Case "t"
                        If MessageBox.Show("Ok to delete this ENTIRE tournament?", "Delete", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                            Dim mycmd As New OleDbCommand("DELETE FROM tblTournaments " & _
                                                "WHERE TournamentID=?", myApp.myCn)
                            mycmd.Parameters.AddWithValue("@TournamentID", CInt(tvwBowling.SelectedNode.Tag.ToString.Substring(1)))
                            myApp.OpenMycn()
                            mycmd.ExecuteNonQuery()
                            myApp.CloseMyCn()
                            issLoadBowler(txtBowlerID.Text)
                        End If

                    Case "d"
                        ' Only dates whose parent tag starts with "t" are deleted here; others
                        ' fall through silently.
                        If tvwBowling.SelectedNode.Parent.Tag.substring(0, 1) = "t" Then
                            If MessageBox.Show("Ok to delete this Tournament date?", "Delete", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                                Dim mycmd As New OleDbCommand("DELETE FROM tblTournamentDays " & _
                                                    "WHERE TournamentDayID=?", myApp.myCn)
                                mycmd.Parameters.AddWithValue("@TournamentDayID", CInt(tvwBowling.SelectedNode.Tag.ToString.Substring(1)))
                                myApp.OpenMycn()
                                mycmd.ExecuteNonQuery()
                                myApp.CloseMyCn()
                                issLoadBowler(txtBowlerID.Text)
                            End If
                        End If
                End Select

            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        Finally
            If myApp.myCn.State = ConnectionState.Open Then
                myApp.myCn.Close()
            End If
        End Try
    End Sub

    Private Sub tvwBowling_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvwBowling.Click

    End Sub

    Private Sub tvwBowling_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvwBowling.MouseDown
        ' A right-click does not change a TreeView's selection by itself, so the node under the
        ' pointer is selected before ContextMenu1 pops up. Over empty space GetNodeAt returns
        ' Nothing.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' get the treeview node at the position where mouse clicked
            tvwBowling.SelectedNode = tvwBowling.GetNodeAt(e.X, e.Y)

        End If
    End Sub

    Private Sub cmProfit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmProfit.Click
        If Not tvwBowling.SelectedNode Is Nothing Then

            ' For a "g" node the selection moves to its parent, so the report receives the
            ' parent's tag, and the tree's visible selection changes too.
            If tvwBowling.SelectedNode.Tag.substring(0, 1) = "g" Then      'Might be on a game
                tvwBowling.SelectedNode = tvwBowling.SelectedNode.Parent

            End If

            ' The whole tag is passed, prefix included, so the report receives for example "t3"
            ' rather than 3.
            issPrintProfitLossReport(txtBowlerID.Text, tvwBowling.SelectedNode.Tag)
        End If

    End Sub

    ''' <summary>
    ''' Builds cmPopup from every bowler except the current one, ordered by name, and shows it at
    ''' the switch button.
    ''' </summary>
    Private Sub btnSwitchBowler_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSwitch.Click
        Dim myDataTable As DataTable
        Dim myItem As ToolStripMenuItem
        Dim myRow As DataRow
        Dim myBowlerName As String = ""

        ' Clearing first stops items from earlier clicks from piling up.
        cmPopup.Items.Clear()

        Dim myCmd As New OleDbCommand("SELECT * FROM tblBowlers WHERE BowlerID <> ? ORDER BY BowlerName", myApp.myCn)
        ' txtBowlerID must hold an integer: CInt throws otherwise, and nothing in this method
        ' catches it.
        myCmd.Parameters.AddWithValue("@BowlerID", CInt(txtBowlerID.Text))
        myDataTable = New DataTable
        Using myAdapter As New OleDbDataAdapter(myCmd)
            myAdapter.Fill(myDataTable)
        End Using

        For Each myRow In myDataTable.Rows
            ' Names of 53 characters or more are cut to 53 and marked. A 60-character name shows
            ' its first 53 characters followed by " ... ", and a name of exactly 53 also gets the
            ' marker.
            If clsUtilities.nz(myRow.Item("BowlerName"), "").Length >= 53 Then
                myItem = cmPopup.Items.Add(clsUtilities.nz(myRow.Item("BowlerName"), "").Substring(0, 53) & " ... ")
            Else
                myItem = cmPopup.Items.Add(clsUtilities.nz(myRow.Item("BowlerName"), ""))
            End If

            ' The tag carries the BowlerID that issBowlerSelected later passes to issLoadBowler.
            myItem.Tag = clsUtilities.nz(myRow.Item("BowlerID"), "")
            ' Only bowler items get this Click handler; the separator and Cancel entries added
            ' below get none.
            AddHandler myItem.Click, AddressOf issBowlerSelected
        Next

        cmPopup.Items.Add("-")
        cmPopup.Items.Add("Cancel")
        cmPopup.Show(btnSwitch, btnSwitch.Left, btnSwitch.Top)
    End Sub

    Sub issBowlerSelected(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' sender is late-bound, so its Text and Tag are resolved at run time. And evaluates
            ' both comparisons, which is harmless for strings.
            If sender.text <> "Cancel" And sender.text <> "" Then
                issLoadBowler(sender.tag)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        End Try
    End Sub

    Private Sub cmExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmExport.Click
        Try
            ' Only "p", "l" and "t" prefixes are exported, each with the ID after the prefix
            ' passed as a string.
            Select Case tvwBowling.SelectedNode.Tag.ToString.Substring(0, 1)

                Case "p"
                    issExportPractice(tvwBowling.SelectedNode.Tag.ToString.Substring(1))

                Case "l"
                    issExportLeague(tvwBowling.SelectedNode.Tag.ToString.Substring(1))

                Case "t"
                    issExportTournament(tvwBowling.SelectedNode.Tag.ToString.Substring(1))

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' This copies the device's bowler file to a local temp file and reads it into a sollatraBowlers. If
    ''' the file is not on the device, an empty dataset is returned. After an error the message is
    ''' shown and the function returns Nothing, so callers must allow for that.
    ''' </summary>
    Public Function issgetRemoteBowlerDS(ByVal mydevice As OpenNETCF.Desktop.Communication.RAPI) As DataSet

        Try
            ' The device path is fixed, and the local copy lands in the application's startup
            ' folder, which must be writable.
            Dim mySource As String = "\Program files\FenreVio\dsBowlers.xml"
            Dim myDestination As String = Application.StartupPath & "\tmpBowler.xml"
            ' delete file
            File.Delete(myDestination)

            ' File.Delete above does not throw when the temp file is absent. Clearing it means no
            ' copy from an earlier call survives a run where the device file is missing.
            If mydevice.DeviceFileExists(mySource) Then

                ' Copy new file
                mydevice.CopyFileFromDevice(myDestination, mySource)

                Dim dsBowlers As New sollatraBowlers

                ' InferSchema adds any tables or columns found in the XML that the typed
                ' sollatraBowlers schema lacks, instead of ignoring them.
                dsBowlers.ReadXml(myDestination, XmlReadMode.InferSchema)

                Return dsBowlers

            Else
                Return New sollatraBowlers

            End If

        Catch myError As Exception
            MessageBox.Show(myError.ToString)

        End Try

    End Function

#End Region

End Class
