''' <summary>
''' Edits one row of tblHouses (a bowling center) through text boxes, using an OleDb data adapter
''' and a one-row DataTable that load, save and delete all share. issLoadData must run first:
''' through issBuildDA it creates the adapter with its insert, update and delete commands, fills the
''' table, and copies the row into the form. Every edit box except the ID marks the form dirty. On
''' closing, a dirty form offers to save through issSaveData, and that save is blocked unless the
''' lane count is numeric. After an insert, the RowUpdated handler reads back the generated key so
''' the ID box can show it.
''' </summary>
Public Class frmCenter

    ''' <summary>
    ''' Rebuilt on each issBuildDA call, so only the adapter from the latest load is used by save
    ''' and delete.
    ''' </summary>
    Private da As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Holds at most the one row selected by HouseID. It is empty when no row matches, and save
    ''' then treats the data as a new record.
    ''' </summary>
    Private dt As DataTable
    ''' <summary>
    ''' Set by any edit-box change. Cleared after loading and after delete, so the closing prompt
    ''' appears only for real edits.
    ''' </summary>
    Private fDirty As Boolean
    Public fAddressBook As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Must follow InitializeComponent, because the handlers attach to text boxes that it
        ' creates.
        issAddHandlers()
        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub issLoadData(ByVal iCenterID As Integer)
        Try
            issBuildDA(iCenterID)

            If dt.Rows.Count > 0 Then
                Dim row As DataRow = dt.Rows(0)

                ' The ID box is filled from the argument rather than from the row. It is only
                ' written when a row was found.
                Me.txtHouseID.Text = iCenterID
                Me.txtHouseName.Text = clsUtilities.nz(row.Item("HouseName"), "")
                Me.txtAddress.Text = clsUtilities.nz(row.Item("Address"), "")
                Me.txtCity.Text = clsUtilities.nz(row.Item("City"), "")
                Me.txtState.Text = clsUtilities.nz(row.Item("State"), "")
                Me.txtZip.Text = clsUtilities.nz(row.Item("Zip"), "")
                Me.txtLanes.Text = clsUtilities.nz(row.Item("NumberLanes"), 0)
                Me.txtOwner.Text = clsUtilities.nz(row.Item("Owner"), "")
                Me.txtManager.Text = clsUtilities.nz(row.Item("Manager"), "")
                Me.txtPhone.Text = clsUtilities.nz(row.Item("Phone"), "")
                Me.txtWeb.Text = clsUtilities.nz(row.Item("WebPage"), "")
                ' Loaded from the row but not read by issSaveData, which always writes True to
                ' AddressBook.
                Me.fAddressBook = clsUtilities.nz(row.Item("AddressBook"), "0")
            End If

            ' Filling the boxes above fires TextChanged, which sets fDirty. This reset is what
            ' keeps a freshly loaded form from prompting to save.
            Me.fDirty = False
        Catch errObj As Exception
            MessageBox.Show(errObj.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Requires a prior issLoadData, since dt and da are created there.
    ''' </summary>
    Public Sub issSaveData()
        'Save House Info
        Try
            Dim row As DataRow
            Dim fAdd As Boolean

            ' Reuses the loaded row for an update, or builds a detached new row from the table's
            ' filled schema for an insert.
            If dt.Rows.Count > 0 Then
                row = dt.Rows(0)
                fAdd = False
            Else
                row = dt.NewRow
                fAdd = True
            End If

            row.Item("HouseName") = Me.txtHouseName.Text
            row.Item("Address") = clsUtilities.ez(Me.txtAddress.Text, System.DBNull.Value)
            row.Item("City") = clsUtilities.ez(Me.txtCity.Text, System.DBNull.Value)
            row.Item("State") = clsUtilities.ez(Me.txtState.Text, System.DBNull.Value)
            row.Item("Zip") = clsUtilities.ez(Me.txtZip.Text, System.DBNull.Value)
            row.Item("NumberLanes") = clsUtilities.ez(Me.txtLanes.Text, "0")
            row.Item("Owner") = clsUtilities.ez(Me.txtOwner.Text, System.DBNull.Value)
            row.Item("manager") = clsUtilities.ez(Me.txtManager.Text, System.DBNull.Value)
            row.Item("Phone") = clsUtilities.ez(Me.txtPhone.Text, System.DBNull.Value)
            row.Item("WebPage") = clsUtilities.ez(Me.txtWeb.Text, System.DBNull.Value)
            row.Item("AddressBook") = True

            ' Only a new row is added. The existing row is already in the table and became
            ' Modified when its items were set.
            If fAdd Then
                dt.Rows.Add(row)
            End If
            ' The adapter runs InsertCommand for an Added row and UpdateCommand for a Modified
            ' one, binding each parameter from its source column.
            da.Update(dt)

            ' For an insert, issGetAccessID has already written the generated key into the row
            ' during Update. That lets the new ID appear here, and a later save on this form runs
            ' as an update.
            Me.txtHouseID.Text = row.Item("HouseID")
        Catch errObj As Exception
            MessageBox.Show(errObj.ToString)
        End Try
    End Sub
    Public Sub issBuildDA(ByVal iCenterID As Integer)
        Try
            Dim cmd As OleDb.OleDbCommand

            ' OleDb binds "?" placeholders by position, not by name. Each parameter list below
            ' must stay in the same order as its SQL column list.
            da = New OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand("SELECT * FROM tblHouses WHERE HouseID=" & iCenterID, myApp.myCn)
            da.SelectCommand = cmd

            'build the INSERT command
            cmd = New OleDb.OleDbCommand("INSERT INTO tblHouses (HouseName, Address, City, State, Zip, NumberLanes, Owner, manager, Phone, WebPage, AddressBook) VALUES (?,?,?,?,?,?,?,?,?,?,?)", myApp.myCn)
            With cmd.Parameters
                .Add(New OleDb.OleDbParameter("@HouseName", OleDb.OleDbType.Char, 50, "HouseName"))
                .Add(New OleDb.OleDbParameter("@Address", OleDb.OleDbType.Char, 50, "Address"))
                .Add(New OleDb.OleDbParameter("@City", OleDb.OleDbType.Char, 50, "City"))
                .Add(New OleDb.OleDbParameter("@State", OleDb.OleDbType.Char, 50, "State"))
                .Add(New OleDb.OleDbParameter("@Zip", OleDb.OleDbType.Char, 50, "Zip"))
                .Add(New OleDb.OleDbParameter("@NumberLanes", OleDb.OleDbType.Integer, 4, "NumberLanes"))
                .Add(New OleDb.OleDbParameter("@Owner", OleDb.OleDbType.Char, 50, "Owner"))
                .Add(New OleDb.OleDbParameter("@Manager", OleDb.OleDbType.Char, 50, "Manager"))
                .Add(New OleDb.OleDbParameter("@Phone", OleDb.OleDbType.Char, 50, "Phone"))
                .Add(New OleDb.OleDbParameter("@WebPage", OleDb.OleDbType.Char, 255, "WebPage"))
                .Add(New OleDb.OleDbParameter("@AddressBook", OleDb.OleDbType.Boolean, 1, "AddressBook"))
            End With
            da.InsertCommand = cmd

            'build the UPDATE command
            cmd = New OleDb.OleDbCommand("UPDATE tblHouses SET HouseName=?, Address=?, City=?, State=?, Zip=?, NumberLanes=?, Owner=?, manager=?, Phone=?, WebPage=?, AddressBook=? WHERE HouseID=?", myApp.myCn)
            With cmd.Parameters
                .Add(New OleDb.OleDbParameter("@HouseName", OleDb.OleDbType.Char, 50, "HouseName"))
                .Add(New OleDb.OleDbParameter("@Address", OleDb.OleDbType.Char, 50, "Address"))
                .Add(New OleDb.OleDbParameter("@City", OleDb.OleDbType.Char, 50, "City"))
                .Add(New OleDb.OleDbParameter("@State", OleDb.OleDbType.Char, 50, "State"))
                .Add(New OleDb.OleDbParameter("@Zip", OleDb.OleDbType.Char, 50, "Zip"))
                .Add(New OleDb.OleDbParameter("@NumberLanes", OleDb.OleDbType.Integer, 4, "NumberLanes"))
                .Add(New OleDb.OleDbParameter("@Owner", OleDb.OleDbType.Char, 50, "Owner"))
                .Add(New OleDb.OleDbParameter("@Manager", OleDb.OleDbType.Char, 50, "Manager"))
                .Add(New OleDb.OleDbParameter("@Phone", OleDb.OleDbType.Char, 50, "Phone"))
                .Add(New OleDb.OleDbParameter("@WebPage", OleDb.OleDbType.Char, 255, "WebPage"))
                .Add(New OleDb.OleDbParameter("@AddressBook", OleDb.OleDbType.Boolean, 1, "AddressBook"))
                ' Added last to match the WHERE clause. It reads the current HouseID value of the
                ' row.
                .Add(New OleDb.OleDbParameter("@HouseID", OleDb.OleDbType.Integer, 4, "HouseID"))
            End With
            da.UpdateCommand = cmd

            'build the DELETE command
            cmd = New System.Data.OleDb.OleDbCommand("DELETE FROM tblHouses WHERE HouseID=?", myApp.myCn)
            With cmd.Parameters
                .Add(New OleDb.OleDbParameter("@HouseID", OleDb.OleDbType.Integer, 4, "HouseID"))
                ' A deleted row exposes only its Original values, so the key must come from that
                ' version.
                .Item("@HouseID").SourceVersion = DataRowVersion.Original
            End With
            da.DeleteCommand = cmd

            ' Attached to this new adapter only, so one handler runs per save.
            AddHandler da.RowUpdated, New OleDb.OleDbRowUpdatedEventHandler(AddressOf issGetAccessID)

            dt = New DataTable
            ' With no matching HouseID, for example an ID of 0, Fill leaves the table empty but
            ' gives it the columns of tblHouses.
            da.Fill(dt)
        Catch errObj As Exception
            MessageBox.Show(errObj.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Runs for every row the adapter sends. It acts only after an INSERT.
    ''' </summary>
    Public Sub issGetAccessID(ByVal sender As Object, ByVal e As OleDb.OleDbRowUpdatedEventArgs)
        Dim nID As Integer = 0

        If e.StatementType = StatementType.Insert Then
            ' @@IDENTITY is tracked per connection, so the query uses the same connection as the
            ' insert to get that insert's key.
            Dim cmd As New OleDb.OleDbCommand("SELECT @@IDENTITY", myApp.myCn)

            nID = cmd.ExecuteScalar
            ' Writes the key into the first column, which is HouseID's position when the SELECT *
            ' order puts it first. Because the row is then accepted, the value is not sent back as
            ' a change.
            e.Row.Item(0) = nID
        End If


    End Sub

    ''' <summary>
    ''' The ID box has no handler, so setting it never marks the form dirty.
    ''' </summary>
    Public Sub issAddHandlers()
        AddHandler txtHouseName.TextChanged, AddressOf issFDirty
        AddHandler txtAddress.TextChanged, AddressOf issFDirty
        AddHandler txtCity.TextChanged, AddressOf issFDirty
        AddHandler txtState.TextChanged, AddressOf issFDirty
        AddHandler txtZip.TextChanged, AddressOf issFDirty
        AddHandler txtLanes.TextChanged, AddressOf issFDirty
        AddHandler txtOwner.TextChanged, AddressOf issFDirty
        AddHandler txtManager.TextChanged, AddressOf issFDirty
        AddHandler txtPhone.TextChanged, AddressOf issFDirty
        AddHandler txtWeb.TextChanged, AddressOf issFDirty
    End Sub
    Public Sub issFDirty(ByVal sender As Object, ByVal e As EventArgs)
        Me.fDirty = True
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MessageBox.Show("Delete Bowling Center?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Delete marks the row Deleted, and Update then runs DeleteCommand with the original
            ' HouseID. With no loaded row there is nothing to remove, so the form just closes.
            If dt.Rows.Count > 0 Then
                dt.Rows(0).Delete()
                da.Update(dt)
                ' Cleared so the Closing handler does not offer to save the deleted record.
                Me.fDirty = False
                Me.Close()
            Else
                Me.fDirty = False
                Me.Close()
            End If
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Answering No closes the form and discards the edits.
    ''' </summary>
    Private Sub frmCenter_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Me.fDirty Then
            If MessageBox.Show("Save Changes?", "Save", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' NumberLanes is bound as an Integer, so a non-numeric entry cancels the close and
                ' leaves the user on the form. Errors inside issSaveData are shown but do not stop
                ' the close.
                If IsNumeric(txtLanes.Text) Then
                    issSaveData()
                Else
                    MessageBox.Show("Please enter number of lanes for this house.")
                    e.Cancel = True
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' This runs alongside issFDirty on each phone edit, so a change to the phone number also marks
    ''' the form dirty.
    ''' </summary>
    Private Sub txtPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhone.TextChanged
        clsUtilities.issApplyPhoneMask(Me.txtPhone)

    End Sub

    ''' <summary>
    ''' Marks the form dirty so closing will offer a save. The save itself always writes True to
    ''' AddressBook.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.fAddressBook = True
        Me.fDirty = True
    End Sub
End Class
