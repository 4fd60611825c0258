' Fills the notes box from saved notes, and keeps option boxes and panels in step with stored
' settings. Clicking the note button reads all notes from tblNotes in order and builds a popup
' menu of them, followed by a separator and an "Other" entry. All of these entries share one click
' handler. Ticking the max-score box saves that setting and then reloads every option box and
' panel from settings.
Partial Public Class frmExtendedPlus
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents btnGetNote As System.Windows.Forms.Button
    Friend WithEvents cmPopup As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents chkShowMax As System.Windows.Forms.CheckBox

    Private Sub btnGetNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetNote.Click
        Try
            Dim dt As DataTable = basDataAccess.csiGetDataTable("SELECT Note FROM tblNotes ORDER BY Note", basMain.myApp.myCn)
            If dt.Rows.Count > 0 Then
                ' Clearing first stops the items from an earlier click piling up under the new
                ' ones.
                cmPopup.Items.Clear()
                Dim itmClicker As ToolStripMenuItem
                Dim dr As DataRow
                Dim ssCommand As String = ""
                For Each dr In dt.Rows
                    ' Notes of 53 or more characters are cut for display. For example, a
                    ' 60-character note shows its first 53 characters plus " ... ", while Tag
                    ' keeps all 60.
                    If clsUtilities.nz(dr("Note"), "").Length >= 53 Then
                        itmClicker = cmPopup.Items.Add(clsUtilities.nz(dr("Note"), "").Substring(0, 53) & " ... ")
                    Else
                        itmClicker = cmPopup.Items.Add(clsUtilities.nz(dr("Note"), ""))

                    End If
                    itmClicker.Tag = clsUtilities.nz(dr("Note"), "")
                    AddHandler itmClicker.Click, AddressOf Me.issNoteSelected
                Next
                cmPopup.Items.Add("-")
                itmClicker = cmPopup.Items.Add("Other")
                AddHandler itmClicker.Click, AddressOf Me.issNoteSelected

                cmPopup.Show(btnGetNote, 0, btnGetNote.Height)
            Else

                MessageBox.Show("No Notes Found!")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    Public Sub issNoteSelected(ByVal sender As Object, ByVal e As EventArgs)
        Try

            ' A note item copies its full Tag text into the box. "Other", which has no Tag, and an
            ' item with empty text only move focus to the box so the user can type.
            If sender.text <> "Other" And sender.text <> "" Then
                txtNotes.Text = sender.tag
            Else
                txtNotes.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub chkShowMax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowMax.CheckedChanged
        My.Settings.ShowMaxScore = Me.chkShowMax.Checked
        My.Settings.Save()
        ' Setting chkShowMax back to the value just saved does not raise CheckedChanged again, so
        ' this reload does not loop.
        Call issLoadSettings()
    End Sub
    ''' <summary>
    ''' Sets the option boxes from My.Settings and shows only the panels they turn on.
    ''' </summary>
    Public Sub issLoadSettings()
        chkPinDown.Checked = My.Settings.StartPinsDown
        chkShowAim.Checked = My.Settings.ShowAimPoint
        chkShowFeet.Checked = My.Settings.ShowFeetStart
        chkShowBall.Checked = My.Settings.ShowBallSelect
        chkBallSpeed.Checked = My.Settings.ShowBallSpeed
        chkShowMax.Checked = My.Settings.ShowMaxScore

        ' Only the aim, feet, ball and speed boxes decide what is shown. The pin and max-score
        ' boxes change no visibility here.
        pnlAimPt.Visible = chkShowAim.Checked
        pnlFeetPt.Visible = chkShowFeet.Checked
        pnlBallSelector.Visible = chkShowBall.Checked
        gbBallSpeed.Visible = chkBallSpeed.Checked
    End Sub
End Class
