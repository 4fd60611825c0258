' Part of the System.Data.OleDb stand-in over SQLite (see OleDbConnection.vb): the data adapter.
' Fill and Update open a closed connection for their work and close it again; Update raises
' RowUpdated after each row, while that connection is open, so a handler can read @@IDENTITY.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Delegate Sub OleDbRowUpdatedEventHandler(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)

    Public Class OleDbRowUpdatedEventArgs
        Inherits EventArgs
        Private _row As DataRow
        Private _iStatementType As StatementType

        Friend Sub New(ByVal row As DataRow, ByVal iStatementType As StatementType)
            _row = row
            _iStatementType = iStatementType
        End Sub

        Public ReadOnly Property Row() As DataRow
            Get
                Return _row
            End Get
        End Property

        Public ReadOnly Property StatementType() As StatementType
            Get
                Return _iStatementType
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        Public Event RowUpdated As OleDbRowUpdatedEventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal sSelectCommandText As String, ByVal cn As OleDbConnection)
            SelectCommand = New OleDbCommand(sSelectCommandText, cn)
        End Sub

        Public Sub New(ByVal cmdSelect As OleDbCommand)
            SelectCommand = cmdSelect
        End Sub

        Public Function Fill(ByVal ds As DataSet, ByVal sTable As String) As Integer
            Dim dt As DataTable = ds.Tables(sTable)
            If dt Is Nothing Then dt = ds.Tables.Add(sTable)
            Return Fill(dt)
        End Function

        ''' <summary>
        ''' Adds the rows to dt, unchanged, matching columns by name and adding the missing ones
        ''' with the type of the declared column (or of the values, for a computed one).
        ''' </summary>
        Public Function Fill(ByVal dt As DataTable) As Integer
            ' This stub lets a missing SelectCommand fail here with a NullReferenceException.
            ' ADO.NET's Fill throws an InvalidOperationException saying that the SelectCommand
            ' property has not been initialized.
            Dim cn As OleDbConnection = SelectCommand.Connection
            Dim fOpened As Boolean = (cn.State = ConnectionState.Closed)
            If fOpened Then cn.Open()
            Try
                Dim r As OleDbDataReader = SelectCommand.ExecuteReader()
                Dim lstRows As New List(Of Object())
                Dim iColumns(r.Sqlite.FieldCount - 1) As Integer
                Dim colNames As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                Try
                    While r.Read()
                        lstRows.Add(JetSql.ReadRow(r.Sqlite))
                    End While
                    For i As Integer = 0 To iColumns.Length - 1
                        ' A name met again in the result becomes name1, name2 ... as in ADO.NET.
                        Dim sName As String = r.Sqlite.GetName(i)
                        Dim n As Integer = 1
                        While colNames.Contains(sName)
                            sName = r.Sqlite.GetName(i) & n
                            n += 1
                        End While
                        colNames.Add(sName)
                        If Not dt.Columns.Contains(sName) Then dt.Columns.Add(sName, ColumnType(r.Sqlite, i, lstRows))
                        iColumns(i) = dt.Columns.IndexOf(sName)
                    Next
                Finally
                    r.Close()
                End Try
                For Each oValues As Object() In lstRows
                    Dim row As DataRow = dt.NewRow()
                    For i As Integer = 0 To iColumns.Length - 1
                        row(iColumns(i)) = oValues(i)
                    Next
                    dt.Rows.Add(row)
                    row.AcceptChanges()
                Next
                Return lstRows.Count
            Finally
                If fOpened Then cn.Close()
            End Try
        End Function

        Private Shared Function ColumnType(ByVal r As SqliteDataReader, ByVal i As Integer, ByVal lstRows As List(Of Object())) As Type
            Dim sDecl As String = UCase(r.GetDataTypeName(i))
            If sDecl.Contains("INT") Then Return GetType(Integer)
            If sDecl <> "" Then Return r.GetFieldType(i)
            ' A computed column: the type of its values, widened where they differ.
            Dim t As Type = Nothing
            For Each oValues As Object() In lstRows
                Dim v As Object = oValues(i)
                If IsDBNull(v) Then Continue For
                If t Is Nothing OrElse t Is v.GetType Then
                    t = v.GetType
                ElseIf IsNumber(t) AndAlso IsNumber(v.GetType) Then
                    t = If(t Is GetType(Double) OrElse TypeOf v Is Double, GetType(Double), GetType(Long))
                Else
                    t = GetType(String)
                End If
            Next
            If t Is Nothing Then
                t = r.GetFieldType(i)
                If t Is GetType(Long) Then t = GetType(Integer)
            End If
            Return t
        End Function

        Private Shared Function IsNumber(ByVal t As Type) As Boolean
            Return t Is GetType(Integer) OrElse t Is GetType(Long) OrElse t Is GetType(Double)
        End Function

        Public Function Update(ByVal ds As DataSet, ByVal sTable As String) As Integer
            ' A table name that is not in the DataSet gives Nothing here, so Update then fails
            ' with a NullReferenceException. ADO.NET's Update throws an InvalidOperationException
            ' when it cannot find the table.
            Return Update(ds.Tables(sTable))
        End Function

        ''' <summary>
        ''' Sends each added, changed or deleted row, in table order, through the matching command,
        ''' raises RowUpdated, then accepts the row.
        ''' </summary>
        Public Function Update(ByVal dt As DataTable) As Integer
            Dim lstRows As New List(Of DataRow)
            For Each row As DataRow In dt.Rows
                If row.RowState <> DataRowState.Unchanged Then lstRows.Add(row)
            Next
            If lstRows.Count = 0 Then Return 0
            Dim cn As OleDbConnection = Nothing
            Dim fOpened As Boolean
            Try
                For Each row As DataRow In lstRows
                    Dim cmd As OleDbCommand
                    Dim iType As StatementType
                    Select Case row.RowState
                        Case DataRowState.Added : cmd = InsertCommand : iType = StatementType.Insert
                        Case DataRowState.Deleted : cmd = DeleteCommand : iType = StatementType.Delete
                        Case Else : cmd = UpdateCommand : iType = StatementType.Update
                    End Select
                    If cmd Is Nothing Then Throw New InvalidOperationException("Update requires a valid " & iType.ToString & "Command when passed DataRow collection with " & row.RowState.ToString & " rows.")
                    If cn Is Nothing Then
                        cn = cmd.Connection
                        fOpened = (cn.State = ConnectionState.Closed)
                        If fOpened Then cn.Open()
                    End If
                    If cmd.ExecuteNonQuery(row) = 0 AndAlso iType <> StatementType.Insert Then
                        Throw New DBConcurrencyException("Concurrency violation: the " & iType.ToString & "Command affected 0 of the expected 1 records.")
                    End If
                    ' Only RowUpdated is raised in this stub. The real OleDbDataAdapter also
                    ' raises RowUpdating before each row's command runs, and this class has no
                    ' such event.
                    RaiseEvent RowUpdated(Me, New OleDbRowUpdatedEventArgs(row, iType))
                    row.AcceptChanges()
                Next
            Finally
                If fOpened Then cn.Close()
            End Try
            Return lstRows.Count
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
