' Edits one row of tblPatterns in a form. issLoadOil fills a single-row DataTable through an OleDb
' data adapter filtered on the pattern ID, then copies its columns into the text boxes. issSaveOil
' writes the boxes back to that row, or to a new row when none was found, and pushes the change
' through the same adapter. Button2 deletes the loaded row. daPattern and dtPattern are set only
' in issLoadOil, so it must run before either button is used.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D

Public Class frmOilPatterns
    ''' <summary>
    ''' Load, save and delete share this adapter and table; the adapter built in issLoadOil is the
    ''' one Update uses to write changes back.
    ''' </summary>
    Private daPattern As OleDbDataAdapter
    Private dtPattern As DataTable

    Public Sub issLoadOil(ByVal iPID As Integer)
        Try
            daPattern = basDataAccess.csiGetDataAdapter("tblPatterns", basMain.myApp.myCn, "PatternID", "PatternID=" & iPID, "", True)
            dtPattern = New DataTable
            daPattern.Fill(dtPattern)

            ' The ID box shows the requested ID even when no row matched. In that case the other
            ' boxes keep their current text, and a later save inserts a new row.
            txtPatternID.Text = iPID
            If dtPattern.Rows.Count > 0 Then
                Dim drPattern As DataRow
                drPattern = dtPattern.Rows(0)

                txtPatternName.Text = clsUtilities.nz(drPattern("PatternName"), "")
                txtDescription.Text = clsUtilities.nz(drPattern("Description"), "")
                txtLength.Text = clsUtilities.nz(drPattern("OilLength"), "")
                cboWeight.Text = clsUtilities.nz(drPattern("OilWeight"), "")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try
    End Sub

    Public Function issSaveOil() As Boolean
        Try
            If MessageBox.Show("Save Changes?", "MireVan2008", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                Dim drPattern As DataRow
                Dim bNew As Boolean
                bNew = False

                ' Zero rows means the ID matched nothing, so the save becomes an insert.
                If dtPattern.Rows.Count > 0 Then
                    drPattern = dtPattern.Rows(0)
                Else
                    drPattern = dtPattern.NewRow
                    bNew = True

                    ' Single quotes are doubled so the name can sit inside the SQL literal. The
                    ' duplicate check runs only for inserts, so renaming an existing row to a
                    ' taken name is not checked.
                    Dim sTemp As String = clsUtilities.nz(clsUtilities.issDlookup("tblPatterns", "PatternName", "PatternName='" & Replace(txtPatternName.Text, "'", "''") & "'", basMain.myApp.myCn), "")
                    If sTemp = txtPatternName.Text Then
                        MessageBox.Show("This pattern name already exists!")
                        Return False
                    End If
                End If

                drPattern.Item("PatternName") = clsUtilities.ez(txtPatternName.Text, DBNull.Value)
                drPattern.Item("Description") = clsUtilities.ez(txtDescription.Text, DBNull.Value)
                drPattern.Item("OilLength") = clsUtilities.ez(txtLength.Text, DBNull.Value)
                drPattern.Item("OilWeight") = clsUtilities.ez(cboWeight.Text, DBNull.Value)

                If bNew Then
                    dtPattern.Rows.Add(drPattern)
                End If
                ' Update issues an INSERT or UPDATE according to each row's state, which is why a
                ' new row is added to the table first.
                daPattern.Update(dtPattern)

                If bNew Then
                    ' Reads back the largest PatternID and shows it as the new row's ID.
                    txtPatternID.Text = clsUtilities.issDlookup("tblPatterns", "PatternID", "1=1 ORDER BY PatternID DESC", basMain.myApp.myCn)
                End If

            End If
            ' Also reached when the user answers No, so Button1 closes the form without saving.
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
            Return False
        End Try
    End Function

    Private Sub frmOilPatterns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

#Region "CMFormPaint"

    Private Sub frmOilPatterns_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g As Graphics
        g = e.Graphics

        Dim PenBorder As Pen
        PenBorder = New Pen(Color.FromArgb(141, 231, 46), 1)

        Dim myRect As Rectangle
        myRect = New Rectangle(0, 0, Me.Width, Me.Height)

        Dim BrushGradient As LinearGradientBrush
        BrushGradient = New LinearGradientBrush(Me.DisplayRectangle, Color.FromArgb(141, 231, 46), Color.FromArgb(42, 133, 9), LinearGradientMode.Horizontal)

        g.FillRectangle(BrushGradient, myRect)
        g.DrawRectangle(PenBorder, myRect)

        PenBorder.Dispose()
        BrushGradient.Dispose()
    End Sub

#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If issSaveOil() Then
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If dtPattern.Rows.Count > 0 Then
            Dim drPattern As DataRow = dtPattern.Rows(0)
            drPattern.Delete()
            ' Delete only marks the row, and Update then sends the DELETE to the database.
            daPattern.Update(dtPattern)
            Me.Close()
        End If
    End Sub
End Class
