Imports System.Data.OleDb

''' <summary>
''' Adds or edits one tblBowlers row: a bowler of the main list (mode 1, Bowler set) or a personal
''' card of the address book (mode 2, AddressBook set).
''' </summary>
Public Class frmNewBowler
    Private da As OleDbDataAdapter
    Private dt As DataTable
    Private iMyMode As Integer
    Private fDirty As Boolean = False
    ''' <summary>
    ''' Each column is edited in the box named "txt" or "cbo" and the column.
    ''' </summary>
    Private sFields() As String = {"BowlerName", "NickName", "Address", "City", "State", "Zip", "Phone", "Email", "CertificationNumber", "Average", "Hand", "Skill"}

    Public Sub New()
        InitializeComponent()
        clsUtilities.issLoadStates(cboState)
        For Each s As String In sFields
            AddHandler issField(s).TextChanged, AddressOf issFormDirty
        Next
    End Sub

    ''' <summary>
    ''' An ID with no row, such as 0, opens a blank form and a save inserts the row.
    ''' </summary>
    Public Sub issLoadData(ByVal iBowlerID As Integer, ByVal iMode As Integer)
        Try
            iMyMode = iMode
            ' A card of the address book needs no bowling details.
            grpBowling.Visible = (iMode = 1)
            If iMode = 2 Then Me.Text = "Address Book Card"
            da = basDataAccess.csiGetDataAdapter("tblBowlers", myApp.myCn, "BowlerID", "BowlerID=?", "", True)
            da.SelectCommand.Parameters.AddWithValue("?", iBowlerID)
            dt = New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                For Each s As String In sFields
                    issField(s).Text = clsUtilities.nz(dt.Rows(0).Item(s), "")
                Next
            End If
            fDirty = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Function issSaveData() As Boolean
        Try
            If txtBowlerName.Text.Trim = "" Then
                MessageBox.Show("Name Required")
                Return False
            End If
            Dim r As DataRow
            If dt.Rows.Count > 0 Then
                r = dt.Rows(0)
            Else
                ' A new row is in neither list until the mode below puts it in its own.
                r = dt.NewRow
            End If
            For Each s As String In sFields
                r(s) = clsUtilities.ez(issField(s).Text, DBNull.Value)
            Next
            If iMyMode = 2 Then
                r("AddressBook") = True
            Else
                r("Bowler") = True
            End If
            If r.RowState = DataRowState.Detached Then dt.Rows.Add(r)
            da.Update(dt)
            fDirty = False
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False
        End Try
    End Function

    Private Function issField(ByVal sColumn As String) As Control
        Dim c() As Control = Me.Controls.Find("txt" & sColumn, True)
        If c.Length = 0 Then c = Me.Controls.Find("cbo" & sColumn, True)
        Return c(0)
    End Function

    Private Sub issFormDirty(ByVal sender As Object, ByVal e As EventArgs)
        fDirty = True
    End Sub

    Private Sub txtPhone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhone.TextChanged
        clsUtilities.issApplyPhoneMask(txtPhone)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If issSaveData() Then Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A save that fails keeps the form open.
    ''' </summary>
    Private Sub frmNewBowler_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If fDirty AndAlso MessageBox.Show("Save Changes?", "Save", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            e.Cancel = Not issSaveData()
        End If
    End Sub
End Class
