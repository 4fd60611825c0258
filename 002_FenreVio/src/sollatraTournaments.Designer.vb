Option Strict Off
Option Explicit On

Partial Public Class sollatraTournaments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblGamesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGameID As Global.System.Data.DataColumn
        
        Private columnGameNo As Global.System.Data.DataColumn
        
        Private columnPracticeID As Global.System.Data.DataColumn
        
        Private columnTournamentID As Global.System.Data.DataColumn
        
        Private columnLeagueID As Global.System.Data.DataColumn
        
        Private columnScoreStyle As Global.System.Data.DataColumn
        
        Private columnScore As Global.System.Data.DataColumn
        
        Private columnDocument_Id As Global.System.Data.DataColumn
        
        Public Event tblGamesRowChanging As tblGamesRowChangeEventHandler
        
        Public Event tblGamesRowChanged As tblGamesRowChangeEventHandler
        
        Public Event tblGamesRowDeleting As tblGamesRowChangeEventHandler
        
        Public Event tblGamesRowDeleted As tblGamesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtblGamesRow(ByVal row As tblGamesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtblGamesRow( _
                    ByVal GameID As Integer,  _
                    ByVal GameNo As Integer,  _
                    ByVal PracticeID As Integer,  _
                    ByVal TournamentID As Integer,  _
                    ByVal LeagueID As Integer,  _
                    ByVal ScoreStyle As Integer,  _
                    ByVal Score As Integer,  _
                    ByVal parentDocumentRowByDocument_tblGames As DocumentRow) As tblGamesRow
            Dim rowtblGamesRow As tblGamesRow = CType(Me.NewRow,tblGamesRow)
            Dim columnValuesArray() As Object = New Object() {GameID, GameNo, PracticeID, TournamentID, LeagueID, ScoreStyle, Score, Nothing}
            If (Not (parentDocumentRowByDocument_tblGames) Is Nothing) Then
                columnValuesArray(7) = parentDocumentRowByDocument_tblGames(0)
            End If
            rowtblGamesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblGamesRow)
            Return rowtblGamesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblGamesDataTable = CType(MyBase.Clone,tblGamesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblGamesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnGameID = MyBase.Columns("GameID")
            Me.columnGameNo = MyBase.Columns("GameNo")
            Me.columnPracticeID = MyBase.Columns("PracticeID")
            Me.columnTournamentID = MyBase.Columns("TournamentID")
            Me.columnLeagueID = MyBase.Columns("LeagueID")
            Me.columnScoreStyle = MyBase.Columns("ScoreStyle")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnDocument_Id = MyBase.Columns("Document_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnGameID = New Global.System.Data.DataColumn("GameID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGameID)
            Me.columnGameNo = New Global.System.Data.DataColumn("GameNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGameNo)
            Me.columnPracticeID = New Global.System.Data.DataColumn("PracticeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeID)
            Me.columnTournamentID = New Global.System.Data.DataColumn("TournamentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTournamentID)
            Me.columnLeagueID = New Global.System.Data.DataColumn("LeagueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeagueID)
            Me.columnScoreStyle = New Global.System.Data.DataColumn("ScoreStyle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScoreStyle)
            Me.columnScore = New Global.System.Data.DataColumn("Score", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore)
            Me.columnDocument_Id = New Global.System.Data.DataColumn("Document_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDocument_Id)
            Me.columnGameID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtblGamesRow() As tblGamesRow
            Return CType(Me.NewRow,tblGamesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGamesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGamesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblGamesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblGamesRowChanged(Me, New tblGamesRowChangeEvent(CType(e.Row,tblGamesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblGamesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblGamesRowChanging(Me, New tblGamesRowChangeEvent(CType(e.Row,tblGamesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblGamesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblGamesRowDeleted(Me, New tblGamesRowChangeEvent(CType(e.Row,tblGamesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblGamesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblGamesRowDeleting(Me, New tblGamesRowChangeEvent(CType(e.Row,tblGamesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblGamesRow(ByVal row As tblGamesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As sollatraTournaments = New sollatraTournaments
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblGamesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Document1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocument1_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "Document1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Document1_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocument1_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Document1Row
            Get
                Return CType(Me.Rows(index),Document1Row)
            End Get
        End Property
        
        Public Event Document1RowChanging As Document1RowChangeEventHandler
        
        Public Event Document1RowChanged As Document1RowChangeEventHandler
        
        Public Event Document1RowDeleting As Document1RowChangeEventHandler
        
        Public Event Document1RowDeleted As Document1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddDocument1Row(ByVal row As Document1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddDocument1Row() As Document1Row
            Dim rowDocument1Row As Document1Row = CType(Me.NewRow,Document1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing}
            rowDocument1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocument1Row)
            Return rowDocument1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Document1DataTable = CType(MyBase.Clone,Document1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Document1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnDocument1_Id = MyBase.Columns("Document1_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnDocument1_Id = New Global.System.Data.DataColumn("Document1_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDocument1_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocument1_Id}, true))
            Me.columnDocument1_Id.AutoIncrement = true
            Me.columnDocument1_Id.AllowDBNull = false
            Me.columnDocument1_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewDocument1Row() As Document1Row
            Return CType(Me.NewRow,Document1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Document1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Document1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Document1RowChangedEvent) Is Nothing) Then
                RaiseEvent Document1RowChanged(Me, New Document1RowChangeEvent(CType(e.Row,Document1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Document1RowChangingEvent) Is Nothing) Then
                RaiseEvent Document1RowChanging(Me, New Document1RowChangeEvent(CType(e.Row,Document1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Document1RowDeletedEvent) Is Nothing) Then
                RaiseEvent Document1RowDeleted(Me, New Document1RowChangeEvent(CType(e.Row,Document1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Document1RowDeletingEvent) Is Nothing) Then
                RaiseEvent Document1RowDeleting(Me, New Document1RowChangeEvent(CType(e.Row,Document1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveDocument1Row(ByVal row As Document1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As sollatraTournaments = New sollatraTournaments
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Document1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblFramesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFrameID As Global.System.Data.DataColumn
        
        Private columnGameID As Global.System.Data.DataColumn
        
        Private columnBallID As Global.System.Data.DataColumn
        
        Private columnFrameNo As Global.System.Data.DataColumn
        
        Private columnBall1 As Global.System.Data.DataColumn
        
        Private columnBall2 As Global.System.Data.DataColumn
        
        Private columnBall3 As Global.System.Data.DataColumn
        
        Private columnFrameScore As Global.System.Data.DataColumn
        
        Private columnBall1PinsMissed As Global.System.Data.DataColumn
        
        Private columnBall2PinsMissed As Global.System.Data.DataColumn
        
        Private columnBall3PinsMissed As Global.System.Data.DataColumn
        
        Private columnSplit As Global.System.Data.DataColumn
        
        Private columnBall1Speed As Global.System.Data.DataColumn
        
        Private columnBall2Speed As Global.System.Data.DataColumn
        
        Private columnTargetArea As Global.System.Data.DataColumn
        
        Private columnTargetBoard As Global.System.Data.DataColumn
        
        Private columnTargetResult As Global.System.Data.DataColumn
        
        Private columnFeetBoard As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnLaneNo As Global.System.Data.DataColumn
        
        Private columnPocketHit As Global.System.Data.DataColumn
        
        Private columnUseTargetArea As Global.System.Data.DataColumn
        
        Private columnUseFeetStart As Global.System.Data.DataColumn
        
        Private columnUseBallSpeed As Global.System.Data.DataColumn
        
        Private columnUseBallSelection As Global.System.Data.DataColumn
        
        Private columnDocument1_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblFrames"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FrameIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrameID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GameIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGameID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BallIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBallID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FrameNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrameNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ball1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBall1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ball2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBall2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ball3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBall3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FrameScoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrameScore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ball1PinsMissedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBall1PinsMissed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ball2PinsMissedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBall2PinsMissed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ball3PinsMissedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBall3PinsMissed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SplitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSplit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ball1SpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBall1Speed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ball2SpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBall2Speed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TargetAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTargetArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TargetBoardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTargetBoard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TargetResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTargetResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FeetBoardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeetBoard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LaneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PocketHitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocketHit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseTargetAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseTargetArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseFeetStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseFeetStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseBallSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseBallSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseBallSelectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseBallSelection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Document1_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocument1_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblFramesRow
            Get
                Return CType(Me.Rows(index),tblFramesRow)
            End Get
        End Property
        
        Public Event tblFramesRowChanging As tblFramesRowChangeEventHandler
        
        Public Event tblFramesRowChanged As tblFramesRowChangeEventHandler
        
    End Class
    
End Class
