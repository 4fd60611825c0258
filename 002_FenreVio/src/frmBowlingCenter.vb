''' <summary>
''' Edits one bowling center (a tblHouses row of dsCenters.xml). Closing the form saves unless
''' Cancel was chosen; callers read the center's name back from txtCenter.
''' </summary>
Public Class frmBowlingCenter
    Dim _iHouseID As Integer = 0
    Dim _sOldName As String = ""
    Dim fCancel As Boolean = False
    Dim dsCenters As DataSet

    Public Sub issLoadCenter(ByVal iHouseID As Integer)
        Try
            _iHouseID = iHouseID
            dsCenters = issLoadCentersDS()
            issLoadStates(cboState)
            Dim drws As DataRow() = dsCenters.Tables("tblHouses").Select("HouseID=" & iHouseID)
            ' No row, as for ID 0, leaves the boxes empty for a new center.
            If drws.GetUpperBound(0) >= 0 Then
                With drws(0)
                    txtCenter.Text = nz(.Item("HouseName"), "")
                    txtAddress.Text = nz(.Item("Address"), "")
                    txtCity.Text = nz(.Item("City"), "")
                    cboState.Text = nz(.Item("State"), "")
                    txtZip.Text = nz(.Item("Zip"), "")
                    txtPhone.Text = nz(.Item("Phone"), "")
                    txtLanes.Text = nz(.Item("NumberLanes"), "")
                End With
            End If
            _sOldName = txtCenter.Text
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' A blank name stops the save and returns False, which keeps the form open.
    ''' </summary>
    Public Function issSaveCenter() As Boolean
        Try
            If txtCenter.Text.Trim = "" Then
                MessageBox.Show("You need to enter the Bowling Center's name!")
                Return False
            End If
            Dim dt As DataTable = dsCenters.Tables("tblHouses")
            Dim drws As DataRow() = dt.Select("HouseID=" & _iHouseID)
            Dim drw As DataRow
            If drws.GetUpperBound(0) >= 0 Then
                drw = drws(0)
            Else
                drw = dt.NewRow
                drw("HouseID") = CDbl(nz(issDlookup("HouseID", "", "HouseID DESC", dt), "0")) + 1
            End If
            drw("HouseName") = txtCenter.Text.Trim
            drw("Address") = txtAddress.Text
            drw("City") = txtCity.Text
            drw("State") = cboState.Text
            drw("Zip") = txtZip.Text
            drw("Phone") = txtPhone.Text
            ' An empty count falls back to 12 lanes, the default the lane lists use.
            drw("NumberLanes") = ez(txtLanes.Text, 12)
            If drw.RowState = DataRowState.Detached Then dt.Rows.Add(drw)
            issSaveCentersDS(dsCenters)
            _iHouseID = drw("HouseID")
            txtCenter.Text = drw("HouseName")
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False
        End Try
    End Function

    Private Sub frmBowlingCenter_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not fCancel Then
            If Not issSaveCenter() Then e.Cancel = True
        End If
    End Sub

    Private Sub frmBowlingCenter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler txtLanes.KeyPress, AddressOf issNumberKeyDown
    End Sub

    Private Sub txtPhone_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPhone.KeyUp
        ' Backspace is left alone, so the mask can be deleted through.
        If e.KeyCode <> Keys.Back Then issApplyPhoneMask(txtPhone)
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        fCancel = False
        Me.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        fCancel = True
        ' Callers select txtCenter's text afterwards, so it goes back to the stored name.
        txtCenter.Text = _sOldName
        Me.Close()
    End Sub
End Class
