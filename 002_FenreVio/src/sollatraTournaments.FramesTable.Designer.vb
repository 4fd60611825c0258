Option Strict Off
Option Explicit On

Partial Public Class sollatraTournaments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblFramesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblFramesRowDeleting As tblFramesRowChangeEventHandler
        
        Public Event tblFramesRowDeleted As tblFramesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblFramesRow(ByVal row As tblFramesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblFramesRow( _
                    ByVal FrameID As Integer,  _
                    ByVal GameID As Integer,  _
                    ByVal BallID As Integer,  _
                    ByVal FrameNo As Integer,  _
                    ByVal Ball1 As String,  _
                    ByVal Ball2 As String,  _
                    ByVal Ball3 As String,  _
                    ByVal FrameScore As Integer,  _
                    ByVal Ball1PinsMissed As Integer,  _
                    ByVal Ball2PinsMissed As Integer,  _
                    ByVal Ball3PinsMissed As Integer,  _
                    ByVal Split As Boolean,  _
                    ByVal Ball1Speed As Integer,  _
                    ByVal Ball2Speed As Integer,  _
                    ByVal TargetArea As Integer,  _
                    ByVal TargetBoard As Integer,  _
                    ByVal TargetResult As Integer,  _
                    ByVal FeetBoard As Integer,  _
                    ByVal Notes As String,  _
                    ByVal LaneNo As Integer,  _
                    ByVal PocketHit As Boolean,  _
                    ByVal UseTargetArea As Boolean,  _
                    ByVal UseFeetStart As Boolean,  _
                    ByVal UseBallSpeed As Boolean,  _
                    ByVal UseBallSelection As Boolean,  _
                    ByVal parentDocument1RowByDocument1_tblFrames As Document1Row) As tblFramesRow
            Dim rowtblFramesRow As tblFramesRow = CType(Me.NewRow,tblFramesRow)
            Dim columnValuesArray() As Object = New Object() {FrameID, GameID, BallID, FrameNo, Ball1, Ball2, Ball3, FrameScore, Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed, Split, Ball1Speed, Ball2Speed, TargetArea, TargetBoard, TargetResult, FeetBoard, Notes, LaneNo, PocketHit, UseTargetArea, UseFeetStart, UseBallSpeed, UseBallSelection, Nothing}
            If (Not (parentDocument1RowByDocument1_tblFrames) Is Nothing) Then
                columnValuesArray(25) = parentDocument1RowByDocument1_tblFrames(0)
            End If
            rowtblFramesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblFramesRow)
            Return rowtblFramesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblFramesDataTable = CType(MyBase.Clone,tblFramesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblFramesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFrameID = MyBase.Columns("FrameID")
            Me.columnGameID = MyBase.Columns("GameID")
            Me.columnBallID = MyBase.Columns("BallID")
            Me.columnFrameNo = MyBase.Columns("FrameNo")
            Me.columnBall1 = MyBase.Columns("Ball1")
            Me.columnBall2 = MyBase.Columns("Ball2")
            Me.columnBall3 = MyBase.Columns("Ball3")
            Me.columnFrameScore = MyBase.Columns("FrameScore")
            Me.columnBall1PinsMissed = MyBase.Columns("Ball1PinsMissed")
            Me.columnBall2PinsMissed = MyBase.Columns("Ball2PinsMissed")
            Me.columnBall3PinsMissed = MyBase.Columns("Ball3PinsMissed")
            Me.columnSplit = MyBase.Columns("Split")
            Me.columnBall1Speed = MyBase.Columns("Ball1Speed")
            Me.columnBall2Speed = MyBase.Columns("Ball2Speed")
            Me.columnTargetArea = MyBase.Columns("TargetArea")
            Me.columnTargetBoard = MyBase.Columns("TargetBoard")
            Me.columnTargetResult = MyBase.Columns("TargetResult")
            Me.columnFeetBoard = MyBase.Columns("FeetBoard")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnLaneNo = MyBase.Columns("LaneNo")
            Me.columnPocketHit = MyBase.Columns("PocketHit")
            Me.columnUseTargetArea = MyBase.Columns("UseTargetArea")
            Me.columnUseFeetStart = MyBase.Columns("UseFeetStart")
            Me.columnUseBallSpeed = MyBase.Columns("UseBallSpeed")
            Me.columnUseBallSelection = MyBase.Columns("UseBallSelection")
            Me.columnDocument1_Id = MyBase.Columns("Document1_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFrameID = New Global.System.Data.DataColumn("FrameID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrameID)
            Me.columnGameID = New Global.System.Data.DataColumn("GameID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGameID)
            Me.columnBallID = New Global.System.Data.DataColumn("BallID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBallID)
            Me.columnFrameNo = New Global.System.Data.DataColumn("FrameNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrameNo)
            Me.columnBall1 = New Global.System.Data.DataColumn("Ball1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBall1)
            Me.columnBall2 = New Global.System.Data.DataColumn("Ball2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBall2)
            Me.columnBall3 = New Global.System.Data.DataColumn("Ball3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBall3)
            Me.columnFrameScore = New Global.System.Data.DataColumn("FrameScore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrameScore)
            Me.columnBall1PinsMissed = New Global.System.Data.DataColumn("Ball1PinsMissed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBall1PinsMissed)
            Me.columnBall2PinsMissed = New Global.System.Data.DataColumn("Ball2PinsMissed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBall2PinsMissed)
            Me.columnBall3PinsMissed = New Global.System.Data.DataColumn("Ball3PinsMissed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBall3PinsMissed)
            Me.columnSplit = New Global.System.Data.DataColumn("Split", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSplit)
            Me.columnBall1Speed = New Global.System.Data.DataColumn("Ball1Speed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBall1Speed)
            Me.columnBall2Speed = New Global.System.Data.DataColumn("Ball2Speed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBall2Speed)
            Me.columnTargetArea = New Global.System.Data.DataColumn("TargetArea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetArea)
            Me.columnTargetBoard = New Global.System.Data.DataColumn("TargetBoard", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetBoard)
            Me.columnTargetResult = New Global.System.Data.DataColumn("TargetResult", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetResult)
            Me.columnFeetBoard = New Global.System.Data.DataColumn("FeetBoard", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeetBoard)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnLaneNo = New Global.System.Data.DataColumn("LaneNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaneNo)
            Me.columnPocketHit = New Global.System.Data.DataColumn("PocketHit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketHit)
            Me.columnUseTargetArea = New Global.System.Data.DataColumn("UseTargetArea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseTargetArea)
            Me.columnUseFeetStart = New Global.System.Data.DataColumn("UseFeetStart", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseFeetStart)
            Me.columnUseBallSpeed = New Global.System.Data.DataColumn("UseBallSpeed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseBallSpeed)
            Me.columnUseBallSelection = New Global.System.Data.DataColumn("UseBallSelection", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseBallSelection)
            Me.columnDocument1_Id = New Global.System.Data.DataColumn("Document1_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDocument1_Id)
            Me.columnFrameID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblFramesRow() As tblFramesRow
            Return CType(Me.NewRow,tblFramesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblFramesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblFramesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblFramesRowChanged(Me, New tblFramesRowChangeEvent(CType(e.Row,tblFramesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblFramesRowChanging(Me, New tblFramesRowChangeEvent(CType(e.Row,tblFramesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblFramesRowDeleted(Me, New tblFramesRowChangeEvent(CType(e.Row,tblFramesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblFramesRowDeleting(Me, New tblFramesRowChangeEvent(CType(e.Row,tblFramesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblFramesRow(ByVal row As tblFramesRow)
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
            attribute2.FixedValue = "tblFramesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Document2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocument2_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Document2"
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
        Public ReadOnly Property Document2_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocument2_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Document2Row
            Get
                Return CType(Me.Rows(index),Document2Row)
            End Get
        End Property
        
        Public Event Document2RowChanging As Document2RowChangeEventHandler
        
        Public Event Document2RowChanged As Document2RowChangeEventHandler
        
        Public Event Document2RowDeleting As Document2RowChangeEventHandler
        
        Public Event Document2RowDeleted As Document2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDocument2Row(ByVal row As Document2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDocument2Row() As Document2Row
            Dim rowDocument2Row As Document2Row = CType(Me.NewRow,Document2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing}
            rowDocument2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocument2Row)
            Return rowDocument2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Document2DataTable = CType(MyBase.Clone,Document2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Document2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDocument2_Id = MyBase.Columns("Document2_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDocument2_Id = New Global.System.Data.DataColumn("Document2_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDocument2_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocument2_Id}, true))
            Me.columnDocument2_Id.AutoIncrement = true
            Me.columnDocument2_Id.AllowDBNull = false
            Me.columnDocument2_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDocument2Row() As Document2Row
            Return CType(Me.NewRow,Document2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Document2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Document2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Document2RowChanged(Me, New Document2RowChangeEvent(CType(e.Row,Document2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Document2RowChanging(Me, New Document2RowChangeEvent(CType(e.Row,Document2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Document2RowDeleted(Me, New Document2RowChangeEvent(CType(e.Row,Document2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Document2RowDeleting(Me, New Document2RowChangeEvent(CType(e.Row,Document2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDocument2Row(ByVal row As Document2Row)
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
            attribute2.FixedValue = "Document2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblTournamentsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTournamentID As Global.System.Data.DataColumn
        
        Private columnBowlerID As Global.System.Data.DataColumn
        
        Private columnTournamentName As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnWantedAvg As Global.System.Data.DataColumn
        
        Private columnTeamName As Global.System.Data.DataColumn
        
        Private columnMember1 As Global.System.Data.DataColumn
        
        Private columnMember2 As Global.System.Data.DataColumn
        
        Private columnMember3 As Global.System.Data.DataColumn
        
        Private columnMember4 As Global.System.Data.DataColumn
        
        Private columnDocument2_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTournaments"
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
        Public ReadOnly Property TournamentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTournamentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BowlerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBowlerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TournamentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTournamentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WantedAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWantedAvg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TeamNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeamName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Member1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMember1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Member2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMember2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Member3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMember3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Member4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMember4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Document2_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocument2_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTournamentsRow
            Get
                Return CType(Me.Rows(index),tblTournamentsRow)
            End Get
        End Property
        
        Public Event tblTournamentsRowChanging As tblTournamentsRowChangeEventHandler
        
    End Class
    
End Class
