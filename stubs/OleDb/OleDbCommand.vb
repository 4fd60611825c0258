' Part of the System.Data.OleDb stand-in over SQLite (see OleDbConnection.vb): commands, their
' positional (?) parameters, and the forward-only reader.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Private _colParameters As New OleDbParameterCollection

        Public Property CommandText As String
        Public Property Connection As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal sCommandText As String, ByVal cn As OleDbConnection)
            CommandText = sCommandText
            Connection = cn
        End Sub

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _colParameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return ExecuteNonQuery(Nothing)
        End Function

        Public Function ExecuteScalar() As Object
            Dim r As OleDbDataReader = ExecuteReader()
            Try
                If r.Read() Then Return r(0)
                Return Nothing
            Finally
                r.Close()
            End Try
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim cmd As SqliteCommand = Prepare(Nothing)(0)
            Return New OleDbDataReader(cmd, cmd.ExecuteReader())
        End Function

        ''' <summary>
        ''' Runs the statement with the parameters taken from row (a data adapter's update), or from
        ''' their Value when row is Nothing. Statements that SQLite takes as several run as one
        ''' transaction, so the change is whole or not at all, as in Jet.
        ''' </summary>
        Friend Function ExecuteNonQuery(ByVal row As DataRow) As Integer
            Dim lstCommands As List(Of SqliteCommand) = Prepare(row)
            Dim iRows As Integer
            Dim tr As SqliteTransaction = Nothing
            Try
                If lstCommands.Count > 1 Then tr = Connection.Sqlite.BeginTransaction()
                For Each cmd As SqliteCommand In lstCommands
                    cmd.Transaction = tr
                    iRows += cmd.ExecuteNonQuery()
                Next
                If tr IsNot Nothing Then tr.Commit()
            Catch
                If tr IsNot Nothing Then tr.Rollback()
                Throw
            Finally
                For Each cmd As SqliteCommand In lstCommands
                    cmd.Dispose()
                Next
            End Try
            Return iRows
        End Function

        Private Function OpenConnection() As SqliteConnection
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("The command requires an open and available Connection. The connection's current state is closed.")
            End If
            Return Connection.Sqlite
        End Function

        Private Function Prepare(ByVal row As DataRow) As List(Of SqliteCommand)
            Dim cn As SqliteConnection = OpenConnection()
            Dim lst As New List(Of SqliteCommand)
            For Each sSQL As String In JetSql.Translate(CommandText, cn)
                lst.Add(New SqliteCommand(sSQL, cn))
            Next
            ' Bound by position to the ? marks; the names are not used, as in OLE DB.
            For Each p As OleDbParameter In _colParameters.List
                Dim oValue As Object = p.Value
                If row IsNot Nothing AndAlso p.SourceColumn <> "" Then oValue = row(p.SourceColumn, p.SourceVersion)
                Dim sp As New SqliteParameter()
                sp.Value = JetSql.ToSqlite(oValue, p.Typed, p.OleDbType)
                lst(0).Parameters.Add(sp)
            Next
            Return lst
        End Function
    End Class

    Public Class OleDbParameter
        Private _iType As OleDbType

        Public Property ParameterName As String
        Public Property SourceColumn As String = ""
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Property Value As Object
        Friend Typed As Boolean

        ''' <summary>
        ''' This stub ignores iSize, while the real OleDbParameter keeps it as Size; only the name,
        ''' type and source column are stored.
        ''' </summary>
        Public Sub New(ByVal sName As String, ByVal iType As OleDbType, ByVal iSize As Integer, ByVal sSourceColumn As String)
            ParameterName = sName
            OleDbType = iType
            SourceColumn = sSourceColumn
        End Sub

        ''' <summary>The type follows the value, as in OLE DB.</summary>
        Public Sub New(ByVal sName As String, ByVal oValue As Object)
            ParameterName = sName
            Value = oValue
        End Sub

        Public Property OleDbType() As OleDbType
            Get
                Return _iType
            End Get
            Set(ByVal value As OleDbType)
                _iType = value
                Typed = True
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This stub looks parameters up by name only; the real collection also indexes them by
    ''' position and gives a Count.
    ''' </summary>
    Public Class OleDbParameterCollection
        Friend List As New List(Of OleDbParameter)

        Public Function Add(ByVal p As OleDbParameter) As OleDbParameter
            List.Add(p)
            Return p
        End Function

        Public Function Add(ByVal sName As String, ByVal iType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(sName, iType, 0, ""))
        End Function

        Public Function AddWithValue(ByVal sName As String, ByVal oValue As Object) As OleDbParameter
            Return Add(New OleDbParameter(sName, oValue))
        End Function

        Default Public ReadOnly Property Item(ByVal sName As String) As OleDbParameter
            Get
                For Each p As OleDbParameter In List
                    If String.Compare(p.ParameterName, sName, True) = 0 Then Return p
                Next
                Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & sName & "' is not contained by this OleDbParameterCollection.")
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This stub offers only Read, reading by column position, and Close; the real OleDbDataReader
    ''' also reads by column name, has typed getters and can be disposed.
    ''' </summary>
    Public Class OleDbDataReader
        Private _cmd As SqliteCommand
        Private _r As SqliteDataReader

        Friend Sub New(ByVal cmd As SqliteCommand, ByVal r As SqliteDataReader)
            _cmd = cmd
            _r = r
        End Sub

        Public Function Read() As Boolean
            Return _r.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal i As Integer) As Object
            Get
                Return JetSql.FromSqlite(_r.GetValue(i), _r.GetDataTypeName(i))
            End Get
        End Property

        Public Sub Close()
            _r.Close()
            _cmd.Dispose()
        End Sub

        Friend ReadOnly Property Sqlite() As SqliteDataReader
            Get
                Return _r
            End Get
        End Property
    End Class

End Namespace
