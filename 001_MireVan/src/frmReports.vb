' Edits and runs saved report definitions over the practice, league and tournament records joined
' to tblBowlers. Four OleDb adapters read a report's header row, chosen fields, where conditions
' and sorts into the shared DataSet myDs. The check boxes, field list and criteria list edit rows
' there, and issSaveReport writes them back through each adapter's insert, update and delete
' commands. Edits set fRunReport; a background thread polls that flag and answers by running
' issBuildResultData on the form's thread, which builds one SELECT per checked session type into a
' single DataTable, fills computed stat columns from tblGames and lists the rows in lstResults.
' fCompProc is raised while code itself changes controls, so the change handlers neither edit myDs
' nor request a run, and issGenerateHTML turns the shown results into a web page.
Imports System.Data.OleDb
Imports System.Threading

Public Class frmReports
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    ''' <summary>
    ''' Each adapter is rebuilt for one ReportID by its issSetup method, and its select command is
    ''' fixed to that ID, so loading another report needs a new set.
    ''' </summary>
    Private daReport As OleDbDataAdapter
    Private daFields As OleDbDataAdapter
    Private daSelects As OleDbDataAdapter
    Private daSorts As OleDbDataAdapter
    ''' <summary>
    ''' Holds the DataSet tables tblReports, tblReportFields, tblReportSelects and tblReportSorts
    ''' for the loaded report. issSetupDataSet replaces it on each load, so unsaved edits to the
    ''' previous report are dropped.
    ''' </summary>
    Private myDs As DataSet
    ''' <summary>
    ''' Runs issThreadCheck from Load until frmReports_Closing aborts it.
    ''' </summary>
    Private tReportGen As Thread
    ''' <summary>
    ''' Request flag: handlers set it after an edit, and issThreadCheck clears it before each
    ''' results build, so several edits within one poll interval give one build.
    ''' </summary>
    Private fRunReport As Boolean
    ''' <summary>
    ''' True while code fills or loads controls; the ItemCheck, CheckedChanged and
    ''' SelectedValueChanged handlers then skip their work, and issBuildResultData does nothing.
    ''' </summary>
    Private fCompProc As Boolean = False
#End Region

    ''' <summary>
    ''' The field catalogue is loaded here, before Load, because issLoadReport matches a report's
    ''' saved fields against the items of lstReportFields and needs them present.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'load the available report fields
        issBuildFieldsList()
    End Sub

    ''' <summary>
    ''' Load order is report list, then poll thread, then a first issLoadReport. myDs is still
    ''' Nothing on a first load, so report 0 is loaded; the rest of the form treats ID 0 as no
    ''' report, since issBuildResultData and txtReportID_TextChanged both test for it.
    ''' </summary>
    Private Sub frmReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'turn on flags
        fCompProc = True

        'init flags
        fRunReport = False

        'load the reports on the left
        issLoadReports()

        'start the report generator thread
        tReportGen = New Thread(AddressOf issThreadCheck)
        ' The thread acts only once fRunReport is set, so starting it before the first load does
        ' not build results early.
        tReportGen.Start()

        'check for report load
        If myDs Is Nothing Then issLoadReport(0)

        'turn off flags
        fCompProc = False
    End Sub

    ''' <summary>
    ''' The adapters must exist before the Fill calls, and each Fill uses its adapter's select
    ''' command fixed to iID. A fresh DataSet per call means pending rows of the previous report are
    ''' discarded. An exception at any step shows its text and stops the remaining steps.
    ''' </summary>
    Public Sub issSetupDataSet(ByVal iID As Integer)
        Try
            'setups up all the data adapters and dataset for desired report
            issSetupReportsDA(iID)
            issSetupFieldsDA(iID)
            issSetupSelectsDa(iID)
            issSetupSortsDa(iID)

            myDs = New DataSet()
            daReport.Fill(myDs, "tblReports")
            daFields.Fill(myDs, "tblReportFields")
            ' The DataSet table is named tblReportSelects although the SQL reads
            ' tblReportSelections; every other method uses the DataSet name.
            daSelects.Fill(myDs, "tblReportSelects")
            daSorts.Fill(myDs, "tblReportSorts")
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Sub issSetupReportsDA(ByVal iiD As Integer)
        Try
            daReport = New OleDbDataAdapter()

            'setup the select command
            Dim oSELECT As New OleDbCommand("SELECT * FROM tblReports WHERE ReportID=" & iiD, myApp.myCn)
            daReport.SelectCommand = oSELECT

            'setup the insert command
            Dim oIns As New OleDbCommand("INSERT INTO tblReports (ReportName, Description, DisplayName, Practice, League, Tournament) VALUES (?,?,?,?,?,?)", myApp.myCn)
            With oIns.Parameters
                .Add(New OleDbParameter("@ReportName", OleDbType.Char, 50, "ReportName"))
                .Add(New OleDbParameter("@Description", OleDbType.Char, 50, "Description"))
                .Add(New OleDbParameter("@DisplayName", OleDbType.Char, 50, "DisplayName"))
                .Add(New OleDbParameter("@Practice", OleDbType.Boolean, 1, "Practice"))
                .Add(New OleDbParameter("@League", OleDbType.Boolean, 1, "League"))
                .Add(New OleDbParameter("@Tournament", OleDbType.Boolean, 1, "Tournament"))
            End With
            daReport.InsertCommand = oIns

            'setup the update
            Dim oUpd As New OleDbCommand("UPDATE tblReports SET ReportName=?, Description=?, DisplayName=?, Practice=?, League=?, Tournament =? WHERE ReportID=?", myApp.myCn)
            With oUpd.Parameters
                .Add(New OleDbParameter("@ReportName", OleDbType.Char, 50, "ReportName"))
                .Add(New OleDbParameter("@Description", OleDbType.Char, 50, "Description"))
                .Add(New OleDbParameter("@DisplayName", OleDbType.Char, 50, "DisplayName"))
                .Add(New OleDbParameter("@Practice", OleDbType.Boolean, 1, "Practice"))
                .Add(New OleDbParameter("@League", OleDbType.Boolean, 1, "League"))
                .Add(New OleDbParameter("@Tournament", OleDbType.Boolean, 1, "Tournament"))
                ' The key is added last because the WHERE clause holds the last ? of the update.
                .Add(New OleDbParameter("@ReportID", OleDbType.Integer, 4, "ReportID"))
            End With
            daReport.UpdateCommand = oUpd

            'setup delete
            Dim oDel As New System.Data.OleDb.OleDbCommand("DELETE FROM tblReports WHERE ReportID=?", myApp.myCn)
            With oDel.Parameters
                .Add(New OleDbParameter("@ReportID", OleDbType.Integer, 4, "ReportID"))
                ' A deleted row has no current values, so the key for DELETE is read from the
                ' Original version; the update commands use the default Current version.
                .Item("@ReportID").SourceVersion = DataRowVersion.Original
            End With
            daReport.DeleteCommand = oDel

            ' After every inserted row, issGetAccessID copies the new autonumber into the DataRow,
            ' so later updates and deletes of that row target it.
            AddHandler daReport.RowUpdated, New OleDbRowUpdatedEventHandler(AddressOf issGetAccessID)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same command pattern for the chosen-field rows, keyed by ReportFieldID; ReportID is written
    ''' from the row, so each field row carries the report it belongs to.
    ''' </summary>
    Public Sub issSetupFieldsDA(ByVal iid As Integer)
        Try
            daFields = New OleDbDataAdapter()

            ' SELECT * decides this DataTable's column order; issGetAccessID writes a new key into
            ' column 0, so the key column has to come first.
            Dim oSEL As New OleDbCommand("SELECT * FROM tblReportFields WHERE ReportID=" & iid, myApp.myCn)
            daFields.SelectCommand = oSEL

            'setup the insert command
            Dim oIns As New OleDbCommand("INSERT INTO tblReportFields (ReportID, FieldName, DisplayName) VALUES (?,?,?)", myApp.myCn)
            With oIns.Parameters
                .Add(New OleDbParameter("@ReportID", OleDbType.Integer, 4, "ReportID"))
                .Add(New OleDbParameter("@FieldName", OleDbType.Char, 50, "FieldName"))
                .Add(New OleDbParameter("@DisplayName", OleDbType.Char, 50, "DisplayName"))
            End With
            daFields.InsertCommand = oIns

            'setup the update
            Dim oUpd As New OleDbCommand("UPDATE tblReportFields SET ReportID=?, FieldName=?, DisplayName=? WHERE ReportFieldID=?", myApp.myCn)
            With oUpd.Parameters
                .Add(New OleDbParameter("@ReportID", OleDbType.Integer, 4, "ReportID"))
                .Add(New OleDbParameter("@FieldName", OleDbType.Char, 50, "FieldName"))
                .Add(New OleDbParameter("@DisplayName", OleDbType.Char, 50, "DisplayName"))
                .Add(New OleDbParameter("@ReportFieldID", OleDbType.Integer, 4, "ReportFieldID"))
            End With
            daFields.UpdateCommand = oUpd

            'setup delete
            Dim oDel As New System.Data.OleDb.OleDbCommand("DELETE FROM tblReportFields WHERE ReportFieldID=?", myApp.myCn)
            With oDel.Parameters
                .Add(New OleDbParameter("@ReportFieldID", OleDbType.Integer, 4, "ReportFieldID"))
                .Item("@ReportFieldID").SourceVersion = DataRowVersion.Original
            End With
            daFields.DeleteCommand = oDel

            AddHandler daFields.RowUpdated, New OleDbRowUpdatedEventHandler(AddressOf issGetAccessID)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for where-condition rows (FieldName, Operator and an already quoted
    ''' FieldValue), keyed by ReportSelectionID.
    ''' </summary>
    Public Sub issSetupSelectsDa(ByVal iid As Integer)
        Try
            daSelects = New OleDbDataAdapter()

            Dim oSEL As New OleDbCommand("SELECT * FROM tblReportSelections WHERE ReportID=" & iid, myApp.myCn)
            daSelects.SelectCommand = oSEL

            'setup the insert command
            Dim oIns As New OleDbCommand("INSERT INTO tblReportSelections (ReportID, FieldName, Operator, FieldValue) VALUES (?,?,?,?)", myApp.myCn)
            With oIns.Parameters
                .Add(New OleDbParameter("@ReportID", OleDbType.Integer, 4, "ReportID"))
                .Add(New OleDbParameter("@FieldName", OleDbType.Char, 50, "FieldName"))
                .Add(New OleDbParameter("@Operator", OleDbType.Char, 50, "Operator"))
                .Add(New OleDbParameter("@FieldValue", OleDbType.Char, 50, "FieldValue"))
            End With
            daSelects.InsertCommand = oIns

            'setup the update
            Dim oUpd As New OleDbCommand("UPDATE tblReportSelections SET ReportID=?, FieldName=?, Operator=?, Fieldvalue=? WHERE ReportSelectionID=?", myApp.myCn)
            With oUpd.Parameters
                .Add(New OleDbParameter("@ReportID", OleDbType.Integer, 4, "ReportID"))
                .Add(New OleDbParameter("@FieldName", OleDbType.Char, 50, "FieldName"))
                .Add(New OleDbParameter("@Operator", OleDbType.Char, 50, "Operator"))
                .Add(New OleDbParameter("@FieldValue", OleDbType.Char, 50, "FieldValue"))
                .Add(New OleDbParameter("@ReportSelectionID", OleDbType.Integer, 4, "ReportSelectionID"))
            End With
            daSelects.UpdateCommand = oUpd

            'setup delete
            Dim oDel As New System.Data.OleDb.OleDbCommand("DELETE FROM tblReportSelections WHERE ReportSelectionID=?", myApp.myCn)
            With oDel.Parameters
                .Add(New OleDbParameter("@ReportSelectionID", OleDbType.Integer, 4, "ReportSelectionID"))
                .Item("@ReportSelectionID").SourceVersion = DataRowVersion.Original
            End With
            daSelects.DeleteCommand = oDel

            AddHandler daSelects.RowUpdated, New OleDbRowUpdatedEventHandler(AddressOf issGetAccessID)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for sort rows keyed by ReportSortID, with SortType as a Boolean. No handler in
    ''' this form adds or edits sort rows, yet they are filled and saved with the rest.
    ''' </summary>
    Public Sub issSetupSortsDa(ByVal iid As Integer)
        Try
            daSorts = New OleDbDataAdapter()

            'setup the select command
            Dim oSEL As New OleDbCommand("SELECT * FROM tblReportSorts WHERE ReportID=" & iid, myApp.myCn)
            daSorts.SelectCommand = oSEL

            'setup the insert command
            Dim oIns As New OleDbCommand("INSERT INTO tblReportSorts (ReportID, FieldName, SortType) VALUES (?,?,?)", myApp.myCn)
            With oIns.Parameters
                .Add(New OleDbParameter("@ReportID", OleDbType.Integer, 4, "ReportID"))
                .Add(New OleDbParameter("@FieldName", OleDbType.Char, 50, "FieldName"))
                .Add(New OleDbParameter("@SortType", OleDbType.Boolean, 1, "SortType"))
            End With
            daSorts.InsertCommand = oIns

            'setup the update
            Dim oUpd As New OleDbCommand("UPDATE tblReportSorts SET ReportID=?, FieldName=?, SortType=? WHERE ReportSortID=?", myApp.myCn)
            With oUpd.Parameters
                .Add(New OleDbParameter("@ReportID", OleDbType.Integer, 4, "ReportID"))
                .Add(New OleDbParameter("@FieldName", OleDbType.Char, 50, "FieldName"))
                .Add(New OleDbParameter("@SortType", OleDbType.Boolean, 1, "SortType"))
                .Add(New OleDbParameter("@ReportSortID", OleDbType.Integer, 4, "ReportSortID"))
            End With
            daSorts.UpdateCommand = oUpd

            'setup the delete
            Dim oDel As New System.Data.OleDb.OleDbCommand("DELETE FROM tblReportSorts WHERE ReportSortID=?", myApp.myCn)
            With oDel.Parameters
                .Add(New OleDbParameter("@ReportSortID", OleDbType.Integer, 4, "ReportSortID"))
                .Item("@ReportSortID").SourceVersion = DataRowVersion.Original
            End With
            daSorts.DeleteCommand = oDel

            AddHandler daSorts.RowUpdated, New OleDbRowUpdatedEventHandler(AddressOf issGetAccessID)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Public Sub issGetAccessID(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)
        Dim lNewID As Integer = 0
        If e.StatementType = StatementType.Insert Then
            'get the keyvalue from the autonumber field
            Dim oGetID As New OleDbCommand("SELECT @@IDENTITY", myApp.myCn)
            ' ExecuteScalar returns an Object; assigning it to an Integer relies on implicit
            ' conversion.
            lNewID = oGetID.ExecuteScalar()
            e.Row(0) = lNewID
        End If
    End Sub

#Region "Custom Methods - Load / Save / Etc..."

    ''' <summary>
    ''' fCompProc stays True while check boxes and list items are set, so their handlers add no
    ''' duplicate field rows and request no runs. It is lowered before issBuildResultData, which
    ''' would otherwise return without building. Any ID with no tblReports row, such as 0 from
    ''' btnNewReport_Click, takes the Else branch.
    ''' </summary>
    Public Sub issLoadReport(ByVal iId As Integer)
        Try
            'turn on flags
            fCompProc = True

            'setup the data
            issSetupDataSet(iId)

            'check for matching dadt rows
            If myDs.Tables("tblReports").Rows.Count > 0 Then
                'get the row object
                Dim rw As DataRow = myDs.Tables("tblReports").Rows(0)

                'setup the report info meta membes
                txtReportID.Text = rw("ReportID")
                txtname.Text = clsUtilities.nz(rw("ReportName"), "")
                txtDisplayName.Text = clsUtilities.nz(rw("DisplayName"), "")
                txtDescription.Text = clsUtilities.nz(rw("Description"), "")
                ' nz gets "0" as the fallback, and CBool turns the result into the check state.
                chkL.Checked = CBool(clsUtilities.nz(rw("League"), "0"))
                chkP.Checked = CBool(clsUtilities.nz(rw("Practice"), "0"))
                chkT.Checked = CBool(clsUtilities.nz(rw("Tournament"), "0"))

                'uncheck all the report fields
                Dim lvi As ListViewItem
                For Each lvi In lstReportFields.CheckedItems
                    lvi.Checked = False
                Next

                'check and highlight the one's used in this report
                For Each rw In myDs.Tables("tblReportFields").Rows
                    For Each lvi In lstReportFields.Items()
                        If lvi.Text = rw("Displayname") Then
                            lvi.Checked = True
                        End If
                    Next
                Next

                ' Rows read back show the stored FieldName as their text, while
                ' btnAddSelection_Click shows the display name. Both keep FieldName in Tag, and
                ' only Tag and the two subitems are used when querying or removing.
                lstSelectionCriteria.Items.Clear()

                For Each rw In myDs.Tables("tblReportSelects").Rows
                    Dim nlvi As ListViewItem = lstSelectionCriteria.Items.Add(rw("FieldName"))
                    nlvi.SubItems.Add(rw("Operator"))
                    nlvi.SubItems.Add(clsUtilities.nz(rw("FieldValue"), "0"))
                    nlvi.Tag = rw("FieldName")
                Next
            Else
                'default ad empty items
                txtReportID.Text = 0
                txtname.Text = ""
                txtDisplayName.Text = ""
                txtDescription.Text = ""

                'clear the fields list and the selection criteria and the results area
                Dim lvi As ListViewItem
                For Each lvi In lstReportFields.CheckedItems
                    lvi.Checked = False
                Next
                lstSelectionCriteria.Items.Clear()
                lstResults.Clear()

                'disable the panels
                Panel4.Enabled = False
                Panel5.Enabled = False

                'empty the results colums
                lstResults.Columns.Clear()
            End If

            ' These come after all the text assignments above, whose TextChanged handlers enable
            ' Save; setting it False last leaves a freshly loaded report marked unchanged.
            btnSave.Enabled = False
            btnView.Enabled = True
            btnDelete.Enabled = True

            'build results columns and data
            fCompProc = False
            issBuildResultColumns()
            issBuildResultData()

        Catch ex As Exception
            ' Only the last ten characters of the stack trace are shown after the message.
            MessageBox.Show(ex.Message + ":" + Microsoft.VisualBasic.Right(ex.StackTrace, 10))
        End Try
    End Sub

    ''' <summary>
    ''' Writes the form's header values into the one tblReports row, creating it for a new report,
    ''' then sends every pending change through the four adapters with the report first. For a new
    ''' report, issGetAccessID fills the row's key during daReport.Update, and the final assignment
    ''' copies it to txtReportID. Any failure shows its text.
    ''' </summary>
    Public Sub issSaveReport()
        Try

            'check for existing row
            Dim rw As DataRow
            Dim IsNew As Boolean

            'adjust accconrding to db name consistency
            If myDs.Tables("tblReports").Rows.Count > 0 Then
                rw = myDs.Tables("tblReports").Rows(0)
                IsNew = False
            Else
                rw = myDs.Tables("tblreports").NewRow
                IsNew = True
            End If

            'get values for the message fields
            rw("ReportName") = txtname.Text
            ' ez is given DBNull.Value as its alternative for these two text boxes, while
            ' ReportName is written as typed.
            rw("Description") = clsUtilities.ez(txtDescription.Text, DBNull.Value)
            rw("DisplayName") = clsUtilities.ez(txtDisplayName.Text, DBNull.Value)
            rw("Practice") = chkP.Checked
            rw("League") = chkL.Checked
            rw("Tournament") = chkT.Checked

            ' An existing row is already in the table and its edits mark it Modified; only a new
            ' row needs adding.
            If IsNew Then myDs.Tables("tblReports").Rows.Add(rw)

            ' Each Update sends only the rows marked Added, Modified or Deleted in that table.
            daReport.Update(myDs, "tblReports")
            daFields.Update(myDs, "tblReportFields")
            daSelects.Update(myDs, "tblReportSelects")
            daSorts.Update(myDs, "tblReportSorts")

            Panel4.Enabled = True
            Panel5.Enabled = True

            txtReportID.Text = rw("ReportID")

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills lstReports with every report in name order; each item's Tag holds ReportID, which
    ''' lstReports_ItemActivate and btnDelete_Click read.
    ''' </summary>
    Public Sub issLoadReports()
        Try
            'open datadapter and fill
            Dim da As New OleDbDataAdapter("SELECT ReportID, ReportName, Description FROM tblReports ORDER BY ReportName", myApp.myCn)
            Dim dt As New DataTable()
            da.Fill(dt)

            'clear the listview
            lstReports.Items.Clear()

            For Each rw As DataRow In dt.Rows
                'load the listview items
                Dim NewLvI As ListViewItem = lstReports.Items.Add(clsUtilities.nz(rw("ReportName"), "").trim)
                ' Name and description are trimmed for display only; the Tag keeps the key.
                NewLvI.Tag = rw("ReportID")
                NewLvI.SubItems.Add(clsUtilities.nz(rw("Description"), "").trim)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message & " : " & Microsoft.VisualBasic.Right(ex.StackTrace, 10))
        End Try
    End Sub

    ''' <summary>
    ''' Resets every input, and removes the items of the field list and both combo lists instead of
    ''' only unchecking them or clearing their text.
    ''' </summary>
    Public Sub issClearReportData()
        'called after every new save
        lstReportFields.Items.Clear()
        lstSelectionCriteria.Items.Clear()
        cboSelectionFields.Items.Clear()
        cboSelectValues.Items.Clear()
        cboOperands.Text = ""
        cboSelectionFields.Text = ""
        cboSelectValues.Text = ""
        txtReportID.Text = 0
        txtname.Text = ""
        txtDisplayName.Text = ""
        txtDescription.Text = ""
        chkT.Checked = False
        chkP.Checked = False
        chkL.Checked = False
        lstResults.Clear()
    End Sub

    ''' <summary>
    ''' Reads the field catalogue in OrdNo order into lstReportFields (text DisplayName, Tag
    ''' FieldName) and into cboSelectionFields (shows DisplayName, value ReportFieldSelectID).
    ''' fCompProc is raised while the combo is bound, so its SelectedValueChanged handler skips; it
    ''' is then lowered and the handler called directly to load the value list for the first field.
    ''' With an empty catalogue, SelectedIndex = 0 throws and the catch shows the message.
    ''' </summary>
    Public Sub issBuildFieldsList()
        Try
            'turn on flags
            fCompProc = True

            'open datadapter and fill
            Dim da As New OleDbDataAdapter("SELECT ReportFieldSelectID, DisplayName, FieldName FROM tblReportFieldSelects  ORDER BY OrdNo", myApp.myCn)
            Dim dt As New DataTable()
            da.Fill(dt)

            cboSelectionFields.Items.Clear()

            For Each rw As DataRow In dt.Rows
                'add the row to the report fields list
                Dim lvi As ListViewItem = lstReportFields.Items.Add(rw("DisplayName"))
                ' The FieldName in Tag is what the queries and the saved field rows use; the text
                ' is what users see and what saved fields are matched by.
                lvi.Tag = rw("FieldName")
            Next

            cboSelectionFields.DataSource = dt
            cboSelectionFields.DisplayMember = "DisplayName"
            cboSelectionFields.ValueMember = "ReportFieldSelectID"

            fCompProc = False

            cboSelectionFields.SelectedIndex = 0
            cboSelectionFields_SelectedValueChanged(Me, New EventArgs)
        Catch ex As Exception
            MessageBox.Show(ex.Message & " : " & Microsoft.VisualBasic.Right(ex.StackTrace, 10))
        End Try
    End Sub

    ''' <summary>
    ''' Adds one 150-pixel column per field row of the report, in row order, headed by DisplayName.
    ''' Rows marked Deleted are skipped because their current values cannot be read.
    ''' issBuildResultData later maps each header back to its field through that DisplayName.
    ''' </summary>
    Public Sub issBuildResultColumns()
        Try
            lstResults.Columns.Clear()
            For Each rw As DataRow In myDs.Tables("tblReportFields").Rows
                If rw.RowState <> DataRowState.Deleted Then
                    Dim cols As ColumnHeader = lstResults.Columns.Add(rw("DisplayName"), 150, HorizontalAlignment.Left)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only outside programmatic loading and for a saved report (ID not 0). lstReportFields is
    ''' disabled during the build so a check cannot change the field rows midway, and Finally
    ''' re-enables it even after an error. Each checked session type adds its rows to the one
    ''' DataTable dt.
    ''' </summary>
    Public Sub issBuildResultData()
        Try
            If Not fCompProc And (txtReportID.Text <> 0) Then

                lstReportFields.Enabled = False

                Dim da As OleDbDataAdapter
                Dim rw As DataRow
                Dim dt As New DataTable()
                Dim lvi As ListViewItem
                Dim dc As DataColumn

                Dim sFieldlist As String
                Dim sTableList As String
                Dim sSQL As String
                Dim sWhere As String
                Dim sLvtag As String

                ' Every query starts with the literal sType and the session ID, which the stats
                ' pass uses to pick the tblGames column to filter on. One expression follows per
                ' checked field, keyed by Tag; a Tag without its own Case is used as the column
                ' name itself.
                If chkP.Checked Then ' check for practice results

                    'build the fieldlist 
                    sFieldlist = ""
                    For Each lvi In lstReportFields.CheckedItems
                        If sFieldlist <> "" Then
                            sFieldlist += ", "
                        Else
                            ' With the bowler and Average fields checked, this builds " SELECT 'P'
                            ' as sType, PracticeID as ID, BowlerName, '0.0' as Average".
                            sFieldlist = " SELECT 'P' as sType, PracticeID as ID, "
                        End If

                        Select Case lvi.Tag
                            Case "BowlerBallID" : sFieldlist += "Model"
                            ' A correlated subquery fetches the house name for the practice's
                            ' HouseID.
                            Case "BowlingCenter" : sFieldlist += " (SELECT HouseName FROM tblHouses WHERE HouseID=tblPractices.HouseID) AS BowlingCenter"
                            Case "tblBowlers.BowlerID" : sFieldlist += "BowlerName"
                            Case "PlayDate" : sFieldlist += "PracticeDate AS PlayDate"
                            ' Practices have no points, so these fields are the constant 0 under
                            ' the field's own name.
                            Case "PointsWon", "PointsLost" : sFieldlist &= "0 AS " & lvi.Tag
                            Case "TotalSpent" : sFieldlist += "EntryFeeCost + BracketsCost + SidePotsCost AS TotalSpent"
                            Case "TotalWon" : sFieldlist += "EntryFeeWon + BracketsWon +SidePotsWon AS TotalWon"
                            Case "Series", "Average", "Pin1Perc", "Pin2Perc", "Pin3Perc", "Pin4Perc", "Pin5Perc", "Pin6Perc", "Pin7Perc", "Pin8Perc", "Pin9Perc", "Pin10Perc"
                                ' A text placeholder that the stats pass overwrites with a
                                ' formatted value; being a text literal, it gives the column a
                                ' string type that can hold those strings.
                                sFieldlist &= "'0.0' as " & lvi.Tag
                            Case "LaneNos" : sFieldlist += "LaneNos AS Lanes"
                            ' SessionName is aliased in each session query, so rows of all three
                            ' types share one column.
                            Case "SessionName" : sFieldlist += "Description AS [SessionName]"
                            Case Else : sFieldlist &= lvi.Tag
                        End Select
                    Next

                    'setup the table list
                    sTableList = " FROM tblBowlers INNER JOIN (tblPractices LEFT JOIN tblBowlerBalls ON tblPractices.BallID = tblBowlerBalls.BowlerBallID) ON tblBowlers.BowlerID = tblPractices.BowlerID "

                    'setup the where criteria
                    sWhere = ""
                    ' Each condition is the column expression, the operator text and the quoted
                    ' value joined with no spaces, so the stored operator must be a full
                    ' comparison such as >=. For example, Tag TotalSpent with ">" and 20 gives
                    ' "(EntryFeeCost + BracketsCost + SidePotsCost)>20". Conditions are joined
                    ' with AND.
                    For Each lvi In Me.lstSelectionCriteria.Items
                        If sWhere <> "" Then
                            sWhere += " AND "
                        Else
                            sWhere = " WHERE "
                        End If

                        'get tag for matching youw the sql repority needs as falleds on other tables are Spacereferewnced
                        sLvTag = lvi.Tag
                        Select Case sLvTag
                            Case "tblBowlers.BowlerID"
                                sWhere += "tblBowlers.BowlerID" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "BowlingCenter"
                                sWhere += "HouseID" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "SessionName"
                                sWhere += "[Description]" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "BowlerBallID"
                                sWhere += "BowlerBallID" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "PlayDate"
                                sWhere += "PracticeDate" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "PointsWon", "PointsLost"
                                ' A practice has no points: the condition tests the 0 that the field
                                ' list gives it.
                                sWhere += "0" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "TotalSpent"
                                sWhere += "(EntryFeeCost + BracketsCost + SidePotsCost)" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "TotalWon"
                                sWhere += "(EntryFeeWon + BracketsWon + SidePotsWon)" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case Else
                                sWhere &= lvi.Tag & lvi.SubItems(1).Text & lvi.SubItems(2).Text
                        End Select
                    Next

                    'build the sql 
                    If sFieldlist <> "" Then
                        sSQL = sFieldlist & " " & sTableList & " " & sWhere

                        'create the datadapter and fill the datatable
                        da = New OleDbDataAdapter(sSQL, myApp.myCn)
                        ' Fill appends rows to dt and adds any column that earlier queries did not
                        ' create, so rows of different session types line up by column alias.
                        da.Fill(dt)
                    End If

                End If

                'check for league, tournament
                If chkL.Checked Then ' check for league result
                    'build the fieldlist 
                    sFieldlist = ""
                    For Each lvi In lstReportFields.CheckedItems
                        If sFieldlist <> "" Then
                            sFieldlist += ", "
                        Else
                            ' League rows take LeagueDayID as ID; the house comes from
                            ' tblLeagues.HouseID.
                            sFieldlist = " SELECT 'L' as sType, LeagueDayID as ID, "
                        End If

                        sLvTag = lvi.Tag
                        Select Case sLvTag
                            Case "tblBowlers.BowlerID" : sFieldlist += "BowlerName"
                            Case "BowlingCenter" : sFieldlist += " (SELECT HouseName FROM tblHouses WHERE HouseID=tblLeagues.HouseID) AS BowlingCenter"
                            Case "BowlerBallID" : sFieldlist += "Model"
                            ' Every league row reports 3 games.
                            Case "NumberOfGames" : sFieldlist += "3 AS [NumberOfGames]"
                            Case "LaneNos" : sFieldlist += "Lanes"
                            Case "TotalSpent" : sFieldlist += "EntryFeeCost + BracketsCost + SidePotsCost AS TotalSpent"
                            Case "TotalWon" : sFieldlist += "EntryFeeWon + BracketsWon +SidePotsWon AS TotalWon"
                            Case "SessionName" : sFieldlist += "LeagueName as [SessionName]"
                            Case "Series", "Average", "Pin1Perc", "Pin2Perc", "Pin3Perc", "Pin4Perc", "Pin5Perc", "Pin6Perc", "Pin7Perc", "Pin8Perc", "Pin9Perc", "Pin10Perc"
                                ' Only this query brackets the stat alias; the other two give the
                                ' same names unbracketed, and Fill treats them as the same column.
                                sFieldlist &= "'0.0' as [" & lvi.Tag & "]"
                            Case Else : sFieldlist &= lvi.Tag
                        End Select
                    Next

                    'setup the tablelist
                    sTableList = " FROM ((tblBowlers INNER JOIN tblLeagues ON tblBowlers.BowlerID = tblLeagues.BowlerID) INNER JOIN tblLeagueDays ON tblLeagues.LeagueID = tblLeagueDays.LeagueID) LEFT JOIN tblBowlerBalls ON tblLeagueDays.BallID = tblBowlerBalls.BowlerBallID"

                    'setup the where criteria
                    sWhere = ""
                    ' Same condition rules as for practice, with the league column names.
                    For Each lvi In lstSelectionCriteria.Items
                        If sWhere <> "" Then
                            sWhere += " AND "
                        Else
                            sWhere = " WHERE "
                        End If

                        'look at each field and setup for the tablelist
                        sLvTag = lvi.Tag
                        Select Case sLvTag
                            Case "tblBowlers.BowlerID" : sWhere += "tblBowlers.BowlerID" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "BowlingCenter" : sWhere += "HouseID" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "SessionName" : sWhere += "LeagueName" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "LaneNos" : sWhere += "Lanes" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "Playdate" : sWhere += "PLayDate" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "BowlerBallID" : sWhere += "BowlerBallID" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "TotalSpent" : sWhere += "(EntryFeeCost + BracketsCost + SidePotsCost)" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "TotalWon" : sWhere += "(EntryFeeWon + BracketsWon + SidePotsWon)" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case Else
                                sWhere &= lvi.Tag & lvi.SubItems(1).Text & lvi.SubItems(2).Text
                        End Select
                    Next

                    'build the sql
                    If sFieldlist <> "" Then
                        sSQL = sFieldlist & " " & sTableList & " " & sWhere

                        'create the datadapter and fill the datatable
                        da = New OleDbDataAdapter(sSQL, myApp.myCn)
                        da.Fill(dt)
                    End If
                End If

                'check for tournament results
                If chkT.Checked Then
                    'build the fieldlist 
                    sFieldlist = ""
                    For Each lvi In Me.lstReportFields.CheckedItems
                        If sFieldlist <> "" Then
                            sFieldlist += ", "
                        Else
                            ' Tournament rows take TournamentDayID as ID, the game count from
                            ' GamesPerSet and the house from tblTournamentDays.HouseID.
                            sFieldlist = " SELECT 'T' as sType, TournamentDayID as ID, "
                        End If

                        sLvTag = lvi.Tag
                        Select Case sLvTag
                            Case "tblBowlers.BowlerID" : sFieldlist += "BowlerName"
                            Case "BowlingCenter" : sFieldlist += " (SELECT HouseName FROM tblHouses WHERE HouseID=tblTournamentDays.HouseID) AS BowlingCenter"
                            Case "BowlerBallID" : sFieldlist += "Model"
                            Case "LaneNos" : sFieldlist += "Lanes"
                            Case "NumberOfGames" : sFieldlist += "GamesPerSet AS [NumberOfGames]"
                            Case "TotalSpent" : sFieldlist += "EntryFeeCost + BracketsCost + SidePotsCost AS TotalSpent"
                            Case "TotalWon" : sFieldlist += "EntryFeeWon + BracketsWon +SidePotsWon AS TotalWon"
                            Case "SessionName" : sFieldlist += "TournamentName as SessionName"
                            Case "Series", "Average", "Pin1Perc", "Pin2Perc", "Pin3Perc", "Pin4Perc", "Pin5Perc", "Pin6Perc", "Pin7Perc", "Pin8Perc", "Pin9Perc", "Pin10Perc"
                                sFieldlist &= "'0.0' as " & lvi.Tag
                            Case Else : sFieldlist &= lvi.Tag
                        End Select
                    Next

                    'setup the tablelist
                    sTableList = " FROM  ((tblBowlers INNER JOIN tblTournaments ON tblBowlers.BowlerID = tblTournaments.BowlerID) INNER JOIN tblTournamentDays ON tblTournaments.TournamentID = tblTournamentDays.TournamentID) LEFT JOIN tblBowlerBalls ON tblTournamentDays.BallID = tblBowlerBalls.BowlerBallID "

                    'setup the where criteria
                    sWhere = ""
                    For Each lvi In lstSelectionCriteria.Items
                        If sWhere <> "" Then
                            sWhere += " AND "
                        Else
                            sWhere = " WHERE "
                        End If

                        'look at each field and setup for the tablelist
                        sLvTag = lvi.Tag
                        Select Case sLvTag
                            Case "tblBowlers.BowlerID" : sWhere += "tblBowlers.BowlerID" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "LaneNos" : sWhere += "Lanes" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "SessionName" : sWhere += "TournamentName" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            ' PlayDate conditions use the Tag itself as the column name.
                            Case "PlayDate" : sWhere &= lvi.Tag & lvi.SubItems(1).Text & lvi.SubItems(2).Text
                            Case "BowlerBallID" : sWhere += "BowlerBallID" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "BowlingCenter" : sWhere += "HouseID" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "TotalSpent" : sWhere += "(EntryFeeCost + BracketsCost + SidePotsCost)" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case "TotalWon" : sWhere += "(EntryFeeWon + BracketsWon + SidePotsWon)" + lvi.SubItems(1).Text + lvi.SubItems(2).Text
                            Case Else
                                sWhere &= lvi.Tag & lvi.SubItems(1).Text & lvi.SubItems(2).Text
                        End Select
                    Next

                    'build the sql
                    If sFieldlist <> "" Then
                        sSQL = sFieldlist & " " & sTableList & " " & sWhere

                        'create the datadapter and fill the datatable
                        da = New OleDbDataAdapter(sSQL, myApp.myCn)
                        da.Fill(dt)
                    End If
                End If

                ' Each row's sType picks the tblGames column its ID is matched against:
                ' PracticeID, LeagueID or TournamentID. Series is Sum(Score); for example, games
                ' of 180, 200 and 220 give 600.
                For Each rw In dt.Rows
                    'iterates through all columns in the grid and calculates the ones that need it
                    'then populates the results
                    For Each dc In dt.Columns
                        'stsrt the calculatiosn
                        Select Case dc.ColumnName
                            Case "Series"
                                Select Case rw("sType")
                                    Case "P" : rw("Series") = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Sum(Score)", "PracticeID=" & rw("ID"), myApp.myCn), "0")
                                    Case "L" : rw("Series") = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Sum(Score)", "LeagueID=" & rw("ID"), myApp.myCn), "0")
                                    Case "T" : rw("Series") = clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Sum(Score)", "TournamentID=" & rw("ID"), myApp.myCn), "0")
                                End Select

                            ' Passes Sum(Score) and Count(GameID) to issSafeDivide, with nz
                            ' fallbacks of "0" and 1, and formats the result to two places; the
                            ' three games above give 600 / 3 = "200.00".
                            Case "Average"
                                Select Case rw("sType")
                                    Case "P" : rw("Average") = Format(clsUtilities.issSafeDivide(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Sum(Score)", "PracticeID=" & rw("ID"), myApp.myCn), "0"), clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Count(GameID)", "PracticeID=" & rw("ID"), myApp.myCn), 1)), "0.00")
                                    Case "L" : rw("Average") = Format(clsUtilities.issSafeDivide(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Sum(Score)", "LeagueID=" & rw("ID"), myApp.myCn), "0"), clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Count(GameID)", "LeagueID=" & rw("ID"), myApp.myCn), 1)), "0.00")
                                    Case "T" : rw("Average") = Format(clsUtilities.issSafeDivide(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Sum(Score)", "TournamentID=" & rw("ID"), myApp.myCn), "0"), clsUtilities.nz(clsUtilities.issDlookup("tblGames", "Count(GameID)", "TournamentID=" & rw("ID"), myApp.myCn), 1)), "0.00")
                                End Select

                            ' The column name is also the tblGames column that is averaged; the
                            ' average is scaled by 100 and formatted, so 0.875 becomes "87.50".
                            Case "Pin1Perc", "Pin2Perc", "Pin3Perc", "Pin4Perc", "Pin5Perc", "Pin6Perc", "Pin7Perc", "Pin8Perc", "Pin9Perc", "Pin10Perc"
                                Select Case rw("sType")
                                    Case "P" : rw(dc.ColumnName) = Format(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "avg(" & dc.ColumnName & ")", "PracticeID=" & rw("ID"), myApp.myCn), "0") * 100, "0.00")
                                    Case "L" : rw(dc.ColumnName) = Format(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "avg(" & dc.ColumnName & ")", "LeagueID=" & rw("ID"), myApp.myCn), "0") * 100, "0.00")
                                    Case "T" : rw(dc.ColumnName) = Format(clsUtilities.nz(clsUtilities.issDlookup("tblGames", "avg(" & dc.ColumnName & ")", "TournamentID=" & rw("ID"), myApp.myCn), "0") * 100, "0.00")
                                End Select
                        End Select
                    Next
                Next

                'populate the results box
                lstResults.Items.Clear()

                'itesrate theu datattable and place the rows you want in the grid box
                Dim sSort As String
                ' "1=1" matches every row; sSort is never set, so rows keep their fill order of
                ' practice, then league, then tournament.
                Dim drows() As DataRow = dt.Select("1=1", sSort)
                Dim tCnt As Integer

                For tCnt = 0 To drows.Length - 1
                    'do not use the first 3 fields in the results box
                    rw = drows(tCnt)
                    ' The item itself is subitem 0, and the loop adds Count - 2 more, giving Count
                    ' - 1 slots. That is at least one per shown column, since sType and ID are
                    ' never shown.
                    Dim i As Integer = 0
                    Dim tlvi As ListViewItem = lstResults.Items.Add("")
                    For i = 3 To dt.Columns.Count
                        tlvi.SubItems.Add("")
                    Next

                    'fields match columns in the list view
                    i = 0
                    Dim cols As ColumnHeader
                    ' Headers are matched to fields through DisplayName in tblReportFields. i
                    ' moves on only when a field row is found, so slot i stays aligned with column
                    ' i for issGenerateHTML.
                    For Each cols In lstResults.Columns()
                        Dim rows() As DataRow = myDs.Tables("tblReportFields").Select("DisplayName='" + cols.Text + "'")
                        If rows.GetUpperBound(0) >= 0 Then
                            'loopit thru teh stats and gene
                            Select Case (rows(0)("FieldName"))
                                Case "tblBowlers.BowlerID" : tlvi.SubItems(i).Text = clsUtilities.nz(rw("BowlerName"), "")
                                Case "LaneNos" : tlvi.SubItems(i).Text = clsUtilities.nz(rw("Lanes"), "")
                                Case "SessionName" : tlvi.SubItems(i).Text = clsUtilities.nz(rw("SessionName"), "")
                                ' "Short Date" uses the machine's short date pattern.
                                Case "PlayDate" : tlvi.SubItems(i).Text = Format(rw("PlayDate"), "Short Date")
                                Case "BowlerBallID" : tlvi.SubItems(i).Text = clsUtilities.nz(rw("Model"), "")
                                Case Else : tlvi.SubItems(i).Text = clsUtilities.nz(rw(rows(0)("FieldName")), "")
                            End Select
                            i += 1
                        End If

                    Next
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            lstReportFields.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Polls every 100 ms. The flag is cleared before the build, so an edit made during a build
    ''' starts another. Invoke blocks this thread until the build ends on the form's thread.
    ''' </summary>
    Public Sub issThreadCheck()
        Try
            While True
                If fRunReport Then
                    fRunReport = False
                    ' The lists belong to the form's thread, so the build runs there.
                    Me.Invoke(New MethodInvoker(AddressOf issBuildResultData))
                End If
                Thread.Sleep(100)
            End While
        Catch objAbort As ThreadAbortException
            'thread aborted.  Don't do anything!
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' f starts True and is passed to clsUtilities.issMsgBox. If it is still True afterwards, the
    ''' machine setting ShowReportMsg is stored as False; btnNewReport_Click checks that setting
    ''' before showing this text.
    ''' </summary>
    Public Sub issShowHowTo()
        Dim tMsg As String = ""
        Dim f As Boolean = True
        tMsg = "To create a new report..." & vbCrLf
        tMsg += vbCrLf
        tMsg += "1.  Enter Report Name, Display Name and click [Save]." & vbCrLf
        tMsg += "2.  Check the fields you wish to display in the report from the [Report Fields] list." & vbCrLf
        tMsg += "3.  OPTIONAL:  Select a field from the [Where] box and enter a value restrict the report by." & vbCrLf
        tMsg += "4.  Click the [HTML It] button to view the report in your default browser." & vbCrLf
        tMsg += "5.  Don't forget to click [Save] when you have selected all your fields and Where conditions." & vbCrLf
        tMsg += vbCrLf
        tMsg += "Click the [How To] button at the bottom of the screen at anytime to view this message again."
        clsUtilities.issMsgBox(tMsg, "How To:", f)
        If f Then issSetAppSetting("ShowReportMsg", tSettingLocale.vbMachine, tSettingType.vbBit, False, Nothing)
    End Sub

    ''' <summary>
    ''' Builds the page from lstResults as shown, not from the DataSet: one header cell per column,
    ''' then one row per item, with each cell read by the column's Index, which matches the subitem
    ''' slots issBuildResultData fills. A StreamWriter given only a path overwrites any earlier
    ''' file.
    ''' </summary>
    Public Sub issGenerateHTML()
        Try

            Dim ReportTitle As String = txtDisplayName.Text
            ' The writer and the browser use Report.htm beside the program, as the other reports do.
            ' The file is closed before the browser starts so the page is complete.
            Dim fs As New System.IO.StreamWriter(Application.StartupPath & "\Report.htm")
            With fs
                .WriteLine("<html>")
                .WriteLine("<head>")
                .WriteLine("<meta http-equiv= Content-Type  content= text/html; charset=iso-8859-1 >")
                .WriteLine("<meta name= Author  content= Alex Sample >")
                .WriteLine("<meta name= GENERATOR  content= Mirevan 2008 [Chris Example] Reports >")
                .WriteLine("<title>" & "Mirevan 2008 User Detail Report</title>")
                .WriteLine("</head>")
                .WriteLine("<body text=#000000 bgcolor=#FFFFFF link=#0000FF vlink=#0000FF alink=#0000FF>")
                ' The report title is the Display Name text box.
                .WriteLine("<center><b><font size=+2 color= #000000 >" & ReportTitle & "</font></b></center>")
                .WriteLine("<center><table border= 0 cellspacing= 25 >")

                .WriteLine()
                .WriteLine("<BODY>")
                .WriteLine()
                .WriteLine("<HR>")
                .WriteLine()
                ' Now() is written in the machine's default date and time format.
                .WriteLine("<PRE><TT>" & "Run Date:" & Now() & "</TT></PRE>")
                .WriteLine()
                .WriteLine("<P>")
                .WriteLine("<P><TABLE BORDER=1>")
                .Write("<TR>")

                Dim col As ColumnHeader
                For Each col In lstResults.Columns
                    .Write("<TH ALIGN=LEFT>")
                    .Write(col.Text & "  ")
                    .Write("</TH>")
                Next col
                .WriteLine("</TR>")

                Dim lvi As ListViewItem
                For Each lvi In lstResults.Items
                    .Write("<TR>")
                    For Each col In lstResults.Columns
                        .Write("<TD><TT>")
                        .Write(lvi.SubItems(col.Index).Text & "  ")
                        .Write("</TT></TD>")
                    Next col
                    .WriteLine("</TR>")
                Next lvi
                .WriteLine("</TABLE>")
                .WriteLine("<p></p><br><center><font size=-2>This Report Was Processed by Mirevan Pro Software. Copyrighted")
                .WriteLine("<br>For More Information Visit <a href= http://www.bowlingreports.example >Mirevan</a></font></center>")
            End With
            fs.Close()

            Dim oProc As New Process
            oProc.StartInfo.FileName = "iexplore"
            ' Wrapping the path in double quotes keeps a program folder containing spaces as one
            ' argument.
            oProc.StartInfo.Arguments = Chr(34) & Application.StartupPath & "\Report.htm" & Chr(34)
            oProc.Start()

        Catch ex As Exception
            MessageBox.Show(ex.Message & ":" & Microsoft.VisualBasic.Right(ex.StackTrace, 10))
        End Try
    End Sub

#End Region

#Region "Control Events And Methods"

    ''' <summary>
    ''' Save is enabled on every click, even when the inputs are incomplete and nothing is added. A
    ''' condition needs a field, an operator typed exactly as one of the list entries, and a value.
    ''' </summary>
    Private Sub btnAddSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSelection.Click
        Dim t As String
        Dim sKey As String

        btnSave.Enabled = True

        'populate selection list
        If cboSelectionFields.Text <> "" And cboOperands.Text <> "" And cboSelectValues.Text <> "" And cboOperands.FindStringExact(cboOperands.Text) >= 0 Then
            'get the data type of the select field and turn it into the value delimiter
            Dim sDelimiter As String = clsUtilities.nz(clsUtilities.issDlookup("tblReportFieldSelects", "FieldType", "DisplayName='" & Replace(cboSelectionFields.Text, "'", "''") & "'", myApp.myCn), "")

            ' VARCHAR gives "'", dates give "#" and numbers no delimiter; any other FieldType text
            ' stays as read and is passed on unchanged.
            Select Case sDelimiter.ToUpper
                Case "VARCHAR" : sDelimiter = "'"
                Case "DATE", "DATETIME" : sDelimiter = "#"
                Case "INTEGER", "DOUBLE" : sDelimiter = "" 'no quotes required
            End Select

            'get the value and format it for its data type
            Dim sValue As String
            ' When the values combo is bound to a SQLSelect list, the stored value is that list's
            ' value column (column 0), not the shown text; otherwise it is the typed text.
            If cboSelectValues.SelectedValue Is Nothing Then
                sValue = cboSelectValues.Text
            Else
                sValue = Convert.ToString(cboSelectValues.SelectedValue)
            End If
            t = issQuoteSelectValue(sValue, sDelimiter)
            ' Nothing means the value did not fit the field's type, and the click adds nothing.
            If t Is Nothing Then Exit Sub

            'assign it to the listview
            Dim lvi As ListViewItem = lstSelectionCriteria.Items.Add(cboSelectionFields.Text)
            Dim nLvi As ListViewItem

            ' The Tag, which is the catalogue FieldName the queries use, is found by matching the
            ' display text; sKey keeps it for the DataRow.
            For Each nLvi In lstReportFields.Items
                If lvi.Text = nLvi.Text Then
                    lvi.Tag = nLvi.Tag
                    sKey = nLvi.Tag
                    Exit For
                End If
            Next

            lvi.SubItems.Add(cboOperands.Text)
            lvi.SubItems.Add(t)

            ' The condition becomes a pending Added row for the current report, saved by the next
            ' issSaveReport; fRunReport makes the poll thread rerun the results with it.
            Dim rw As DataRow = myDs.Tables("tblReportSelects").NewRow()
            rw("ReportID") = txtReportID.Text
            rw("Fieldname") = sKey
            rw("Operator") = cboOperands.Text
            rw("Fieldvalue") = t
            myDs.Tables("tblReportSelects").Rows.Add(rw)

            fRunReport = True


        End If
    End Sub

    ''' <summary>
    ''' Text is wrapped in single quotes with inner quotes doubled, so O'Neil becomes 'O''Neil'. A
    ''' date must pass IsDate and contain no #, then gets # on each side; a number must pass
    ''' IsNumeric and comes back bare, e.g. 12.5. Failing either check returns Nothing. Select Case
    ''' does not fall through, so passing date and number values reach the final Return.
    ''' </summary>
    Private Function issQuoteSelectValue(ByVal sValue As String, ByVal sDelimiter As String) As String
        Select Case sDelimiter
            Case "'" : Return sDelimiter & Replace(sValue, "'", "''") & sDelimiter
            Case "#" : If sValue.Contains("#") OrElse Not IsDate(sValue) Then Return Nothing
            Case "" : If Not IsNumeric(sValue) Then Return Nothing
        End Select
        Return sDelimiter & sValue & sDelimiter
    End Function

    Private Sub btnRemoveSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveSelection.Click
        If lstSelectionCriteria.SelectedItems.Count = 0 Then Exit Sub
        ' Deletes the one pending row with this FieldName, operator and value, so another condition
        ' on the same field stays. A row added since the last save is removed outright; a saved one
        ' is only marked, and is deleted on the next save.
        For Each rw As DataRow In myDs.Tables("tblReportSelects").Select("FieldName='" & Convert.ToString(lstSelectionCriteria.SelectedItems(0).Tag) & "' AND Operator='" & lstSelectionCriteria.SelectedItems(0).SubItems(1).Text & "' AND FieldValue='" & Replace(lstSelectionCriteria.SelectedItems(0).SubItems(2).Text, "'", "''") & "'")
            rw.Delete()
            Exit For
        Next
        ' The list item is removed even when no row matched.
        lstSelectionCriteria.Items.Remove(lstSelectionCriteria.SelectedItems(0))
        btnSave.Enabled = True
        fRunReport = True
    End Sub

    ''' <summary>
    ''' Loading replaces myDs, so unsaved changes to the current report are discarded.
    ''' </summary>
    Private Sub lstReports_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstReports.ItemActivate
        issLoadReport(lstReports.SelectedItems(0).Tag)
    End Sub

    ''' <summary>
    ''' Also fires when code sets the text, which issLoadReport offsets by disabling Save
    ''' afterwards.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        btnSave.Enabled = True
    End Sub

    Private Sub txtDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescription.TextChanged
        btnSave.Enabled = True
    End Sub

    Private Sub txtDisplayName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDisplayName.TextChanged
        btnSave.Enabled = True
    End Sub

    Private Sub lstReportFields_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstReportFields.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' ItemCheck fires before the state changes, so e.NewValue is the coming state. Checking adds a
    ''' field row for the current report, and unchecking deletes every live row with that FieldName,
    ''' since Select skips rows already deleted. Headers rebuild at once and the data on the next
    ''' poll, when the new state is in CheckedItems. The handler is skipped while fCompProc is set,
    ''' so loading a report adds no duplicate rows.
    ''' </summary>
    Private Sub lstReportFields_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lstReportFields.ItemCheck
        Try
            If Not fCompProc Then

                btnSave.Enabled = True

                If e.NewValue = CheckState.Checked Then
                    'add reportfield selection to report
                    Dim rw As DataRow
                    rw = myDs.Tables("tblReportFields").NewRow
                    rw("ReportID") = txtReportID.Text
                    rw("FieldName") = lstReportFields.Items(e.Index).Tag
                    rw("DisplayName") = lstReportFields.Items(e.Index).Text

                    myDs.Tables("tblReportFields").Rows.Add(rw)
                Else
                    'delete reportfield record
                    For Each rw As DataRow In myDs.Tables("tblReportFields").Select("FieldName='" & lstReportFields.Items(e.Index).Tag & "'")
                        rw.Delete()
                    Next

                End If

                'load the result column headers
                issBuildResultColumns()

                fRunReport = True

            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reloading the list shows a new or renamed report.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        issSaveReport()
        btnSave.Enabled = False
        issLoadReports()
    End Sub

    ''' <summary>
    ''' Only a nonzero ID enables the panels; disabling them is left to the empty-report branch of
    ''' issLoadReport.
    ''' </summary>
    Private Sub txtReportID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReportID.TextChanged
        If CDbl(txtReportID.Text) <> 0 Then
            'enable the report panels
            Panel4.Enabled = True
            Panel5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' When the catalogue row has SQLSelect text, that query fills the value list. Column 0 is the
    ''' stored value and column 1 the shown text, so the query must return at least two columns, and
    ''' DropDownList allows only listed values. Without SQLSelect the combo takes free text.
    ''' </summary>
    Private Sub cboSelectionFields_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSelectionFields.SelectedValueChanged
        Try
            If Not fCompProc Then
                'get the collection for the report field selects table
                Dim da As New OleDbDataAdapter("SELECT * FROM tblreportFieldSelects WHERE ReportFieldSelectID=" & cboSelectionFields.SelectedValue, myApp.myCn)
                Dim dt As New DataTable()
                da.Fill(dt)
                If dt.Rows.Count > 0 Then
                    Dim rw As DataRow = dt.Rows(0)
                    If clsUtilities.nz(rw("SQLSelect"), "") <> "" Then
                        cboSelectValues.DropDownStyle = ComboBoxStyle.DropDownList
                        ' The SQL text comes from the catalogue row and runs as written.
                        Dim da2 As New OleDbDataAdapter(rw("SQLSelect"), myApp.myCn)
                        Dim dt2 As New DataTable()
                        da2.Fill(dt2)
                        cboSelectValues.DataSource = dt2
                        cboSelectValues.DisplayMember = dt2.Columns(1).ColumnName
                        cboSelectValues.ValueMember = dt2.Columns(0).ColumnName
                    Else
                        cboSelectValues.DataSource = Nothing
                        cboSelectValues.DropDownStyle = ComboBoxStyle.DropDown
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Handles btnHowTo despite its name.
    ''' </summary>
    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHowTo.Click
        issShowHowTo()
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        issGenerateHTML()
    End Sub

    Private Sub btnView_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnView.EnabledChanged
    End Sub

    ''' <summary>
    ''' ID 0 loads the empty form that a new report starts from; saving it then inserts the row.
    ''' </summary>
    Private Sub btnNewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewReport.Click
        'check for message (unless turned off) 
        If CBool(issGetAppSetting("ShowReportMsg", tSettingLocale.vbMachine, tSettingType.vbBit, Nothing)) Then
            issShowHowTo()
        End If

        'laod the report
        issLoadReport(0)
    End Sub

    ''' <summary>
    ''' Deletes only the tblReports row, through its own command, then refreshes the list; the
    ''' report loaded in myDs stays on screen.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lstReports.SelectedItems.Count > 0 Then
            If System.Windows.Forms.MessageBox.Show("Ok to delete this report", "Delete", System.Windows.Forms.MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
                ' ExecuteNonQuery needs an open connection, hence OpenMycn before it and CloseMyCn
                ' after.
                Dim oDEL As New OleDbCommand("DELETE FROM tblReports WHERE ReportID=" & lstReports.SelectedItems(0).Tag, myApp.myCn)
                myApp.OpenMycn()
                oDEL.ExecuteNonQuery()
                myApp.CloseMyCn()
                issLoadReports()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Save is marked pending on every change, but a results run is requested only for user
    ''' changes, not during loading.
    ''' </summary>
    Private Sub chkP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP.CheckedChanged
        btnSave.Enabled = True
        If Not fCompProc Then fRunReport = True
    End Sub

    Private Sub chkL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkL.CheckedChanged
        btnSave.Enabled = True
        If Not fCompProc Then fRunReport = True
    End Sub

    Private Sub chkT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkT.CheckedChanged
        btnSave.Enabled = True
        If Not fCompProc Then fRunReport = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub cboSelectionFields_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSelectionFields.SelectedIndexChanged
    End Sub

    Private Sub lstReports_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstReports.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The poll thread is stopped first, so it cannot call Invoke into a closing form. A named
    ''' report with unsaved changes is then saved by clicking Save in code. Errors here are ignored
    ''' so closing continues.
    ''' </summary>
    Private Sub frmReports_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            'abort thread
            Me.tReportGen.Abort()
            Me.tReportGen = Nothing

            'save any unsaved changes
            If txtname.Text <> "" Then
                If btnSave.Enabled Then btnSave.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
