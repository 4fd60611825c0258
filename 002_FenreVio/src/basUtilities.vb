Option Strict Off
Option Explicit On

Imports System.Reflection
Imports System.Data
Imports System.IO

Module clsUtilities
    ''' <summary>
    ''' Walks backwards from the last character, prepending each one until a backslash is met, so
    ''' "C:\dir\file.txt" gives "file.txt". A path without a backslash comes back whole, and an
    ''' empty path returns "".
    ''' </summary>
    Public Function issGetFileFromPath(ByVal sPath As String) As String
        Try
            Dim i As Integer
            Dim iStart As Integer = sPath.Length
            Dim sStr As String = ""
            i = 0

            If iStart > 0 Then
                i = iStart - 1
                Do While i >= 0
                    If sPath.Substring(i, 1) = "\" Then
                        Exit Do
                    Else
                        sStr = sPath.Substring(i, 1) & sStr
                    End If
                    i -= 1
                Loop

                Return sStr
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return ""
    End Function
    Public Sub issNumericInput(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            Select Case e.KeyChar
                Case Chr(CInt(48)) To Chr(CInt(57))
                Case "Q"c
            End Select
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A zero divisor returns 0.0 instead of Infinity or NaN, so (5, 0) gives 0.0.
    ''' </summary>
    Public Function issSafeDivide(ByVal dx As Double, ByVal dy As Double) As Double
        Try
            If dy <> 0 Then
                Return CType(dx / dy, Double)
            Else
                Return 0.0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Searches only the direct children of oParent, not nested containers, and matches names
    ''' case-insensitively; it returns the first match, or Nothing if none matches.
    ''' </summary>
    Public Function issGetControlByName(ByVal sName As String, ByVal oParent As Control) As Control
        Try
            Dim c As Control
            For Each c In oParent.Controls
                If c.Name.ToUpper = sName.ToUpper Then Return c
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' DBNull or Nothing returns sIfIsNull. Otherwise vData is converted to String, which Option
    ''' Strict Off allows implicitly, and a failed conversion also returns sIfIsNull.
    ''' </summary>
    Public Function nz(ByVal vData As Object, Optional ByVal sIfIsNull As String = "0") As String
        Try
            If IsDBNull(vData) Or IsNothing(vData) Then Return sIfIsNull
            Return vData
        Catch ex As Exception
            Return sIfIsNull
        End Try
    End Function

    ''' <summary>
    ''' An empty ToString returns sIfIsEmpty, and so does Nothing, whose ToString throws into the
    ''' Catch; any other value comes back unchanged, not converted to text.
    ''' </summary>
    Public Function ez(ByVal vData As Object, Optional ByVal sIfIsEmpty As Object = "0") As Object
        Try
            If vData.ToString = "" Then Return sIfIsEmpty
            Return vData
        Catch ex As Exception
            Return sIfIsEmpty
        End Try
    End Function

    ''' <summary>
    ''' Filters dt with DataTable.Select, using sWhere as the filter expression and sOrder as the
    ''' sort. It returns sField from the first row, or Nothing when no row matches, and rethrows
    ''' errors to the caller.
    ''' </summary>
    Public Function issDlookup(ByVal sField As String, ByVal sWhere As String, ByVal sOrder As String, ByVal dt As DataTable) As Object
        Try
            Dim c As DataRow() = dt.Select(sWhere, sOrder)
            If c.GetUpperBound(0) >= 0 Then
                Return c(0).Item(sField)
            End If
        Catch ex As Exception
            Throw ex
        End Try
        Return Nothing
    End Function
    Public Function issDlookup(ByVal sTable As String, ByVal sFieldExpr As String, ByVal sWhere As String, ByVal mycn As OleDb.OleDbConnection) As Object
        ' The arguments are SQL fragments: the first column of the first row is returned, or
        ' Nothing when no row matches. A connection the caller had open stays open.
        Dim bLeaveOpen As Boolean = (mycn.State = ConnectionState.Open)
        ' Open runs outside the Try, so a failed Open propagates without reaching the Close in
        ' Finally.
        If Not bLeaveOpen Then mycn.Open()
        Try
            Dim cmd As New OleDb.OleDbCommand("SELECT " & sFieldExpr & " FROM " & sTable & " WHERE " & sWhere, mycn)
            Return cmd.ExecuteScalar()
        Finally
            If Not bLeaveOpen Then mycn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Starts iexplore with the address wrapped in double quotes (Chr(34)) so an address containing
    ''' spaces stays one argument; a failed start shows its message.
    ''' </summary>
    Public Sub issLaunchWebPage(ByVal sPage As String)
        Try
            Dim oProc As New Process
            oProc.StartInfo.FileName = "iexplore"
            oProc.StartInfo.Arguments = Chr(34) & sPage & Chr(34)
            oProc.Start()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ' Shows sMsg with a "Don't show this message again" box, checked as fDontShow comes in;
    ' fDontShow returns the box's state when the message is closed.
    Public Sub issMsgBox(ByVal sMsg As String, ByVal sTitle As String, ByRef fDontShow As Boolean)
        Dim frm As New Form
        Dim lbl As New Label
        Dim chk As New CheckBox
        Dim btn As New Button
        lbl.Text = sMsg
        lbl.Location = New Point(12, 12)
        ' The label height comes from word-wrapping the text at 460 pixels wide plus 4, so a long
        ' message grows the dialog downward instead of being cut off.
        lbl.Size = New Size(466, TextRenderer.MeasureText(sMsg, lbl.Font, New Size(460, 0), TextFormatFlags.WordBreak).Height + 4)
        chk.Text = "Don't show this message again"
        chk.AutoSize = True
        chk.Checked = fDontShow
        btn.Text = "OK"
        btn.DialogResult = DialogResult.OK
        frm.Text = sTitle
        frm.FormBorderStyle = FormBorderStyle.FixedDialog
        frm.MinimizeBox = False
        frm.MaximizeBox = False
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.Controls.AddRange(New Control() {lbl, chk, btn})
        frm.AcceptButton = btn
        ' Placement runs after the label is sized: the checkbox and OK button share a row 16
        ' pixels below it, and the client area ends 12 pixels below the button.
        Dim iTop As Integer = lbl.Bottom + 16
        chk.Location = New Point(12, iTop)
        btn.Location = New Point(400, iTop)
        frm.ClientSize = New Size(490, btn.Bottom + 12)
        ' ShowDialog blocks until the form closes, through OK, Enter (the AcceptButton) or the
        ' close box; the checkbox state is read in each case before Dispose.
        frm.ShowDialog()
        fDontShow = chk.Checked
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' Clears the combo box, then adds a blank first entry followed by the 50 two-letter U.S. state
    ''' codes in the order listed.
    ''' </summary>
    Public Sub issLoadStates(ByVal dlList As ComboBox)
        dlList.Items.Clear()
        dlList.Items.Add("")
        dlList.Items.Add("AL")
        dlList.Items.Add("AK")
        dlList.Items.Add("AZ")
        dlList.Items.Add("AR")
        dlList.Items.Add("CA")
        dlList.Items.Add("CO")
        dlList.Items.Add("CT")
        dlList.Items.Add("DE")
        dlList.Items.Add("FL")
        dlList.Items.Add("GA")
        dlList.Items.Add("HI")
        dlList.Items.Add("ID")
        dlList.Items.Add("IL")
        dlList.Items.Add("IN")
        dlList.Items.Add("IA")
        dlList.Items.Add("KS")
        dlList.Items.Add("KY")
        dlList.Items.Add("LA")
        dlList.Items.Add("ME")
        dlList.Items.Add("MD")
        dlList.Items.Add("MA")
        dlList.Items.Add("MI")
        dlList.Items.Add("MN")
        dlList.Items.Add("MS")
        dlList.Items.Add("MO")
        dlList.Items.Add("MT")
        dlList.Items.Add("NE")
        dlList.Items.Add("NV")
        dlList.Items.Add("NH")
        dlList.Items.Add("NJ")
        dlList.Items.Add("NM")
        dlList.Items.Add("NY")
        dlList.Items.Add("NC")
        dlList.Items.Add("ND")
        dlList.Items.Add("OH")
        dlList.Items.Add("OK")
        dlList.Items.Add("OR")
        dlList.Items.Add("PA")
        dlList.Items.Add("RI")
        dlList.Items.Add("SC")
        dlList.Items.Add("SD")
        dlList.Items.Add("TN")
        dlList.Items.Add("TX")
        dlList.Items.Add("UT")
        dlList.Items.Add("VT")
        dlList.Items.Add("VA")
        dlList.Items.Add("WA")
        dlList.Items.Add("WV")
        dlList.Items.Add("WI")
        dlList.Items.Add("WY")
    End Sub
    ''' <summary>
    ''' Rebuilds the text from its stripped form: 1-3 characters give "(555)", 4-6 give "(555) 12",
    ''' and 7 or more give "(555) 123-4567". The caret lands just after the last digit, and an empty
    ''' box is left unchanged.
    ''' </summary>
    Public Sub issApplyPhoneMask(ByVal txt As TextBox)

        Dim sStr As String = issCleanPhoneMask(txt.Text)
        Dim iLen As Integer = Len(sStr)

        Select Case iLen
            Case 1 To 3
                txt.Text = "(" & sStr & ")"
                txt.SelectionStart = Len(sStr) + 1

            Case 4 To 6
                txt.Text = "(" & Left(sStr, 3) & ") " & Mid(sStr, 4)
                txt.SelectionStart = Len(sStr) + 3

            Case Is > 6
                txt.Text = "(" & Left(sStr, 3) & ") " & Mid(sStr, 4, 3) & "-" & Mid(sStr, 7)
                txt.SelectionStart = Len(sStr) + 4
        End Select

    End Sub
    ''' <summary>
    ''' Removes only parentheses, spaces and dashes; letters, dots and other characters remain and
    ''' count toward the length issApplyPhoneMask uses.
    ''' </summary>
    Public Function issCleanPhoneMask(ByVal sStr As String) As String
        sStr = Replace(sStr, "(", "")
        sStr = Replace(sStr, ")", "")
        sStr = Replace(sStr, " ", "")
        sStr = Replace(sStr, "-", "")
        Return sStr
    End Function
    ''' <summary>
    ''' Takes the folder of the executing assembly's first module and ensures a trailing backslash,
    ''' so callers can append a file name directly.
    ''' </summary>
    Public Function issGetAppPath() As String
        Dim sPath As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetModules()(0).FullyQualifiedName)
        If Right(sPath, 1) <> "\" Then sPath &= "\"
        Return sPath
    End Function
End Module
