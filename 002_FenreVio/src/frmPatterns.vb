''' <summary>
''' Edits one oil pattern (a tblPatterns row of dsCenters.xml). Closing the form saves unless
''' Cancel was chosen; callers read the pattern's name back from txtPattern.
''' </summary>
Public Class frmPatterns
    Dim _iPatternID As Integer = 0
    Dim _sOldName As String = ""
    Dim fCancel As Boolean = False
    Dim dsCenters As DataSet

    Public Sub issLoadPattern(ByVal iPatternID As Integer)
        Try
            _iPatternID = iPatternID
            dsCenters = issLoadCentersDS()
            Dim drws As DataRow() = dsCenters.Tables("tblPatterns").Select("PatternID=" & iPatternID)
            ' No row, as for ID 0, leaves the boxes empty for a new pattern.
            If drws.GetUpperBound(0) >= 0 Then
                With drws(0)
                    txtPattern.Text = nz(.Item("PatternName"), "")
                    txtDescription.Text = nz(.Item("Description"), "")
                    txtOilLength.Text = nz(.Item("OilLength"), "")
                    txtOilWeight.Text = nz(.Item("OilWeight"), "")
                End With
            End If
            _sOldName = txtPattern.Text
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' A blank name stops the save and returns False, which keeps the form open.
    ''' </summary>
    Public Function issSavePattern() As Boolean
        Try
            If txtPattern.Text.Trim = "" Then
                MessageBox.Show("You need to enter the Oil Pattern's name!")
                Return False
            End If
            Dim dt As DataTable = dsCenters.Tables("tblPatterns")
            Dim drws As DataRow() = dt.Select("PatternID=" & _iPatternID)
            Dim drw As DataRow
            If drws.GetUpperBound(0) >= 0 Then
                drw = drws(0)
            Else
                drw = dt.NewRow
                drw("PatternID") = CDbl(nz(issDlookup("PatternID", "", "PatternID DESC", dt), "0")) + 1
            End If
            drw("PatternName") = txtPattern.Text.Trim
            drw("Description") = txtDescription.Text
            drw("OilLength") = txtOilLength.Text
            drw("OilWeight") = txtOilWeight.Text
            If drw.RowState = DataRowState.Detached Then dt.Rows.Add(drw)
            issSaveCentersDS(dsCenters)
            _iPatternID = drw("PatternID")
            txtPattern.Text = drw("PatternName")
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False
        End Try
    End Function

    Private Sub frmPatterns_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not fCancel Then
            If Not issSavePattern() Then e.Cancel = True
        End If
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        fCancel = False
        Me.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        fCancel = True
        ' Callers select txtPattern's text afterwards, so it goes back to the stored name.
        txtPattern.Text = _sOldName
        Me.Close()
    End Sub
End Class
