Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data: one bowler's tournaments, tournament
'''days, games and frames, as written to Tournaments\&lt;bowler&gt;.&lt;tournament&gt;.xml.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sollatraTournaments")>  _
Partial Public Class sollatraTournaments
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each DocumentN table field is followed by the tblX table it nests. InitClass assigns all
    ''' eight fields and adds their tables in this order.
    ''' </summary>
    Private tableDocument As DocumentDataTable
    
    Private tabletblGames As tblGamesDataTable
    
    Private tableDocument1 As Document1DataTable
    
    Private tabletblFrames As tblFramesDataTable
    
    Private tableDocument2 As Document2DataTable
    
    Private tabletblTournaments As tblTournamentsDataTable
    
    Private tableDocument3 As Document3DataTable
    
    Private tabletblTournamentDays As tblTournamentDaysDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the DataSet's tables, constraints and
        ' relations are set up as one initialization.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this DataSet's schema to an in-memory stream and reads it back, so the XmlSchema
        ' returned describes exactly the tables and relations built in InitClass.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Moves back to the start of what the writer produced. Otherwise the reader would begin at
        ' the end of the stream and read nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "sollatraTournaments"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sollatraTournaments.xsd"
        ' Constraints are checked as rows change. A tblTournamentDays row whose Document3_Id names
        ' no Document3 row is refused, but one with an empty Document3_Id is accepted.
        Me.EnforceConstraints = true
        ' All tables are added before any AddRelation call, since a relation can only link columns
        ' of tables already in this DataSet.
        Me.tableDocument = New DocumentDataTable
        MyBase.Tables.Add(Me.tableDocument)
        Me.tabletblGames = New tblGamesDataTable
        MyBase.Tables.Add(Me.tabletblGames)
        Me.tableDocument1 = New Document1DataTable
        MyBase.Tables.Add(Me.tableDocument1)
        Me.tabletblFrames = New tblFramesDataTable
        MyBase.Tables.Add(Me.tabletblFrames)
        Me.tableDocument2 = New Document2DataTable
        MyBase.Tables.Add(Me.tableDocument2)
        Me.tabletblTournaments = New tblTournamentsDataTable
        MyBase.Tables.Add(Me.tabletblTournaments)
        Me.tableDocument3 = New Document3DataTable
        MyBase.Tables.Add(Me.tableDocument3)
        Me.tabletblTournamentDays = New tblTournamentDaysDataTable
        MyBase.Tables.Add(Me.tabletblTournamentDays)
        ' Each DocumentN row holds its tblX rows through DocumentN_Id. Rows added without a
        ' parent keep DocumentN_Id empty and are written at the top level of the file.
        Me.AddRelation("Document_tblGames", Me.tableDocument.Document_IdColumn, Me.tabletblGames.Document_IdColumn)
        Me.AddRelation("Document1_tblFrames", Me.tableDocument1.Document1_IdColumn, Me.tabletblFrames.Document1_IdColumn)
        Me.AddRelation("Document2_tblTournaments", Me.tableDocument2.Document2_IdColumn, Me.tabletblTournaments.Document2_IdColumn)
        Me.AddRelation("Document3_tblTournamentDays", Me.tableDocument3.Document3_IdColumn, Me.tabletblTournamentDays.Document3_IdColumn)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub AddRelation(ByVal name As String, ByVal parent As Global.System.Data.DataColumn, ByVal child As Global.System.Data.DataColumn)
        ' Creates a foreign-key constraint and a relation on one parent and child column pair, for
        ' example Document2.Document2_Id and tblTournaments.Document2_Id.
        Dim fkc As Global.System.Data.ForeignKeyConstraint = New Global.System.Data.ForeignKeyConstraint(name, New Global.System.Data.DataColumn() {parent}, New Global.System.Data.DataColumn() {child})
        child.Table.Constraints.Add(fkc)
        ' AcceptChanges or RejectChanges on a parent row does not spread to its child rows.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Removing a parent row removes its children, and a new DocumentN_Id on the parent is
        ' copied into each child.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' Passing false here stops the relation from adding constraints of its own, because fkc
        ' was already added for this column pair.
        Dim relation As Global.System.Data.DataRelation = New Global.System.Data.DataRelation(name, New Global.System.Data.DataColumn() {parent}, New Global.System.Data.DataColumn() {child}, false)
        ' Child rows are written inside their parent's element by WriteXml, and ReadXml fills the
        ' child's DocumentN_Id from that nesting.
        relation.Nested = true
        Me.Relations.Add(relation)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblGamesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TableName is both the element name of this table's rows in the XML file and the name
            ' Tables("tblGames") looks it up by.
            Me.TableName = "tblGames"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Each column property returns the table's own DataColumn, so callers can use it without a
        ''' lookup by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GameIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGameID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GameNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGameNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PracticeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TournamentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTournamentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeagueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeagueID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScoreStyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScoreStyle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScore
            End Get
        End Property
        
        ''' <summary>
        ''' This is the child side of Document_tblGames, the column that the cascade rules set in
        ''' AddRelation apply to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Document_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocument_Id
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class DocumentDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Holds the Document_Id column. InitClass creates it and InitVars looks it up again by
        ''' name after cloning.
        ''' </summary>
        Private columnDocument_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Document"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Document_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocument_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone makes the copy through CreateInstance and then copies this table's
            ' schema into it.
            Dim cln As DocumentDataTable = CType(MyBase.Clone,DocumentDataTable)
            ' Repoints columnDocument_Id at the copy's own Document_Id column, so the copy's
            ' Document_IdColumn does not hand back a column of the source table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base DataTable when it needs a new table of this typed class, for
            ' example while cloning.
            Return New DocumentDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' When no column is named Document_Id, Columns returns Nothing and the field is left
            ' as Nothing.
            Me.columnDocument_Id = MyBase.Columns("Document_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' MappingType.Hidden means Document_Id is not written as an element or attribute of
            ' its own. In the XML it exists only as the nesting of child rows.
            Me.columnDocument_Id = New Global.System.Data.DataColumn("Document_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDocument_Id)
            ' True here makes this unique constraint the primary key of the table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocument_Id}, true))
            ' With the default seed 0 and step 1, the first Document row gets Document_Id 0 and
            ' the next gets 1, so parent IDs never repeat within the table.
            Me.columnDocument_Id.AutoIncrement = true
            ' Both settings restate the primary key's rules: Document_Id may be neither empty nor
            ' duplicated.
            Me.columnDocument_Id.AllowDBNull = false
            Me.columnDocument_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow, so each row this table creates is a DocumentRow.
            Return New DocumentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports to the base DataTable which row class this table uses.
            Return GetType(DocumentRow)
        End Function
    End Class
End Class
