Imports System.Data.OleDb

''' <summary>
''' Lets the user pick which of the bowler's leagues or tournaments a device event belongs to, or
''' the "{None of these" entry to create it. sSelected stays "" when the dialog is cancelled.
''' </summary>
Public Class frmSelectEvent

    Public sSelected As String = ""

    ''' <summary>
    ''' sType is the first letter of the event type: "l" leagues, "t" tournaments. Practices have
    ''' no names, so they list only the "{None of these" entry.
    ''' </summary>
    Public Sub csiLoadEvents(ByVal iBowlerID As Integer, ByVal sType As String)
        Try
            Dim sSQL As String = ""
            Select Case sType
                Case "l"
                    sSQL = "SELECT LeagueName FROM tblLeagues WHERE BowlerID=? ORDER BY LeagueName"
                Case "t"
                    sSQL = "SELECT TournamentName FROM tblTournaments WHERE BowlerID=? ORDER BY TournamentName"
            End Select

            lstEvents.Items.Clear()
            If sSQL <> "" Then
                Dim cmd As New OleDbCommand(sSQL, myApp.myCn)
                cmd.Parameters.AddWithValue("?", iBowlerID)
                Dim dt As New DataTable
                Dim da As New OleDbDataAdapter(cmd)
                da.Fill(dt)
                Dim dr As DataRow
                For Each dr In dt.Rows
                    lstEvents.Items.Add(clsUtilities.nz(dr(0), ""))
                Next
            End If
            lstEvents.Items.Add("{None of these - create a new event}")
            lstEvents.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click, lstEvents.DoubleClick
        If lstEvents.SelectedItem IsNot Nothing Then sSelected = lstEvents.SelectedItem.ToString
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        sSelected = ""
        Me.Close()
    End Sub

End Class
