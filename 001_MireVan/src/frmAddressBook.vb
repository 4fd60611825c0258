' Shows one of two address books in a list view: people from tblBowlers or centers from tblHouses,
' limited to rows whose Addressbook flag is -1. The combo box index is the shared switch. Index 0
' picks the bowler table and dialog, index 1 picks the center table and dialog, and every load,
' add, change and delete branches on it. Adding or changing opens a modal dialog and then reloads
' the list, while removing clears the flag and reloads. The search and the HTML report both read
' the list view itself, so they work on whatever was last loaded.
Imports System.Data.OleDb
Imports XPCommonControls.CMnuItem
Imports System.IO

Public Class frmAddressBook

    Public Sub New()
        InitializeComponent()
        issLoadBookTypes()
    End Sub

    ''' <summary>
    ''' Called from the constructor before the form loads, so both entries exist when the Load
    ''' handler sets index 0. The order of the two Add calls fixes the index values that every
    ''' Select Case on this form relies on.
    ''' </summary>
    Public Sub issLoadBookTypes()
        Try
            Me.cboAddressStyle.Items.Clear()
            Me.cboAddressStyle.Items.Add("Personal - ie: Family/Friends/etc.")
            Me.cboAddressStyle.Items.Add("Bowling Centers")
        Catch MyEx As Exception
            MessageBox.Show(MyEx.ToString)
        End Try
    End Sub

    Public Sub issLoadAddresses()
        'loads the addresses depending on what type of address book is selected
        Try

            Dim cmd As OleDbDataAdapter
            Dim MyDt As New DataTable
            ' Both queries return eight columns in the same order, id first and name second, so
            ' the loop below can read either table by position alone.
            Select Case cboAddressStyle.SelectedIndex

                Case 0 'personal
                    cmd = New OleDbDataAdapter("SELECT BowlerID, BowlerName, Phone, Email, Address, City, State, Zip FROM tblBowlers WHERE Addressbook=-1", myApp.myCn)

                Case 1 'bowling center
                    cmd = New OleDbDataAdapter("SELECT HouseID, HouseName, Phone, WebPage, Address, City, State, Zip FROM tblHouses WHERE Addressbook=-1", myApp.myCn)
            End Select

            ' Fill opens the shared connection itself when it is closed and leaves it closed
            ' afterwards, so no explicit open is needed here, unlike the updates further down.
            cmd.Fill(MyDt)
            Dim row As DataRow
            Dim MyItem As ListViewItem
            Me.ListView1.Items.Clear()
            ' Each row becomes one item with the name as its text, the id kept in Tag, and columns
            ' 2 to 7 added as six subitems. That gives seven cells per item. The change and delete
            ' buttons read the id back from Tag.
            For Each row In MyDt.Rows
                MyItem = Me.ListView1.Items.Add(row(1))
                '0=bowlerid/houseid
                MyItem.Tag = row(0)
                MyItem.SubItems.Add(clsUtilities.nz(row(2), "-"))
                MyItem.SubItems.Add(clsUtilities.nz(row(3), "-"))
                MyItem.SubItems.Add(clsUtilities.nz(row(4), "-"))
                MyItem.SubItems.Add(clsUtilities.nz(row(5), "-"))
                MyItem.SubItems.Add(clsUtilities.nz(row(6), "-"))
                MyItem.SubItems.Add(clsUtilities.nz(row(7), "-"))
            Next

            cmd.Dispose()
            MyDt.Dispose()

        Catch MyEX As Exception
            MessageBox.Show(MyEX.ToString)
        End Try
    End Sub

    Private Sub cboAddressStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This also fires when Load sets index 0, which is how the first list gets filled.
    ''' </summary>
    Private Sub cboAddressStyle_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAddressStyle.SelectedValueChanged
        issLoadAddresses()
    End Sub

    Private Sub btnAddCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCard.Click

        Select Case cboAddressStyle.SelectedIndex

            Case 0 'personal

                Dim dlg As New frmNewBowler
                ' Passes 0 in place of an id, where the change button passes the selected item's
                ' Tag.
                dlg.issLoadData(0, 2) '2=fAddressBook
                dlg.ShowDialog()
                issLoadAddresses()

            Case 1 'facility

                Dim dlg As New frmCenter
                dlg.issLoadData(0)
                dlg.fAddressBook = True ' this adds to the bowling center address book
                dlg.ShowDialog()
                issLoadAddresses()

        End Select


    End Sub

    Private Sub btnDeleteCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteCard.Click

        ' Only the first selected item is acted on, and nothing happens when nothing is selected.
        If Me.ListView1.SelectedItems.Count = 0 Then Exit Sub
        Select Case cboAddressStyle.SelectedIndex

            Case 0 'personal

                ' Removing a card only sets AddressBook to 0. The row stays in the table but no
                ' longer passes the -1 filter in issLoadAddresses.
                Dim cmd As New OleDbCommand("UPDATE tblBowlers SET AddressBook=0 WHERE BowlerID=?", myApp.myCn)
                ' OLE DB binds ? parameters by position, so the name given here does not matter.
                cmd.Parameters.AddWithValue("?", Me.ListView1.SelectedItems(0).Tag)
                ' The command shares the application connection, so it is opened just for the
                ' execute and closed again before the reload, which does its own open and close.
                myApp.OpenMycn()
                cmd.ExecuteNonQuery()
                myApp.CloseMyCn()
                issLoadAddresses()

            Case 1 'facility

                Dim cmd As New OleDbCommand("UPDATE tblHouses SET AddressBook=0 WHERE HouseID=?", myApp.myCn)
                cmd.Parameters.AddWithValue("?", Me.ListView1.SelectedItems(0).Tag)
                myApp.OpenMycn()
                cmd.ExecuteNonQuery()
                myApp.CloseMyCn()
                issLoadAddresses()

        End Select

    End Sub

    Private Sub btnChangeCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeCard.Click

        If Me.ListView1.SelectedItems.Count = 0 Then Exit Sub
        Select Case cboAddressStyle.SelectedIndex

            Case 0 'personal

                Dim dlg As New frmNewBowler
                ' Tag holds the id stored at load time as an object, and CInt turns it back into
                ' the integer the dialog takes.
                dlg.issLoadData(CInt(Me.ListView1.SelectedItems(0).Tag), 2) '2=fAddressBook
                dlg.ShowDialog()
                issLoadAddresses()

            Case 1 'facility

                Dim dlg As New frmCenter
                dlg.issLoadData(CInt(Me.ListView1.SelectedItems(0).Tag))
                dlg.fAddressBook = True ' this adds to the bowling center address book
                dlg.ShowDialog()
                issLoadAddresses()

        End Select

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        'this searches for a particlualar address in the specified address style 
        'that was selected from the comboobx
        Me.ListView1.SelectedItems.Clear()
        ' Matching upper-cases both sides, so it ignores case, and it looks only at the item text,
        ' which is the name. It stops at the first hit, so later matching items are never
        ' selected.
        For Each lst As ListViewItem In Me.ListView1.Items
            'if addresscard name contains searchtext then select it
            If lst.Text.ToUpper.IndexOf(Me.txtSearch.Text.ToUpper) >= 0 Then
                lst.Selected = True 'select it
                MessageBox.Show("Record Found", "Found", MessageBoxButtons.OK, MessageBoxIcon.Information) : Return
            End If
        Next
        'if not found warn them
        MessageBox.Show("Record not found!", "NOT FOUND", MessageBoxButtons.OK, MessageBoxIcon.Stop)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmAddressBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'load em up, default is personal
        Me.cboAddressStyle.SelectedIndex = 0

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        'this is for the view/html button
        issPrintAddressBook()
    End Sub
    Public Sub issPrintAddressBook()

        Try


            Dim MyStr As String = Me.cboAddressStyle.Text & " Address Book"
            ' The report goes to Report.HTM in the startup folder. This StreamWriter constructor
            ' replaces any earlier report on each run.
            Dim sw As New StreamWriter((Application.StartupPath & "\Report.HTM"))
            With sw
                'Write generic headers for the report
                .WriteLine("<html>")
                .WriteLine("<head>")
                .WriteLine("<meta http-equiv= Content-Type  content= text/html; charset=iso-8859-1 >")
                .WriteLine("<meta name= Author  content= Jordan Avery >")
                .WriteLine("<meta name= GENERATOR  content= Mirevan 2008 [Sam Whitfield] Reports >")
                .WriteLine("<title>Mirevan 2008 Address Book</title>")
                .WriteLine("</head>")
                .WriteLine("<body text=#000000 bgcolor=#FFFFFF link=#0000FF vlink=#0000FF alink=#0000FF>")
                ' The title comes from the combo box text, so it names whichever book is showing,
                ' for example "Bowling Centers Address Book".
                .WriteLine("<center><b><font size=+2 color= #000000 >" + MyStr + "</font></b></center>")
                .WriteLine("<center><table border= 0 cellspacing= 25 >")
                .WriteLine()
                .WriteLine("<BODY>")
                .WriteLine()
                .WriteLine("<HR>")
                .WriteLine()
                ' Now() is written out in the current culture's date and time format.
                .WriteLine("<PRE><TT>Run Date:" & Now() & "</TT></PRE>")
                .WriteLine()
                .WriteLine("<P>")
                .WriteLine("<P><TABLE BORDER=1>")

                'Write out the headers
                .Write("<TR>")
                Dim col As ColumnHeader
                ' Header cells come from the list view's columns, so the report layout follows the
                ' columns set up on the form.
                For Each col In ListView1.Columns
                    .Write("<TH ALIGN=LEFT>")
                    .Write(col.Text + "  ")
                    .Write("</TH>")
                Next
                .WriteLine("</TR>")


                Dim SelItem As ListViewItem

                For Each SelItem In ListView1.Items
                    .Write("<TR>")
                    For Each col In ListView1.Columns
                        .Write("<TD><TT>")
                        ' SubItems(0) is the item text itself, so col.Index lines each cell up
                        ' with its header. This needs every item to have at least as many cells as
                        ' the list has columns, and issLoadAddresses gives seven.
                        .Write(SelItem.SubItems.Item(col.Index).Text + "  ")
                        .Write("</TT></TD>")
                    Next
                    .WriteLine("</TR>")
                Next


                .WriteLine("</TABLE>")

                .WriteLine("<p></p><br><center><font size=-2>This Report Was Processed by Mirevan Software. Copyrighted")
                .WriteLine("<br>For More Information Visit <a href= http://www.productsite.example >Mirevan</a></font></center>")
            End With

            ' Closing before the launch flushes the writer, so the file is complete when it opens.
            sw.Close()
            clsUtilities.issLaunchWebPage((Application.StartupPath & "\Report.HTM"))
        Catch MyEX As Exception
            MessageBox.Show(MyEX.ToString)
        End Try

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint


    End Sub

    Private Sub frmAddressBook_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        'just add a little gradient background 
        Dim objGraphics As Graphics = e.Graphics
        Dim objPen As New Pen(Color.CornflowerBlue, 1) 'the initial border pen 
        ' The filled rectangle spans the form's outer Width and Height, while the gradient is laid
        ' out over DisplayRectangle, so the colour run follows the client area.
        Dim objRectangle As New Rectangle(0, 0, Me.Width, Me.Height) 'the rectangle to draw 
        Dim myLinearGradientBrush As New Drawing2D.LinearGradientBrush(Me.DisplayRectangle, Color.AliceBlue, Color.CornflowerBlue, Drawing2D.LinearGradientMode.ForwardDiagonal) 'colors and direction
        'fill the button face 
        objGraphics.FillRectangle(myLinearGradientBrush, objRectangle)

        'draw the border 
        objGraphics.DrawRectangle(objPen, objRectangle)
        ' The pen and brush are created on every paint and disposed here. e.Graphics belongs to
        ' the paint event and is left alone.
        myLinearGradientBrush.Dispose()
        objPen.Dispose()

    End Sub
End Class
