' A start-up form that lets the user create a new database in the application folder, use an
' existing .mdb file, or upgrade one. Each radio button's handler shows only the path textbox and
' browse button that its option needs, and the browse buttons fill those textboxes from a file
' dialog. Go runs the routine for whichever option is checked and then closes the form, as Cancel
' does.
Imports System.Drawing.Drawing2D

Public Class frmDatabaseSelect

  Private Sub frmDatabaseSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

  End Sub
  Private Sub frmDatabaseSelect_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    Dim g As Graphics = e.Graphics
    Dim oPen As New Pen(Color.CornflowerBlue, 1.0F)
    Dim rc As New Rectangle(0, 0, Width, Height)
    ' The brush and pen are disposed at the end because Paint runs again on every repaint.
    Dim bgBrush As New System.Drawing.Drawing2D.LinearGradientBrush(DisplayRectangle, Color.Salmon, Color.Red, LinearGradientMode.ForwardDiagonal)

    g.FillRectangle(bgBrush, rc)
    g.DrawRectangle(oPen, rc)
    bgBrush.Dispose()
    oPen.Dispose()
  End Sub

  Private Sub btnExisting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExisting.Click
    Dim dlgOpen As New OpenFileDialog

    ' This pre-fills the same file name that the New option creates in the startup folder.
    dlgOpen.FileName = "Data.mdb"
    dlgOpen.DefaultExt = "mdb"
    dlgOpen.Filter = "Database|*.MDB;*.mdb"
    If dlgOpen.ShowDialog() = DialogResult.OK Then
      txtExistingDB.Text = dlgOpen.FileName
    End If
  End Sub

  Private Sub btnUpgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpgrade.Click
    Dim dlgOpen As New OpenFileDialog

    dlgOpen.DefaultExt = "mdb"
    dlgOpen.Filter = "Database|*.MDB;*.mdb"
    If dlgOpen.ShowDialog() = DialogResult.OK Then
      txtUpgrade.Text = dlgOpen.FileName
    End If
  End Sub

  ''' <summary>
  ''' Checking New hides both path pairs. Existing shows only its own pair, and Upgrade shows only
  ''' the upgrade pair.
  ''' </summary>
  Private Sub rbNew_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNew.CheckedChanged
    txtExistingDB.Visible = Not rbNew.Checked
    btnExisting.Visible = Not rbNew.Checked
    txtUpgrade.Visible = Not rbNew.Checked
    btnUpgrade.Visible = Not rbNew.Checked
  End Sub

  Private Sub rbExisting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbExisting.CheckedChanged
    txtExistingDB.Visible = rbExisting.Checked
    btnExisting.Visible = rbExisting.Checked
    txtUpgrade.Visible = Not rbExisting.Checked
    btnUpgrade.Visible = Not rbExisting.Checked
  End Sub

  Private Sub rbUpgrade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbUpgrade.CheckedChanged
    txtExistingDB.Visible = Not rbUpgrade.Checked
    btnExisting.Visible = Not rbUpgrade.Checked
    txtUpgrade.Visible = rbUpgrade.Checked
    btnUpgrade.Visible = rbUpgrade.Checked

  End Sub

  Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
    ' Select Case True runs the first Case whose radio button is checked. If none is checked,
    ' nothing runs.
    Select Case True
      Case rbNew.Checked
        issCreateNewDatabase(Application.StartupPath & "\Data.mdb")
      Case rbExisting.Checked
        ' This passes whatever text is in the box, whether it was typed or browsed.
        issCopyDatabase(txtExistingDB.Text)
      Case rbUpgrade.Checked
        issUpgradeDatabase(txtUpgrade.Text)
    End Select
    ' The form closes after any option, even if no radio button was checked.
    Me.Close()
  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Me.Close()
  End Sub
End Class
