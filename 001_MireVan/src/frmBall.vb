''' <summary>
''' Edits one row of tblBowlerBalls through an OleDb data adapter, showing its fields in the form's
''' controls. issLoadData calls issSetupDA to build the adapter and fill dtBall, then copies the
''' first row into the controls. issSaveData copies the controls back into that row, or into a new
''' row when none was found, and pushes it through the adapter. After each insert, issGetAccessID
''' writes the generated key back into the row. The fDirty flag is shared state: control edits set
''' it, a completed load or save clears it, and Closing reads it to decide whether to prompt.
''' issLoadData must run before issSaveData, because daBall and dtBall are only created in
''' issSetupDA.
''' </summary>
Public Class frmBall
    Dim daBall As OleDb.OleDbDataAdapter
    Dim dtBall As DataTable
    ''' <summary>
    ''' Set by any watched control's change event and cleared after a load or save finishes; Closing
    ''' reads it to decide whether to offer a save.
    ''' </summary>
    Dim fDirty As Boolean = False

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        issAddHandlers()
    End Sub

    ''' <summary>
    ''' When no row matches iBallID, the controls keep their current text and dtBall stays empty, so
    ''' the next save inserts a new row; iBowlerID is written to txtBowlerID in either case.
    ''' </summary>
    Public Sub issLoadData(ByVal iBallID As Integer, ByVal iBowlerID As Integer)
        Dim row As DataRow

        Try
            Call issSetupDA(iBallID)

            Me.txtBowlerID.Text = iBowlerID

            If dtBall.Rows.Count > 0 Then
                row = dtBall.Rows(0)

                Me.txtManuf.Text = clsUtilities.nz(row("Manufacturer"), "")
                Me.txtDrilledDate.Text = clsUtilities.nz(row("DateDrilled"), "")
                Me.txtModel.Text = clsUtilities.nz(row("Model"), "")
                Me.txtDriller.Text = clsUtilities.nz(row("DrillerName"), "")
                Me.txtColor.Text = clsUtilities.nz(row("Color"), "")
                ' Numeric columns fall back to 0 rather than an empty string, so a null cost or
                ' weight displays as "0".
                Me.txtDrillCost.Text = clsUtilities.nz(row("DrillingCost"), 0)
                Me.cboFinger.Text = clsUtilities.nz(row("FingerType"), "")
                ' Shown with the current culture's currency format; issSaveData strips "$" and ","
                ' again before storing it.
                Me.txtBallPrice.Text = Format(clsUtilities.nz(row("BallCost"), 0), "Currency")
                Me.txtWeight.Text = clsUtilities.nz(row("Weight"), 0)
                Me.txtSerial.Text = clsUtilities.nz(row("SerialNumber"), "")
                Me.txtPurchased.Text = clsUtilities.nz(row("PurchasedAt"), "")
            End If

            ' Filling the controls fires their TextChanged handlers, which set fDirty, so it is
            ' reset here after loading.
            fDirty = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Sub issSaveData()
        Dim row As DataRow
        Dim fNew As Boolean

        Try
            If dtBall.Rows.Count > 0 Then
                row = dtBall.Rows(0)
                fNew = False
            Else
                row = dtBall.NewRow
                fNew = True
            End If

            ' Text columns pass DBNull as the ez fallback and numeric ones pass 0, matching the
            ' defaults nz supplies on load.
            row("BowlerID") = Me.txtBowlerID.Text
            row("Manufacturer") = clsUtilities.ez(Me.txtManuf.Text, DBNull.Value)
            row("DateDrilled") = clsUtilities.ez(Me.txtDrilledDate.Text, DBNull.Value)
            row("Model") = clsUtilities.ez(Me.txtModel.Text, DBNull.Value)
            row("DrillerName") = clsUtilities.ez(Me.txtDriller.Text, DBNull.Value)
            row("Color") = clsUtilities.ez(Me.txtColor.Text, DBNull.Value)
            row("DrillingCost") = clsUtilities.ez(Me.txtDrillCost.Text, 0)
            row("FingerType") = clsUtilities.ez(Me.cboFinger.Text, DBNull.Value)
            ' For example, "$1,234.50" becomes "1234.50" before it is handed to ez.
            row("BallCost") = clsUtilities.ez(Me.txtBallPrice.Text.Replace("$", "").Replace(",", ""), 0)
            row("Weight") = clsUtilities.ez(Me.txtWeight.Text, 0)
            row("SerialNumber") = clsUtilities.ez(Me.txtSerial.Text, DBNull.Value)
            row("PurchasedAt") = clsUtilities.ez(Me.txtPurchased.Text, DBNull.Value)

            If fNew Then
                ' The row has to be in the table before Update so the adapter sees it as Added and
                ' runs InsertCommand; an existing edited row runs UpdateCommand instead.
                dtBall.Rows.Add(row)
            End If

            ' Update raises RowUpdated, and for an insert issGetAccessID fills BowlerBallID; the
            ' next line then reads it.
            daBall.Update(dtBall)
            Me.txtBallID.Text = row("BowlerBallID")
            ' Reached only when Update did not throw, so a failed save leaves fDirty True, which
            ' Closing checks.
            fDirty = False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Each call replaces both daBall and dtBall. The SELECT embeds the integer ID directly, and
    ''' the other commands map parameters to row columns by their source-column argument.
    ''' </summary>
    Public Sub issSetupDA(ByVal iBallID As Integer)
        Dim cmd As OleDb.OleDbCommand

        Try
            daBall = New OleDb.OleDbDataAdapter

            cmd = New OleDb.OleDbCommand("SELECT * FROM tblBowlerBalls WHERE BowlerBallID=" & iBallID, myApp.myCn)
            daBall.SelectCommand = cmd

            ' OleDb binds "?" placeholders by position, not by name, so these twelve parameters
            ' must stay in the same order as the column list.
            cmd = New OleDb.OleDbCommand("INSERT INTO tblBowlerBalls (BowlerID, manufacturer, DateDrilled, Model, DrillerName, Color, DrillingCost, FingerType, BallCost, Weight, SerialNumber, PurchasedAt) VALUES (?,?,?,?,?,?,?,?,?,?,?,?)", myApp.myCn)
            With cmd.Parameters
                .Add(New OleDb.OleDbParameter("@BowlerID", OleDb.OleDbType.Integer, 4, "BowlerID"))
                .Add(New OleDb.OleDbParameter("@Manufacturer", OleDb.OleDbType.Char, 50, "Manufacturer"))
                .Add(New OleDb.OleDbParameter("@DateDrilled", OleDb.OleDbType.Char, 25, "DateDrilled"))
                .Add(New OleDb.OleDbParameter("@Model", OleDb.OleDbType.Char, 50, "Model"))
                .Add(New OleDb.OleDbParameter("@DrillerName", OleDb.OleDbType.Char, 50, "DrillerName"))
                .Add(New OleDb.OleDbParameter("@Color", OleDb.OleDbType.Char, 50, "Color"))
                .Add(New OleDb.OleDbParameter("@DrillingCost", OleDb.OleDbType.Double, 8, "DrillingCost"))
                .Add(New OleDb.OleDbParameter("@FingerType", OleDb.OleDbType.Char, 50, "FingerType"))
                .Add(New OleDb.OleDbParameter("@BallCost", OleDb.OleDbType.Double, 8, "BallCost"))
                .Add(New OleDb.OleDbParameter("@Weight", OleDb.OleDbType.Double, 8, "Weight"))
                .Add(New OleDb.OleDbParameter("@SerialNumber", OleDb.OleDbType.Char, 50, "SerialNumber"))
                .Add(New OleDb.OleDbParameter("@PurchasedAt", OleDb.OleDbType.Char, 50, "PurchasedAt"))
            End With
            daBall.InsertCommand = cmd

            ' There are thirteen placeholders here; the key for the WHERE clause is the last one,
            ' so @BowlerBallID must be added last.
            cmd = New OleDb.OleDbCommand("UPDATE tblBowlerBalls SET BowlerID=?, manufacturer=?, DateDrilled=?, Model=?, DrillerName=?, Color=?, DrillingCost=?, FingerType=?, BallCost=?, Weight=?, SerialNumber=?, PurchasedAt =? WHERE BowlerBallID=?", myApp.myCn)
            With cmd.Parameters
                .Add(New OleDb.OleDbParameter("@BowlerID", OleDb.OleDbType.Integer, 4, "BowlerID"))
                .Add(New OleDb.OleDbParameter("@Manufacturer", OleDb.OleDbType.Char, 50, "Manufacturer"))
                .Add(New OleDb.OleDbParameter("@DateDrilled", OleDb.OleDbType.Char, 25, "DateDrilled"))
                .Add(New OleDb.OleDbParameter("@Model", OleDb.OleDbType.Char, 50, "Model"))
                .Add(New OleDb.OleDbParameter("@DrillerName", OleDb.OleDbType.Char, 50, "DrillerName"))
                .Add(New OleDb.OleDbParameter("@Color", OleDb.OleDbType.Char, 50, "Color"))
                .Add(New OleDb.OleDbParameter("@DrillingCost", OleDb.OleDbType.Double, 8, "DrillingCost"))
                .Add(New OleDb.OleDbParameter("@FingerType", OleDb.OleDbType.Char, 50, "FingerType"))
                .Add(New OleDb.OleDbParameter("@BallCost", OleDb.OleDbType.Double, 8, "BallCost"))
                .Add(New OleDb.OleDbParameter("@Weight", OleDb.OleDbType.Double, 8, "Weight"))
                .Add(New OleDb.OleDbParameter("@SerialNumber", OleDb.OleDbType.Char, 50, "SerialNumber"))
                .Add(New OleDb.OleDbParameter("@PurchasedAt", OleDb.OleDbType.Char, 50, "PurchasedAt"))
                .Add(New OleDb.OleDbParameter("@BowlerBallID", OleDb.OleDbType.Integer, 4, "BowlerBallID"))
            End With
            daBall.UpdateCommand = cmd

            cmd = New OleDb.OleDbCommand("DELETE FROM tblBowlerBalls WHERE BowlerBallID=?", myApp.myCn)
            With cmd.Parameters
                .Add(New OleDb.OleDbParameter("@BowlerBallID", OleDb.OleDbType.Integer, 4, "BowlerBallID"))
                ' Takes the key from the row's Original version, so the delete targets the row as
                ' it was loaded even if the key has since changed in memory.
                .Item("@BowlerBallID").SourceVersion = DataRowVersion.Original
            End With
            daBall.DeleteCommand = cmd

            ' The handler is attached to each newly built adapter, so it fires for every row that
            ' adapter saves.
            AddHandler daBall.RowUpdated, AddressOf issGetAccessID

            dtBall = New DataTable
            ' With no matching record, Fill still brings in the column schema but adds no rows,
            ' which lets issSaveData build a new row.
            daBall.Fill(dtBall)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Sub issGetAccessID(ByVal sender As System.Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs)
        Dim ID As Integer = 0
        Dim cmd As OleDb.OleDbCommand

        If e.StatementType = StatementType.Insert Then
            cmd = New OleDb.OleDbCommand("SELECT @@IDENTITY", myApp.myCn)
            ID = cmd.ExecuteScalar()
            e.Row(0) = ID
        End If
    End Sub

    ''' <summary>
    ''' Links each editable control to issFormDirty. The combo box uses SelectedValueChanged instead
    ''' of TextChanged. txtBowlerID and txtBallID are not watched, so changes to them never mark the
    ''' form dirty.
    ''' </summary>
    Public Sub issAddHandlers()
        AddHandler txtManuf.TextChanged, AddressOf issFormDirty
        AddHandler txtDrilledDate.TextChanged, AddressOf issFormDirty
        AddHandler txtModel.TextChanged, AddressOf issFormDirty
        AddHandler txtDriller.TextChanged, AddressOf issFormDirty
        AddHandler txtColor.TextChanged, AddressOf issFormDirty
        AddHandler txtDrillCost.TextChanged, AddressOf issFormDirty
        AddHandler cboFinger.SelectedValueChanged, AddressOf issFormDirty
        AddHandler txtBallPrice.TextChanged, AddressOf issFormDirty
        AddHandler txtWeight.TextChanged, AddressOf issFormDirty
        AddHandler txtSerial.TextChanged, AddressOf issFormDirty
        AddHandler txtPurchased.TextChanged, AddressOf issFormDirty
    End Sub

    Public Sub issFormDirty(ByVal sender As Object, ByVal e As EventArgs)
        fDirty = True
    End Sub

    ''' <summary>
    ''' A form with no unsaved edits closes without any prompt.
    ''' </summary>
    Private Sub frmBall_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If fDirty Then
            ' Answering No closes without saving; a save that does not complete keeps the form open.
            If MessageBox.Show("Save Changes?", "Save", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Call issSaveData()
                If fDirty Then e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing this way still goes through the save prompt in frmBall_Closing.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the whole form with a diagonal AliceBlue-to-CornflowerBlue gradient and outlines it.
    ''' The brush is sized to DisplayRectangle while the rectangle uses the form's outer Width and
    ''' Height.
    ''' </summary>
    Private Sub frmBall_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim oPen As New Pen(Color.CornflowerBlue, 1)
        Dim oBrush As System.Drawing.Drawing2D.LinearGradientBrush
        Dim rectShape As New System.Drawing.Rectangle(0, 0, Me.Width, Me.Height)

        With e.Graphics
            oBrush = New System.Drawing.Drawing2D.LinearGradientBrush(Me.DisplayRectangle, Color.AliceBlue, Color.CornflowerBlue, System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            .FillRectangle(oBrush, rectShape)
            .DrawRectangle(oPen, rectShape)
        End With
        ' The brush and pen are created on every paint, so they are disposed here each time to
        ' free their drawing handles.
        oBrush.Dispose()
        oPen.Dispose()
    End Sub
End Class
