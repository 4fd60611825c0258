''' <summary>
''' Edits a single bowling ball record held in the shared tblBowlerBalls table. The caller passes
''' the ball and bowler IDs to issLoadBall, which fills the manufacturer list and then copies any
''' matching row into the controls. Closing the form saves the record unless the cancel flag is set.
''' Save clears that flag, while Cancel and Delete set it, and a failed save keeps the form open.
''' Picking the "{ADD NEW}" entry asks for a manufacturer name, stores it in the centers data set
''' and reloads the list.
''' </summary>
Public Class frmBall

    Dim _iBowlerID As Integer
    ''' <summary>
    ''' Filter key for load, save and delete; when no row matches it, issSaveBall adds a new row
    ''' with a freshly computed ID.
    ''' </summary>
    Dim _iBallID As Integer = 0
    ''' <summary>
    ''' Set by Cancel and Delete so the Closing handler skips saving; Save clears it.
    ''' </summary>
    Dim _fCancel As Boolean = False
    ''' <summary>
    ''' Set when issSaveBall throws; the Closing handler reads it to decide whether to stop the
    ''' close.
    ''' </summary>
    Dim _fSaveFailed As Boolean = False


    'load manufacturer list
    Public Sub issLoadMFG()
        Try
            txtMFG.Items.Clear()
            ' The fixed names come first, and the manufacturers stored in tblMFGs are appended
            ' after them.
            Dim dscenters As DataSet = basData.issLoadCentersDS()
            txtMFG.Items.Add("AMF")
            txtMFG.Items.Add("Brunswick")
            txtMFG.Items.Add("Columbia")
            txtMFG.Items.Add("Ebonite")

            txtMFG.Items.Add("Elite")
            txtMFG.Items.Add("Hammer")
            txtMFG.Items.Add("Banger")
            txtMFG.Items.Add("Circle")
            txtMFG.Items.Add("Storm")
            txtMFG.Items.Add("Legends")
            txtMFG.Items.Add("Lane Masters")
            txtMFG.Items.Add("Visionary")


            Dim drow As DataRow
            For Each drow In dscenters.Tables("tblMFGs").Rows
                txtMFG.Items.Add(drow("MFG"))
            Next

            ' The sentinel is kept last, and selecting it triggers the add-new prompt in
            ' txtMFG_SelectedIndexChanged.
            txtMFG.Items.Add("{ADD NEW}")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub issLoadBall(ByVal iBallID As Integer, ByVal iBowlerID As Integer)
        Try
            _iBowlerID = iBowlerID
            _iBallID = iBallID

            issLoadMFG()

            ' GetUpperBound(0) is -1 for an empty result, so the check below means at least one
            ' row matched.
            Dim drows() As DataRow = basData.dsBowlers.Tables("tblBowlerBalls").Select("BowlerBallID=" & iBallID)
            If drows.GetUpperBound(0) >= 0 Then
                With drows(0)
                    txtBallPrice.Text = .Item("BallCost")
                    txtColor.Text = .Item("Color")
                    ' A value that is not a date leaves the picker showing its current value.
                    If IsDate(.Item("DateDrilled")) Then txtDateDrilled.Value = .Item("DateDrilled")
                    txtDrilledBy.Text = .Item("DrillerName")
                    txtDrillingCost.Text = .Item("DrillingCost")
                    txtMFG.Text = .Item("Manufacturer")
                    txtModel.Text = .Item("Model")
                    txtPurchasedAt.Text = .Item("PurchasedAt")
                    txtSN.Text = .Item("SerialNumber")
                    txtWeight.Text = .Item("Weight")
                    cboFingerStyle.Text = .Item("FingerType")
                End With

            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try
    End Sub


    Public Sub issSaveBall()
        ' Create new row and set value.
        Try
            _fSaveFailed = False
            Dim drow As DataRow
            Dim drows() As DataRow = basData.dsBowlers.Tables("tblBowlerBalls").Select("BowlerBallID=" & _iBallID)

            Dim fNew As Boolean = False
            If drows.GetUpperBound(0) >= 0 Then
                drow = drows(0)
            Else
                drow = basData.dsBowlers.Tables("tblBowlerBalls").NewRow()
                drow.Item("BowlerID") = _iBowlerID
                ' With the table sorted descending, the lookup gives the largest existing ID and
                ' the result is that ID plus 1. For example, a largest ID of 7 gives 8, and the
                ' "0" fallback gives 1.
                drow.Item("BowlerBallID") = CDbl(clsUtilities.nz(clsUtilities.issDlookup("BowlerBallID", "1=1", "BowlerBallID DESC", basData.dsBowlers.Tables("tblBowlerBalls")), "0")) + 1

                fNew = True
            End If

            ' The numeric columns pass "0" as the fallback to clsUtilities.ez.
            drow.Item("BallCost") = clsUtilities.ez(txtBallPrice.Text, "0")
            drow.Item("Color") = txtColor.Text
            drow.Item("DateDrilled") = txtDateDrilled.Text
            drow.Item("DrillerName") = txtDrilledBy.Text
            drow.Item("DrillingCost") = clsUtilities.ez(txtDrillingCost.Text, "0")
            drow.Item("Manufacturer") = txtMFG.Text
            drow.Item("Model") = txtModel.Text
            drow.Item("PurchasedAt") = txtPurchasedAt.Text
            drow.Item("SerialNumber") = txtSN.Text
            drow.Item("Weight") = clsUtilities.ez(txtWeight.Text, "0")
            drow.Item("FingerType") = cboFingerStyle.Text

            ' A new row is added to the table only after all of its fields are filled.
            If fNew Then
                basData.dsBowlers.Tables("tblBowlerBalls").Rows.Add(drow)
            End If

            ' Shows the ID the row was saved under, which for a new ball is the one just computed.
            txtBallID.Text = drow("BowlerBallID")
            basData.issSaveBowlersDS()
        Catch ex As Exception
            _fSaveFailed = True
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        _fCancel = False
        ' Close raises Closing, and that handler is what performs the save.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        _fCancel = True

        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim drows() As DataRow = basData.dsBowlers.Tables("tblBowlerBalls").Select("BowlerBallID=" & _iBallID)

        ' With no matching row, nothing is deleted and the form stays open.
        If drows.GetUpperBound(0) >= 0 Then
            drows(0).Delete()
            basData.issSaveBowlersDS()
            ' Stops the Closing handler from writing the deleted row back.
            _fCancel = True
            Me.Close()
        End If
    End Sub

    Private Sub frmBall_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not _fCancel Then
            issSaveBall()
            ' Cancelling the close after a failed save keeps the form open with the user's edits.
            e.Cancel = _fSaveFailed
        End If
    End Sub

    Private Sub txtMFG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMFG.SelectedIndexChanged
        If txtMFG.Text = "{ADD NEW}" Then
            Dim strci As String
            strci = InputBox("Enter New Bowling Ball Manufacturer", "NEW")


            ' An empty entry, which is also what InputBox returns on Cancel, resets the selection
            ' so the sentinel is never saved as a manufacturer.
            If Not strci = "" Then
                Dim dscenters As DataSet = basData.issLoadCentersDS()
                Dim drow As DataRow

                drow = dscenters.Tables("tblMFGs").NewRow()
                drow.Item("MFG") = strci
                dscenters.Tables("tblMFGs").Rows.Add(drow)
                basData.issSaveCentersDS(dscenters)

                ' Reloading lists the new name just before the sentinel, and the next line selects
                ' it.
                issLoadMFG()
                txtMFG.Text = strci
            Else
                txtMFG.SelectedIndex = -1
                txtMFG.Text = ""
            End If

        End If
    End Sub

End Class
