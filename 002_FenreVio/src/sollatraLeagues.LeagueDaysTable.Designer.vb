Option Strict Off
Option Explicit On

Partial Public Class sollatraLeagues
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLeagueDaysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblLeagueDaysRowChanging As tblLeagueDaysRowChangeEventHandler
        
        Public Event tblLeagueDaysRowChanged As tblLeagueDaysRowChangeEventHandler
        
        Public Event tblLeagueDaysRowDeleting As tblLeagueDaysRowChangeEventHandler
        
        Public Event tblLeagueDaysRowDeleted As tblLeagueDaysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblLeagueDaysRow(ByVal row As tblLeagueDaysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblLeagueDaysRow( _
                    ByVal LeagueDayID As Integer,  _
                    ByVal LeagueID As Integer,  _
                    ByVal BallID As Integer,  _
                    ByVal PlayDate As Date,  _
                    ByVal Lanes As String,  _
                    ByVal LaneCondition As String,  _
                    ByVal Comments As String,  _
                    ByVal PointsWon As Integer,  _
                    ByVal PointsLost As Integer,  _
                    ByVal EntryFeeCost As Double,  _
                    ByVal EntryFeeWon As Double,  _
                    ByVal BracketsCost As Double,  _
                    ByVal BracketsWon As Double,  _
                    ByVal SidePotsCost As Double,  _
                    ByVal SidePotsWon As Double,  _
                    ByVal ScoreStyle As Integer,  _
                    ByVal PatternID As Integer,  _
                    ByVal Gas As Double,  _
                    ByVal Food As Double,  _
                    ByVal Cleaning As Double,  _
                    ByVal Equipment As Double,  _
                    ByVal OtherCosts As Double,  _
                    ByVal Hotel As Double,  _
                    ByVal parentDocument11RowByDocument11_tblLeagueDays As Document11Row) As tblLeagueDaysRow
            Dim rowtblLeagueDaysRow As tblLeagueDaysRow = CType(Me.NewRow,tblLeagueDaysRow)
            Dim columnValuesArray() As Object = New Object() {LeagueDayID, LeagueID, BallID, PlayDate, Lanes, LaneCondition, Comments, PointsWon, PointsLost, EntryFeeCost, EntryFeeWon, BracketsCost, BracketsWon, SidePotsCost, SidePotsWon, ScoreStyle, PatternID, Gas, Food, Cleaning, Equipment, OtherCosts, Hotel, parentDocument11RowByDocument11_tblLeagueDays(0)}
            rowtblLeagueDaysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLeagueDaysRow)
            Return rowtblLeagueDaysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLeagueDaysDataTable = CType(MyBase.Clone,tblLeagueDaysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLeagueDaysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLeagueDayID = MyBase.Columns("LeagueDayID")
            Me.columnLeagueID = MyBase.Columns("LeagueID")
            Me.columnBallID = MyBase.Columns("BallID")
            Me.columnPlayDate = MyBase.Columns("PlayDate")
            Me.columnLanes = MyBase.Columns("Lanes")
            Me.columnLaneCondition = MyBase.Columns("LaneCondition")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnPointsWon = MyBase.Columns("PointsWon")
            Me.columnPointsLost = MyBase.Columns("PointsLost")
            Me.columnEntryFeeCost = MyBase.Columns("EntryFeeCost")
            Me.columnEntryFeeWon = MyBase.Columns("EntryFeeWon")
            Me.columnBracketsCost = MyBase.Columns("BracketsCost")
            Me.columnBracketsWon = MyBase.Columns("BracketsWon")
            Me.columnSidePotsCost = MyBase.Columns("SidePotsCost")
            Me.columnSidePotsWon = MyBase.Columns("SidePotsWon")
            Me.columnScoreStyle = MyBase.Columns("ScoreStyle")
            Me.columnPatternID = MyBase.Columns("PatternID")
            Me.columnGas = MyBase.Columns("Gas")
            Me.columnFood = MyBase.Columns("Food")
            Me.columnCleaning = MyBase.Columns("Cleaning")
            Me.columnEquipment = MyBase.Columns("Equipment")
            Me.columnOtherCosts = MyBase.Columns("OtherCosts")
            Me.columnHotel = MyBase.Columns("Hotel")
            Me.columnDocument11_Id = MyBase.Columns("Document11_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLeagueDayID = New Global.System.Data.DataColumn("LeagueDayID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeagueDayID)
            Me.columnLeagueID = New Global.System.Data.DataColumn("LeagueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeagueID)
            Me.columnBallID = New Global.System.Data.DataColumn("BallID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBallID)
            Me.columnPlayDate = New Global.System.Data.DataColumn("PlayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayDate)
            Me.columnLanes = New Global.System.Data.DataColumn("Lanes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanes)
            Me.columnLaneCondition = New Global.System.Data.DataColumn("LaneCondition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaneCondition)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnPointsWon = New Global.System.Data.DataColumn("PointsWon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointsWon)
            Me.columnPointsLost = New Global.System.Data.DataColumn("PointsLost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointsLost)
            Me.columnEntryFeeCost = New Global.System.Data.DataColumn("EntryFeeCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryFeeCost)
            Me.columnEntryFeeWon = New Global.System.Data.DataColumn("EntryFeeWon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryFeeWon)
            Me.columnBracketsCost = New Global.System.Data.DataColumn("BracketsCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBracketsCost)
            Me.columnBracketsWon = New Global.System.Data.DataColumn("BracketsWon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBracketsWon)
            Me.columnSidePotsCost = New Global.System.Data.DataColumn("SidePotsCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSidePotsCost)
            Me.columnSidePotsWon = New Global.System.Data.DataColumn("SidePotsWon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSidePotsWon)
            Me.columnScoreStyle = New Global.System.Data.DataColumn("ScoreStyle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScoreStyle)
            Me.columnPatternID = New Global.System.Data.DataColumn("PatternID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatternID)
            Me.columnGas = New Global.System.Data.DataColumn("Gas", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGas)
            Me.columnFood = New Global.System.Data.DataColumn("Food", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood)
            Me.columnCleaning = New Global.System.Data.DataColumn("Cleaning", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleaning)
            Me.columnEquipment = New Global.System.Data.DataColumn("Equipment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipment)
            Me.columnOtherCosts = New Global.System.Data.DataColumn("OtherCosts", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherCosts)
            Me.columnHotel = New Global.System.Data.DataColumn("Hotel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHotel)
            Me.columnDocument11_Id = New Global.System.Data.DataColumn("Document11_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDocument11_Id)
            Me.columnLeagueDayID.AllowDBNull = false
            Me.columnPatternID.AllowDBNull = false
            Me.columnGas.AllowDBNull = false
            Me.columnGas.DefaultValue = CType(0,Double)
            Me.columnFood.AllowDBNull = false
            Me.columnFood.DefaultValue = CType(0,Double)
            Me.columnCleaning.AllowDBNull = false
            Me.columnCleaning.DefaultValue = CType(0,Double)
            Me.columnEquipment.AllowDBNull = false
            Me.columnEquipment.DefaultValue = CType(0,Double)
            Me.columnOtherCosts.AllowDBNull = false
            Me.columnOtherCosts.DefaultValue = CType(0,Double)
            Me.columnHotel.AllowDBNull = false
            Me.columnHotel.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblLeagueDaysRow() As tblLeagueDaysRow
            Return CType(Me.NewRow,tblLeagueDaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLeagueDaysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLeagueDaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblLeagueDaysRowChangedEvent) Is Nothing) Then
                RaiseEvent tblLeagueDaysRowChanged(Me, New tblLeagueDaysRowChangeEvent(CType(e.Row,tblLeagueDaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblLeagueDaysRowChangingEvent) Is Nothing) Then
                RaiseEvent tblLeagueDaysRowChanging(Me, New tblLeagueDaysRowChangeEvent(CType(e.Row,tblLeagueDaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblLeagueDaysRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblLeagueDaysRowDeleted(Me, New tblLeagueDaysRowChangeEvent(CType(e.Row,tblLeagueDaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblLeagueDaysRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblLeagueDaysRowDeleting(Me, New tblLeagueDaysRowChangeEvent(CType(e.Row,tblLeagueDaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblLeagueDaysRow(ByVal row As tblLeagueDaysRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As sollatraLeagues = New sollatraLeagues()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblLeagueDaysDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocument As DocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocument = CType(Me.Table,DocumentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document_Id() As Integer
            Get
                Return CType(Me(Me.tableDocument.Document_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDocument.Document_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblGamesRows() As tblGamesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Document_tblGames")),tblGamesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblGamesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGames As tblGamesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGames = CType(Me.Table,tblGamesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GameID() As Integer
            Get
                Return CType(Me(Me.tabletblGames.GameIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblGames.GameIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GameNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGames.GameNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GameNo' in table 'tblGames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGames.GameNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PracticeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGames.PracticeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeID' in table 'tblGames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGames.PracticeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TournamentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGames.TournamentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TournamentID' in table 'tblGames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGames.TournamentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeagueID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGames.LeagueIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeagueID' in table 'tblGames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGames.LeagueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ScoreStyle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGames.ScoreStyleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScoreStyle' in table 'tblGames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGames.ScoreStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Score() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGames.ScoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Score' in table 'tblGames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGames.ScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblGames.Document_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Document_Id' in table 'tblGames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGames.Document_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentRow() As DocumentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Document_tblGames")),DocumentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Document_tblGames"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGameNoNull() As Boolean
            Return Me.IsNull(Me.tabletblGames.GameNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGameNoNull()
            Me(Me.tabletblGames.GameNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPracticeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblGames.PracticeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPracticeIDNull()
            Me(Me.tabletblGames.PracticeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTournamentIDNull() As Boolean
            Return Me.IsNull(Me.tabletblGames.TournamentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTournamentIDNull()
            Me(Me.tabletblGames.TournamentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueIDNull() As Boolean
            Return Me.IsNull(Me.tabletblGames.LeagueIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueIDNull()
            Me(Me.tabletblGames.LeagueIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScoreStyleNull() As Boolean
            Return Me.IsNull(Me.tabletblGames.ScoreStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScoreStyleNull()
            Me(Me.tabletblGames.ScoreStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScoreNull() As Boolean
            Return Me.IsNull(Me.tabletblGames.ScoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScoreNull()
            Me(Me.tabletblGames.ScoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocument_IdNull() As Boolean
            Return Me.IsNull(Me.tabletblGames.Document_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocument_IdNull()
            Me(Me.tabletblGames.Document_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Document1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDocument1 As Document1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocument1 = CType(Me.Table,Document1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document1_Id() As Integer
            Get
                Return CType(Me(Me.tableDocument1.Document1_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDocument1.Document1_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblFramesRows() As tblFramesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Document1_tblFrames")),tblFramesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblFramesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblFrames As tblFramesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblFrames = CType(Me.Table,tblFramesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrameID() As Integer
            Get
                Return CType(Me(Me.tabletblFrames.FrameIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblFrames.FrameIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GameID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.GameIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GameID' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.GameIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BallID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.BallIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BallID' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.BallIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrameNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.FrameNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrameNo' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.FrameNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ball1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.Ball1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ball1' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.Ball1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ball2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.Ball2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ball2' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.Ball2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
