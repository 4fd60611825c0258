'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sollatraAllGames"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class sollatraAllGames
    Inherits Global.System.Data.DataSet
    
    Private tableAllGameHeader As AllGameHeaderDataTable
    
    Private tableGames As GamesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
		Me.BeginInit
		Me.InitClass
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
		Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AllGameHeader")) Is Nothing) Then
                MyBase.Tables.Add(New AllGameHeaderDataTable(ds.Tables("AllGameHeader")))
            End If
            If (Not (ds.Tables("Games")) Is Nothing) Then
                MyBase.Tables.Add(New GamesDataTable(ds.Tables("Games")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AllGameHeader() As AllGameHeaderDataTable
        Get
            Return Me.tableAllGameHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Games() As GamesDataTable
        Get
            Return Me.tableGames
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As sollatraAllGames = CType(MyBase.Clone,sollatraAllGames)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AllGameHeader")) Is Nothing) Then
                MyBase.Tables.Add(New AllGameHeaderDataTable(ds.Tables("AllGameHeader")))
            End If
            If (Not (ds.Tables("Games")) Is Nothing) Then
                MyBase.Tables.Add(New GamesDataTable(ds.Tables("Games")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAllGameHeader = CType(MyBase.Tables("AllGameHeader"),AllGameHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAllGameHeader) Is Nothing) Then
                Me.tableAllGameHeader.InitVars
            End If
        End If
        Me.tableGames = CType(MyBase.Tables("Games"),GamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGames) Is Nothing) Then
                Me.tableGames.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "sollatraAllGames"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sollatraAllGames.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAllGameHeader = New AllGameHeaderDataTable()
        MyBase.Tables.Add(Me.tableAllGameHeader)
        Me.tableGames = New GamesDataTable()
        MyBase.Tables.Add(Me.tableGames)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAllGameHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGames() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As sollatraAllGames = New sollatraAllGames()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub AllGameHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As AllGameHeaderRowChangeEvent)
    
    Public Delegate Sub GamesRowChangeEventHandler(ByVal sender As Object, ByVal e As GamesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AllGameHeaderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHeaderID As Global.System.Data.DataColumn
        
        Private columnLaneCondition As Global.System.Data.DataColumn
        
        Private columnFromDate As Global.System.Data.DataColumn
        
        Private columnToDate As Global.System.Data.DataColumn
        
        Private columnBowlerName As Global.System.Data.DataColumn
        
        Private columnHighGame As Global.System.Data.DataColumn
        
        Private columnHighSeries As Global.System.Data.DataColumn
        
        Private columnLowGame As Global.System.Data.DataColumn
        
        Private columnLowSeries As Global.System.Data.DataColumn
        
        Private columnHighGameDt As Global.System.Data.DataColumn
        
        Private columnHighSeriesDt As Global.System.Data.DataColumn
        
        Private columnLowGameDt As Global.System.Data.DataColumn
        
        Private columnLowSeriesDt As Global.System.Data.DataColumn
        
        Private columnBall As Global.System.Data.DataColumn
        
        Private columnStrikePerc As Global.System.Data.DataColumn
        
        Private columnSinglePinPerc As Global.System.Data.DataColumn
        
        Private columnNoGames As Global.System.Data.DataColumn
        
        Private columnByLaneCondition As Global.System.Data.DataColumn
        
        Private columnByDate As Global.System.Data.DataColumn
        
        Private columnShowLaneCondition As Global.System.Data.DataColumn
        
        Private columnMaxNoGames As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
			Me.TableName = "AllGameHeader"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeaderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaneConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaneCondition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BowlerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBowlerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HighGameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighGame
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HighSeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighSeries
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LowGameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowGame
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LowSeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowSeries
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HighGameDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighGameDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HighSeriesDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighSeriesDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LowGameDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowGameDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LowSeriesDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowSeriesDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrikePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrikePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SinglePinPercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinglePinPerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoGamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoGames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ByLaneConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnByLaneCondition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ByDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnByDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowLaneConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowLaneCondition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxNoGamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxNoGames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AllGameHeaderRow
            Get
                Return CType(Me.Rows(index),AllGameHeaderRow)
            End Get
        End Property
        
        Public Event AllGameHeaderRowChanging As AllGameHeaderRowChangeEventHandler
        
        Public Event AllGameHeaderRowChanged As AllGameHeaderRowChangeEventHandler
        
        Public Event AllGameHeaderRowDeleting As AllGameHeaderRowChangeEventHandler
        
        Public Event AllGameHeaderRowDeleted As AllGameHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAllGameHeaderRow(ByVal row As AllGameHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAllGameHeaderRow( _
                    ByVal HeaderID As Long,  _
                    ByVal LaneCondition As String,  _
                    ByVal FromDate As Date,  _
                    ByVal ToDate As Date,  _
                    ByVal BowlerName As String,  _
                    ByVal HighGame As Long,  _
                    ByVal HighSeries As Long,  _
                    ByVal LowGame As Long,  _
                    ByVal LowSeries As Long,  _
                    ByVal HighGameDt As Date,  _
                    ByVal HighSeriesDt As Date,  _
                    ByVal LowGameDt As Date,  _
                    ByVal LowSeriesDt As Date,  _
                    ByVal Ball As String,  _
                    ByVal StrikePerc As String,  _
                    ByVal SinglePinPerc As String,  _
                    ByVal NoGames As Long,  _
                    ByVal ByLaneCondition As Boolean,  _
                    ByVal ByDate As Boolean,  _
                    ByVal ShowLaneCondition As Boolean,  _
                    ByVal MaxNoGames As Long) As AllGameHeaderRow
            Dim rowAllGameHeaderRow As AllGameHeaderRow = CType(Me.NewRow,AllGameHeaderRow)
            Dim columnValuesArray() As Object = New Object() {HeaderID, LaneCondition, FromDate, ToDate, BowlerName, HighGame, HighSeries, LowGame, LowSeries, HighGameDt, HighSeriesDt, LowGameDt, LowSeriesDt, Ball, StrikePerc, SinglePinPerc, NoGames, ByLaneCondition, ByDate, ShowLaneCondition, MaxNoGames}
            rowAllGameHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAllGameHeaderRow)
            Return rowAllGameHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AllGameHeaderDataTable = CType(MyBase.Clone,AllGameHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AllGameHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHeaderID = MyBase.Columns("HeaderID")
            Me.columnLaneCondition = MyBase.Columns("LaneCondition")
            Me.columnFromDate = MyBase.Columns("FromDate")
            Me.columnToDate = MyBase.Columns("ToDate")
            Me.columnBowlerName = MyBase.Columns("BowlerName")
            Me.columnHighGame = MyBase.Columns("HighGame")
            Me.columnHighSeries = MyBase.Columns("HighSeries")
            Me.columnLowGame = MyBase.Columns("LowGame")
            Me.columnLowSeries = MyBase.Columns("LowSeries")
            Me.columnHighGameDt = MyBase.Columns("HighGameDt")
            Me.columnHighSeriesDt = MyBase.Columns("HighSeriesDt")
            Me.columnLowGameDt = MyBase.Columns("LowGameDt")
            Me.columnLowSeriesDt = MyBase.Columns("LowSeriesDt")
            Me.columnBall = MyBase.Columns("Ball")
            Me.columnStrikePerc = MyBase.Columns("StrikePerc")
            Me.columnSinglePinPerc = MyBase.Columns("SinglePinPerc")
            Me.columnNoGames = MyBase.Columns("NoGames")
            Me.columnByLaneCondition = MyBase.Columns("ByLaneCondition")
            Me.columnByDate = MyBase.Columns("ByDate")
            Me.columnShowLaneCondition = MyBase.Columns("ShowLaneCondition")
            Me.columnMaxNoGames = MyBase.Columns("MaxNoGames")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHeaderID = New Global.System.Data.DataColumn("HeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderID)
            Me.columnLaneCondition = New Global.System.Data.DataColumn("LaneCondition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaneCondition)
            Me.columnFromDate = New Global.System.Data.DataColumn("FromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromDate)
            Me.columnToDate = New Global.System.Data.DataColumn("ToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToDate)
            Me.columnBowlerName = New Global.System.Data.DataColumn("BowlerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBowlerName)
            Me.columnHighGame = New Global.System.Data.DataColumn("HighGame", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighGame)
            Me.columnHighSeries = New Global.System.Data.DataColumn("HighSeries", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighSeries)
            Me.columnLowGame = New Global.System.Data.DataColumn("LowGame", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowGame)
            Me.columnLowSeries = New Global.System.Data.DataColumn("LowSeries", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowSeries)
            Me.columnHighGameDt = New Global.System.Data.DataColumn("HighGameDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighGameDt)
            Me.columnHighSeriesDt = New Global.System.Data.DataColumn("HighSeriesDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighSeriesDt)
            Me.columnLowGameDt = New Global.System.Data.DataColumn("LowGameDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowGameDt)
            Me.columnLowSeriesDt = New Global.System.Data.DataColumn("LowSeriesDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowSeriesDt)
            Me.columnBall = New Global.System.Data.DataColumn("Ball", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBall)
            Me.columnStrikePerc = New Global.System.Data.DataColumn("StrikePerc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrikePerc)
            Me.columnSinglePinPerc = New Global.System.Data.DataColumn("SinglePinPerc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinglePinPerc)
            Me.columnNoGames = New Global.System.Data.DataColumn("NoGames", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoGames)
            Me.columnByLaneCondition = New Global.System.Data.DataColumn("ByLaneCondition", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByLaneCondition)
            Me.columnByDate = New Global.System.Data.DataColumn("ByDate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByDate)
            Me.columnShowLaneCondition = New Global.System.Data.DataColumn("ShowLaneCondition", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowLaneCondition)
            Me.columnMaxNoGames = New Global.System.Data.DataColumn("MaxNoGames", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxNoGames)
            Me.columnHeaderID.AllowDBNull = false
            Me.columnLaneCondition.AllowDBNull = false
            Me.columnFromDate.AllowDBNull = false
            Me.columnToDate.AllowDBNull = false
            Me.columnBowlerName.AllowDBNull = false
            Me.columnHighGame.AllowDBNull = false
            Me.columnHighSeries.AllowDBNull = false
            Me.columnLowGame.AllowDBNull = false
            Me.columnLowSeries.AllowDBNull = false
            Me.columnHighGameDt.AllowDBNull = false
            Me.columnHighSeriesDt.AllowDBNull = false
            Me.columnLowGameDt.AllowDBNull = false
            Me.columnLowSeriesDt.AllowDBNull = false
            Me.columnBall.AllowDBNull = false
            Me.columnStrikePerc.AllowDBNull = false
            Me.columnSinglePinPerc.AllowDBNull = false
            Me.columnNoGames.AllowDBNull = false
            Me.columnByLaneCondition.AllowDBNull = false
            Me.columnByDate.AllowDBNull = false
            Me.columnShowLaneCondition.AllowDBNull = false
            Me.columnMaxNoGames.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAllGameHeaderRow() As AllGameHeaderRow
            Return CType(Me.NewRow,AllGameHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AllGameHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AllGameHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AllGameHeaderRowChanged(Me, New AllGameHeaderRowChangeEvent(CType(e.Row,AllGameHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AllGameHeaderRowChanging(Me, New AllGameHeaderRowChangeEvent(CType(e.Row,AllGameHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AllGameHeaderRowDeleted(Me, New AllGameHeaderRowChangeEvent(CType(e.Row,AllGameHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AllGameHeaderRowDeleting(Me, New AllGameHeaderRowChangeEvent(CType(e.Row,AllGameHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAllGameHeaderRow(ByVal row As AllGameHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As sollatraAllGames = New sollatraAllGames()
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
            attribute2.FixedValue = "AllGameHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class GamesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDateBowled As Global.System.Data.DataColumn
        
        Private columnLanes As Global.System.Data.DataColumn
        
        Private columnGame1 As Global.System.Data.DataColumn
        
        Private columnGame2 As Global.System.Data.DataColumn
        
        Private columnGame3 As Global.System.Data.DataColumn
        
        Private column_Event As Global.System.Data.DataColumn
        
        Private columnHeaderID As Global.System.Data.DataColumn
        
        Private columnGame4 As Global.System.Data.DataColumn
        
        Private columnGame5 As Global.System.Data.DataColumn
        
        Private columnGame6 As Global.System.Data.DataColumn
        
        Private columnGame7 As Global.System.Data.DataColumn
        
        Private columnGame8 As Global.System.Data.DataColumn
        
        Private columnGame9 As Global.System.Data.DataColumn
        
        Private columnNoGames As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
			Me.TableName = "Games"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateBowledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateBowled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Game1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Game2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Game3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _EventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Event
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeaderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Game4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Game5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Game6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Game7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Game8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Game9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoGamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoGames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GamesRow
            Get
                Return CType(Me.Rows(index),GamesRow)
            End Get
        End Property
        
        Public Event GamesRowChanging As GamesRowChangeEventHandler
        
        Public Event GamesRowChanged As GamesRowChangeEventHandler
        
        Public Event GamesRowDeleting As GamesRowChangeEventHandler
        
        Public Event GamesRowDeleted As GamesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGamesRow(ByVal row As GamesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGamesRow(ByVal DateBowled As Date, ByVal Lanes As String, ByVal Game1 As Long, ByVal Game2 As Long, ByVal Game3 As Long, ByVal _Event As String, ByVal HeaderID As Long, ByVal Game4 As Long, ByVal Game5 As Long, ByVal Game6 As Long, ByVal Game7 As Long, ByVal Game8 As Long, ByVal Game9 As Long, ByVal NoGames As Long) As GamesRow
            Dim rowGamesRow As GamesRow = CType(Me.NewRow,GamesRow)
            Dim columnValuesArray() As Object = New Object() {DateBowled, Lanes, Game1, Game2, Game3, _Event, HeaderID, Game4, Game5, Game6, Game7, Game8, Game9, NoGames}
            rowGamesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGamesRow)
            Return rowGamesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GamesDataTable = CType(MyBase.Clone,GamesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GamesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDateBowled = MyBase.Columns("DateBowled")
            Me.columnLanes = MyBase.Columns("Lanes")
            Me.columnGame1 = MyBase.Columns("Game1")
            Me.columnGame2 = MyBase.Columns("Game2")
            Me.columnGame3 = MyBase.Columns("Game3")
            Me.column_Event = MyBase.Columns("Event")
            Me.columnHeaderID = MyBase.Columns("HeaderID")
            Me.columnGame4 = MyBase.Columns("Game4")
            Me.columnGame5 = MyBase.Columns("Game5")
            Me.columnGame6 = MyBase.Columns("Game6")
            Me.columnGame7 = MyBase.Columns("Game7")
            Me.columnGame8 = MyBase.Columns("Game8")
            Me.columnGame9 = MyBase.Columns("Game9")
            Me.columnNoGames = MyBase.Columns("NoGames")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDateBowled = New Global.System.Data.DataColumn("DateBowled", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateBowled)
            Me.columnLanes = New Global.System.Data.DataColumn("Lanes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanes)
            Me.columnGame1 = New Global.System.Data.DataColumn("Game1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGame1)
            Me.columnGame2 = New Global.System.Data.DataColumn("Game2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGame2)
            Me.columnGame3 = New Global.System.Data.DataColumn("Game3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGame3)
            Me.column_Event = New Global.System.Data.DataColumn("Event", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Event.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Event")
            Me.column_Event.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_EventColumn")
            Me.column_Event.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Event")
            Me.column_Event.ExtendedProperties.Add("Generator_UserColumnName", "Event")
            MyBase.Columns.Add(Me.column_Event)
            Me.columnHeaderID = New Global.System.Data.DataColumn("HeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderID)
            Me.columnGame4 = New Global.System.Data.DataColumn("Game4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGame4)
            Me.columnGame5 = New Global.System.Data.DataColumn("Game5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGame5)
            Me.columnGame6 = New Global.System.Data.DataColumn("Game6", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGame6)
            Me.columnGame7 = New Global.System.Data.DataColumn("Game7", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGame7)
            Me.columnGame8 = New Global.System.Data.DataColumn("Game8", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGame8)
            Me.columnGame9 = New Global.System.Data.DataColumn("Game9", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGame9)
            Me.columnNoGames = New Global.System.Data.DataColumn("NoGames", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoGames)
            Me.columnDateBowled.AllowDBNull = false
            Me.columnLanes.AllowDBNull = false
            Me.columnGame1.AllowDBNull = false
            Me.columnGame1.DefaultValue = CType(0,Long)
            Me.column_Event.AllowDBNull = false
            Me.columnHeaderID.AllowDBNull = false
            Me.columnNoGames.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGamesRow() As GamesRow
            Return CType(Me.NewRow,GamesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GamesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GamesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GamesRowChanged(Me, New GamesRowChangeEvent(CType(e.Row,GamesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GamesRowChanging(Me, New GamesRowChangeEvent(CType(e.Row,GamesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GamesRowDeleted(Me, New GamesRowChangeEvent(CType(e.Row,GamesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GamesRowDeleting(Me, New GamesRowChangeEvent(CType(e.Row,GamesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGamesRow(ByVal row As GamesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As sollatraAllGames = New sollatraAllGames()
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
            attribute2.FixedValue = "GamesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AllGameHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableAllGameHeader As AllGameHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAllGameHeader = CType(Me.Table,AllGameHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeaderID() As Long
            Get
                Return CType(Me(Me.tableAllGameHeader.HeaderIDColumn),Long)
            End Get
            Set
                Me(Me.tableAllGameHeader.HeaderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaneCondition() As String
            Get
                Return CType(Me(Me.tableAllGameHeader.LaneConditionColumn),String)
            End Get
            Set
                Me(Me.tableAllGameHeader.LaneConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FromDate() As Date
            Get
                Return CType(Me(Me.tableAllGameHeader.FromDateColumn),Date)
            End Get
            Set
                Me(Me.tableAllGameHeader.FromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToDate() As Date
            Get
                Return CType(Me(Me.tableAllGameHeader.ToDateColumn),Date)
            End Get
            Set
                Me(Me.tableAllGameHeader.ToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BowlerName() As String
            Get
                Return CType(Me(Me.tableAllGameHeader.BowlerNameColumn),String)
            End Get
            Set
                Me(Me.tableAllGameHeader.BowlerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighGame() As Long
            Get
                Return CType(Me(Me.tableAllGameHeader.HighGameColumn),Long)
            End Get
            Set
                Me(Me.tableAllGameHeader.HighGameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighSeries() As Long
            Get
                Return CType(Me(Me.tableAllGameHeader.HighSeriesColumn),Long)
            End Get
            Set
                Me(Me.tableAllGameHeader.HighSeriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LowGame() As Long
            Get
                Return CType(Me(Me.tableAllGameHeader.LowGameColumn),Long)
            End Get
            Set
                Me(Me.tableAllGameHeader.LowGameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LowSeries() As Long
            Get
                Return CType(Me(Me.tableAllGameHeader.LowSeriesColumn),Long)
            End Get
            Set
                Me(Me.tableAllGameHeader.LowSeriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighGameDt() As Date
            Get
                Return CType(Me(Me.tableAllGameHeader.HighGameDtColumn),Date)
            End Get
            Set
                Me(Me.tableAllGameHeader.HighGameDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighSeriesDt() As Date
            Get
                Return CType(Me(Me.tableAllGameHeader.HighSeriesDtColumn),Date)
            End Get
            Set
                Me(Me.tableAllGameHeader.HighSeriesDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LowGameDt() As Date
            Get
                Return CType(Me(Me.tableAllGameHeader.LowGameDtColumn),Date)
            End Get
            Set
                Me(Me.tableAllGameHeader.LowGameDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LowSeriesDt() As Date
            Get
                Return CType(Me(Me.tableAllGameHeader.LowSeriesDtColumn),Date)
            End Get
            Set
                Me(Me.tableAllGameHeader.LowSeriesDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ball() As String
            Get
                Return CType(Me(Me.tableAllGameHeader.BallColumn),String)
            End Get
            Set
                Me(Me.tableAllGameHeader.BallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrikePerc() As String
            Get
                Return CType(Me(Me.tableAllGameHeader.StrikePercColumn),String)
            End Get
            Set
                Me(Me.tableAllGameHeader.StrikePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SinglePinPerc() As String
            Get
                Return CType(Me(Me.tableAllGameHeader.SinglePinPercColumn),String)
            End Get
            Set
                Me(Me.tableAllGameHeader.SinglePinPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoGames() As Long
            Get
                Return CType(Me(Me.tableAllGameHeader.NoGamesColumn),Long)
            End Get
            Set
                Me(Me.tableAllGameHeader.NoGamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ByLaneCondition() As Boolean
            Get
                Return CType(Me(Me.tableAllGameHeader.ByLaneConditionColumn),Boolean)
            End Get
            Set
                Me(Me.tableAllGameHeader.ByLaneConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ByDate() As Boolean
            Get
                Return CType(Me(Me.tableAllGameHeader.ByDateColumn),Boolean)
            End Get
            Set
                Me(Me.tableAllGameHeader.ByDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowLaneCondition() As Boolean
            Get
                Return CType(Me(Me.tableAllGameHeader.ShowLaneConditionColumn),Boolean)
            End Get
            Set
                Me(Me.tableAllGameHeader.ShowLaneConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxNoGames() As Long
            Get
                Return CType(Me(Me.tableAllGameHeader.MaxNoGamesColumn),Long)
            End Get
            Set
                Me(Me.tableAllGameHeader.MaxNoGamesColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GamesRow
        Inherits Global.System.Data.DataRow
        
        Private tableGames As GamesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGames = CType(Me.Table,GamesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateBowled() As Date
            Get
                Return CType(Me(Me.tableGames.DateBowledColumn),Date)
            End Get
            Set
                Me(Me.tableGames.DateBowledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lanes() As String
            Get
                Return CType(Me(Me.tableGames.LanesColumn),String)
            End Get
            Set
                Me(Me.tableGames.LanesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Game1() As Long
            Get
                Return CType(Me(Me.tableGames.Game1Column),Long)
            End Get
            Set
                Me(Me.tableGames.Game1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Game2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGames.Game2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Game2' in table 'Games' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGames.Game2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Game3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGames.Game3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Game3' in table 'Games' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGames.Game3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Event() As String
            Get
                Return CType(Me(Me.tableGames._EventColumn),String)
            End Get
            Set
                Me(Me.tableGames._EventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeaderID() As Long
            Get
                Return CType(Me(Me.tableGames.HeaderIDColumn),Long)
            End Get
            Set
                Me(Me.tableGames.HeaderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Game4() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGames.Game4Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Game4' in table 'Games' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGames.Game4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Game5() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGames.Game5Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Game5' in table 'Games' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGames.Game5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Game6() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGames.Game6Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Game6' in table 'Games' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGames.Game6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Game7() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGames.Game7Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Game7' in table 'Games' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGames.Game7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Game8() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGames.Game8Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Game8' in table 'Games' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGames.Game8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Game9() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGames.Game9Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Game9' in table 'Games' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGames.Game9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoGames() As Long
            Get
                Return CType(Me(Me.tableGames.NoGamesColumn),Long)
            End Get
            Set
                Me(Me.tableGames.NoGamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGame2Null() As Boolean
            Return Me.IsNull(Me.tableGames.Game2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGame2Null()
            Me(Me.tableGames.Game2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGame3Null() As Boolean
            Return Me.IsNull(Me.tableGames.Game3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGame3Null()
            Me(Me.tableGames.Game3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGame4Null() As Boolean
            Return Me.IsNull(Me.tableGames.Game4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGame4Null()
            Me(Me.tableGames.Game4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGame5Null() As Boolean
            Return Me.IsNull(Me.tableGames.Game5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGame5Null()
            Me(Me.tableGames.Game5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGame6Null() As Boolean
            Return Me.IsNull(Me.tableGames.Game6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGame6Null()
            Me(Me.tableGames.Game6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGame7Null() As Boolean
            Return Me.IsNull(Me.tableGames.Game7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGame7Null()
            Me(Me.tableGames.Game7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGame8Null() As Boolean
            Return Me.IsNull(Me.tableGames.Game8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGame8Null()
            Me(Me.tableGames.Game8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGame9Null() As Boolean
            Return Me.IsNull(Me.tableGames.Game9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGame9Null()
            Me(Me.tableGames.Game9Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AllGameHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AllGameHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AllGameHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AllGameHeaderRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GamesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GamesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GamesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GamesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
