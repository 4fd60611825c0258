Option Strict Off
Option Explicit On

Partial Public Class sollatraTournaments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTournamentsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblTournamentsRowChanged As tblTournamentsRowChangeEventHandler
        
        Public Event tblTournamentsRowDeleting As tblTournamentsRowChangeEventHandler
        
        Public Event tblTournamentsRowDeleted As tblTournamentsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTournamentsRow(ByVal row As tblTournamentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTournamentsRow(ByVal TournamentID As Integer, ByVal BowlerID As Integer, ByVal TournamentName As String, ByVal Status As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal WantedAvg As Double, ByVal TeamName As String, ByVal Member1 As String, ByVal Member2 As String, ByVal Member3 As String, ByVal Member4 As String, ByVal parentDocument2RowByDocument2_tblTournaments As Document2Row) As tblTournamentsRow
            Dim rowtblTournamentsRow As tblTournamentsRow = CType(Me.NewRow,tblTournamentsRow)
            Dim columnValuesArray() As Object = New Object() {TournamentID, BowlerID, TournamentName, Status, StartDate, EndDate, WantedAvg, TeamName, Member1, Member2, Member3, Member4, Nothing}
            If (Not (parentDocument2RowByDocument2_tblTournaments) Is Nothing) Then
                columnValuesArray(12) = parentDocument2RowByDocument2_tblTournaments(0)
            End If
            rowtblTournamentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTournamentsRow)
            Return rowtblTournamentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTournamentsDataTable = CType(MyBase.Clone,tblTournamentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTournamentsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTournamentID = MyBase.Columns("TournamentID")
            Me.columnBowlerID = MyBase.Columns("BowlerID")
            Me.columnTournamentName = MyBase.Columns("TournamentName")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnWantedAvg = MyBase.Columns("WantedAvg")
            Me.columnTeamName = MyBase.Columns("TeamName")
            Me.columnMember1 = MyBase.Columns("Member1")
            Me.columnMember2 = MyBase.Columns("Member2")
            Me.columnMember3 = MyBase.Columns("Member3")
            Me.columnMember4 = MyBase.Columns("Member4")
            Me.columnDocument2_Id = MyBase.Columns("Document2_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTournamentID = New Global.System.Data.DataColumn("TournamentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTournamentID)
            Me.columnBowlerID = New Global.System.Data.DataColumn("BowlerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBowlerID)
            Me.columnTournamentName = New Global.System.Data.DataColumn("TournamentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTournamentName)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnWantedAvg = New Global.System.Data.DataColumn("WantedAvg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWantedAvg)
            Me.columnTeamName = New Global.System.Data.DataColumn("TeamName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeamName)
            Me.columnMember1 = New Global.System.Data.DataColumn("Member1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMember1)
            Me.columnMember2 = New Global.System.Data.DataColumn("Member2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMember2)
            Me.columnMember3 = New Global.System.Data.DataColumn("Member3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMember3)
            Me.columnMember4 = New Global.System.Data.DataColumn("Member4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMember4)
            Me.columnDocument2_Id = New Global.System.Data.DataColumn("Document2_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDocument2_Id)
            Me.columnTournamentID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTournamentsRow() As tblTournamentsRow
            Return CType(Me.NewRow,tblTournamentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTournamentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTournamentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTournamentsRowChanged(Me, New tblTournamentsRowChangeEvent(CType(e.Row,tblTournamentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTournamentsRowChanging(Me, New tblTournamentsRowChangeEvent(CType(e.Row,tblTournamentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTournamentsRowDeleted(Me, New tblTournamentsRowChangeEvent(CType(e.Row,tblTournamentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTournamentsRowDeleting(Me, New tblTournamentsRowChangeEvent(CType(e.Row,tblTournamentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTournamentsRow(ByVal row As tblTournamentsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "tblTournamentsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Document3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocument3_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Document3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Document3_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocument3_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Document3Row
            Get
                Return CType(Me.Rows(index),Document3Row)
            End Get
        End Property
        
        Public Event Document3RowChanging As Document3RowChangeEventHandler
        
        Public Event Document3RowChanged As Document3RowChangeEventHandler
        
        Public Event Document3RowDeleting As Document3RowChangeEventHandler
        
        Public Event Document3RowDeleted As Document3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDocument3Row(ByVal row As Document3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDocument3Row() As Document3Row
            Dim rowDocument3Row As Document3Row = CType(Me.NewRow,Document3Row)
            Dim columnValuesArray() As Object = New Object() {Nothing}
            rowDocument3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocument3Row)
            Return rowDocument3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Document3DataTable = CType(MyBase.Clone,Document3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Document3DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDocument3_Id = MyBase.Columns("Document3_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDocument3_Id = New Global.System.Data.DataColumn("Document3_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDocument3_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocument3_Id}, true))
            Me.columnDocument3_Id.AutoIncrement = true
            Me.columnDocument3_Id.AllowDBNull = false
            Me.columnDocument3_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDocument3Row() As Document3Row
            Return CType(Me.NewRow,Document3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Document3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Document3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Document3RowChanged(Me, New Document3RowChangeEvent(CType(e.Row,Document3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Document3RowChanging(Me, New Document3RowChangeEvent(CType(e.Row,Document3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Document3RowDeleted(Me, New Document3RowChangeEvent(CType(e.Row,Document3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Document3RowDeleting(Me, New Document3RowChangeEvent(CType(e.Row,Document3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDocument3Row(ByVal row As Document3Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "Document3DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblTournamentDaysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTournamentDayID As Global.System.Data.DataColumn
        
        Private columnTournamentID As Global.System.Data.DataColumn
        
        Private columnHouseID As Global.System.Data.DataColumn
        
        Private columnBallID As Global.System.Data.DataColumn
        
        Private columnPlayDate As Global.System.Data.DataColumn
        
        Private columnLanes As Global.System.Data.DataColumn
        
        Private columnLaneCondition As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnPointsWon As Global.System.Data.DataColumn
        
        Private columnPointsLost As Global.System.Data.DataColumn
        
        Private columnEntryFeeCost As Global.System.Data.DataColumn
        
        Private columnEntryFeeWon As Global.System.Data.DataColumn
        
        Private columnBracketsCost As Global.System.Data.DataColumn
        
        Private columnBracketsWon As Global.System.Data.DataColumn
        
        Private columnSidePotsCost As Global.System.Data.DataColumn
        
        Private columnSidePotsWon As Global.System.Data.DataColumn
        
        Private columnScoreStyle As Global.System.Data.DataColumn
        
        Private columnNumberOfGames As Global.System.Data.DataColumn
        
        Private columnPatternID As Global.System.Data.DataColumn
        
        Private columnHotel As Global.System.Data.DataColumn
        
        Private columnGas As Global.System.Data.DataColumn
        
        Private columnFood As Global.System.Data.DataColumn
        
        Private columnCleaning As Global.System.Data.DataColumn
        
        Private columnEquipment As Global.System.Data.DataColumn
        
        Private columnOtherCosts As Global.System.Data.DataColumn
        
        Private columnDocument3_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTournamentDays"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TournamentDayIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTournamentDayID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TournamentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTournamentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HouseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHouseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BallIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBallID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaneConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaneCondition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PointsWonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointsWon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PointsLostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointsLost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntryFeeCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntryFeeCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntryFeeWonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntryFeeWon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BracketsCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBracketsCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BracketsWonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBracketsWon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SidePotsCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSidePotsCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SidePotsWonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSidePotsWon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScoreStyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScoreStyle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumberOfGamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfGames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatternIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatternID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HotelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHotel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CleaningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleaning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EquipmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherCostsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherCosts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Document3_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocument3_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTournamentDaysRow
            Get
                Return CType(Me.Rows(index),tblTournamentDaysRow)
            End Get
        End Property
        
        Public Event tblTournamentDaysRowChanging As tblTournamentDaysRowChangeEventHandler
        
    End Class
    
End Class
