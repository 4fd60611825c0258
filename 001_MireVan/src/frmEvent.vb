Imports System.Data.OleDb

''' <summary>
''' What a practice session (frmPractice), a league night (frmLeague) and a tournament day
''' (frmTourney) share: the event's row with its money boxes, and a game strip (frmGame) for each
''' game, stacked in pnlGames. Each form puts its own fields in the row and lists its own games.
''' </summary>
Public MustInherit Class frmEvent
    Protected da As OleDbDataAdapter
    Protected dt As DataTable
    Protected fDirty As Boolean = False
    ''' <summary>
    ''' True while the form fills its own controls, so the fill does not mark it dirty.
    ''' </summary>
    Protected fProc As Boolean = False
    ''' <summary>
    ''' The style the strips are scored in.
    ''' </summary>
    Protected tStyle As frmGame.tGameStyle
    ''' <summary>
    ''' Each column is edited in the box named "txt" and the column. An empty box is saved as 0,
    ''' because the setup forms and the reports add these columns without a null check.
    ''' </summary>
    Protected sMoney As New List(Of String)(New String() {"EntryFeeCost", "EntryFeeWon", "BracketsCost", "BracketsWon", "SidePotsCost", "SidePotsWon", "MotelCosts", "FoodCosts", "DryCleaning", "Gas", "Equipment", "OtherCosts"})

    Public Sub New()
        InitializeComponent()
        For Each s As String In New String() {"Game", "Score", "Strikes", "%", "Spares", "%", "Pocket", "%", "Single Pin", "%"}
            lstGames.Columns.Add(s, 70, HorizontalAlignment.Left)
        Next
    End Sub

    ''' <summary>
    ''' Puts the form's own fields in r. False, once the bowler is told what is missing, leaves r as
    ''' it was and saves nothing.
    ''' </summary>
    Protected MustOverride Function issFillRow(ByVal r As DataRow) As Boolean

    ''' <summary>
    ''' Takes the event's ID from its saved row.
    ''' </summary>
    Protected MustOverride Sub issRowSaved(ByVal r As DataRow)

    ''' <summary>
    ''' basMain.issLoadGameList for the event: lists its games in lstGames, adds the rows still
    ''' missing and gives the series.
    ''' </summary>
    Protected MustOverride Function issLoadGameList() As String

    ''' <summary>
    ''' Fills cbo from sSQL; oValue, when given, is the SQL's one parameter.
    ''' </summary>
    Protected Sub issBindList(ByVal cbo As ComboBox, ByVal sSQL As String, ByVal sDisplay As String, ByVal sValue As String, Optional ByVal oValue As Object = Nothing)
        Dim cmd As New OleDbCommand(sSQL, myApp.myCn)
        If oValue IsNot Nothing Then cmd.Parameters.AddWithValue("?", oValue)
        Dim dtList As New DataTable
        Dim daList As New OleDbDataAdapter(cmd)
        daList.Fill(dtList)
        cbo.DataSource = dtList
        cbo.DisplayMember = sDisplay
        cbo.ValueMember = sValue
    End Sub

    ''' <summary>
    ''' Reads the event's row of sTable, whose key is sKey, into dt. An ID of 0 finds none: the
    ''' form opens a new event.
    ''' </summary>
    Protected Sub issOpenRow(ByVal sTable As String, ByVal sKey As String, ByVal iID As Integer)
        da = basDataAccess.csiGetDataAdapter(sTable, myApp.myCn, sKey, sKey & "=?", "", True)
        da.SelectCommand.Parameters.AddWithValue("?", iID)
        dt = New DataTable
        da.Fill(dt)
    End Sub

    Protected Sub issShowMoney(ByVal r As DataRow)
        For Each s As String In sMoney
            Me.Controls.Find("txt" & s, True)(0).Text = clsUtilities.nz(r(s), "0")
        Next
    End Sub

    Public Function issSaveData() As Boolean
        Try
            Dim r As DataRow
            If dt.Rows.Count > 0 Then
                r = dt.Rows(0)
            Else
                r = dt.NewRow
            End If
            If Not issFillRow(r) Then Return False
            For Each s As String In sMoney
                r(s) = Val(Me.Controls.Find("txt" & s, True)(0).Text)
            Next
            If r.RowState = DataRowState.Detached Then dt.Rows.Add(r)
            da.Update(dt)
            issRowSaved(r)
            fDirty = False
            ' A new event gets its games once it has an ID.
            If pnlGames.Controls.Count = 0 Then
                issLoadGames()
            Else
                issSaveGames()
                txtSeries.Text = issLoadGameList()
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' issLoadGameList lists the event's games and adds the rows still missing; each game then
    ''' gets its strip, stacked in pnlGames.
    ''' </summary>
    Private Sub issLoadGames()
        Dim g As frmGame
        txtSeries.Text = issLoadGameList()
        For Each li As ListViewItem In lstGames.Items
            g = New frmGame
            g.TopLevel = False
            g.Location = New Point(0, li.Index * g.Height)
            pnlGames.Controls.Add(g)
            g.issLoadGame(CInt(li.Tag), tStyle)
            AddHandler g.UpdateScore, AddressOf issUpdateSeries
            g.Show()
        Next
    End Sub

    Private Sub issSaveGames()
        For Each g As frmGame In pnlGames.Controls
            g.issSaveGame()
        Next
    End Sub

    Private Sub issUpdateSeries()
        Dim iSeries As Integer = 0
        For Each g As frmGame In pnlGames.Controls
            If IsNumeric(g.txtScore.Text) Then iSeries += CInt(g.txtScore.Text)
        Next
        txtSeries.Text = CStr(iSeries)
    End Sub

    Protected Sub issAddHandlers(ByVal oParent As Control)
        For Each c As Control In oParent.Controls
            AddHandler c.TextChanged, AddressOf issFormDirty
            issAddHandlers(c)
        Next
    End Sub

    Private Sub issFormDirty(ByVal sender As Object, ByVal e As EventArgs)
        If Not fProc Then fDirty = True
    End Sub

    ''' <summary>
    ''' The strips of a stored event are made when the form loads: Mono disables a child form that
    ''' is made before its dialog is shown.
    ''' </summary>
    Private Sub frmEvent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If dt.Rows.Count > 0 AndAlso pnlGames.Controls.Count = 0 Then issLoadGames()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        issSaveData()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The strips are saved on close, as a frmGame saves itself when it closes.
    ''' </summary>
    Private Sub frmEvent_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If fDirty AndAlso MessageBox.Show("Save Changes?", "Save", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            e.Cancel = Not issSaveData()
        Else
            issSaveGames()
        End If
    End Sub
End Class
