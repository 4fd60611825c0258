' Holds the typed tables of a configuration DataSet, in which configuration sections and section
' groups are stored as related rows. Each table builds its columns in InitClass when it is created
' new. After deserialization or cloning, InitVars instead rebinds the cached column fields by
' name, so the typed column properties and row casts stay valid. Rows link upward through hidden
' integer keys: a sectionGroup row carries the id of its configSections parent, and a section row
' carries the sectionGroup_Id of its group. Base row-change notifications are raised again as
' typed events. The static GetTypedTableSchema methods supply an XML schema type and add the
' DataSet's schema to the caller's set unless a matching one is already there.
Option Strict Off
Option Explicit On

Partial Public Class configuration
    Inherits Global.System.Data.DataSet
    
    Partial Public Class configSectionsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the schema type used when this table is serialized to XML. The type is a sequence
        ''' that accepts any number of XML Schema elements followed by a DiffGram element, plus
        ''' fixed attributes that name the DataSet namespace and this table type. As a side effect
        ''' it makes sure the caller's XmlSchemaSet holds the DataSet's schema, adding it unless an
        ''' entry under the same target namespace writes out the same bytes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A DataSet instance is created only to read its Namespace and its serializable
            ' schema; nothing else from it is kept.
            Dim ds As configuration = New configuration()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so the inline
            ' schema part may hold any number of elements, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of 1, with MaxOccurs left at its default of 1, requires exactly one
            ' element from the DiffGram namespace.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values tie the serialized content to this DataSet's namespace and,
            ' below, to this particular typed table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "configSectionsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when the set already has schemas for this target
            ' namespace; otherwise control falls straight through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once and serves as the reference for
                    ' every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so bytes left over from a longer
                        ' earlier schema cannot pad out a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be equal, so the byte loop is skipped
                        ' for them. Both positions are rewound because Write left them at the end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or when a pair
                            ' of bytes differs. For two 10-byte streams that differ at index 3,
                            ' reading index 3 moves Position to 4, the comparison fails, and the
                            ' loop exits with Position at 4.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the method returns
                            ' without adding, so the same schema is not registered twice. In the
                            ' example above, 4 is not 10, so the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the DataSet schema
            ' is added to the caller's set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class sectionGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references read by the typed properties. InitClass creates them for a new
        ''' table, and InitVars reads them again by name after deserialization or Clone.
        ''' </summary>
        Private columnsectionGroup_Id As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnconfigSections_Id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass, so columns, the constraint and column settings are
        ''' applied as a single initialization batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sectionGroup"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table but creates no columns, so the column
        ''' fields stay Nothing here. CaseSensitive, Locale and Namespace are copied only when they
        ''' differ from the source's DataSet, so values inherited there are not fixed on this table.
        ''' The source must belong to a DataSet, because its DataSet is read. Locale is compared by
        ''' its culture name string.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized state, and InitVars
        ''' then binds the cached fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sectionGroup_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsectionGroup_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property configSections_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconfigSections_Id
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from property browsers. It returns the live count of the Rows collection, which
        ''' still includes rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. The cast holds because NewRowFromBuilder makes
        ''' every row of this table a sectionGroupRow; an index outside 0 to Count-1 throws from the
        ''' Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sectionGroupRow
            Get
                Return CType(Me.Rows(index),sectionGroupRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the OnRow overrides below after
        ''' the base notification has run.
        ''' </summary>
        Public Event sectionGroupRowChanging As sectionGroupRowChangeEventHandler
        
        Public Event sectionGroupRowChanged As sectionGroupRowChangeEventHandler
        
        Public Event sectionGroupRowDeleting As sectionGroupRowChangeEventHandler
        
        Public Event sectionGroupRowDeleted As sectionGroupRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsectionGroupRow(ByVal row As sectionGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills the row in column order: sectionGroup_Id, name, type, configSections_Id. The
        ''' Nothing in slot 0 leaves the auto-increment value in place. Slot 3 takes the parent
        ''' row's first column value; for a parent whose first column holds 5, the new row's
        ''' configSections_Id is 5. With no parent, configSections_Id stays null. The row is added
        ''' to the table before it is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsectionGroupRow(ByVal name As String, ByVal type As String, ByVal parentconfigSectionsRowByconfigSections_sectionGroup As configSectionsRow) As sectionGroupRow
            Dim rowsectionGroupRow As sectionGroupRow = CType(Me.NewRow,sectionGroupRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, name, type, Nothing}
            If (Not (parentconfigSectionsRowByconfigSections_sectionGroup) Is Nothing) Then
                columnValuesArray(3) = parentconfigSectionsRowByconfigSections_sectionGroup(0)
            End If
            rowsectionGroupRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsectionGroupRow)
            Return rowsectionGroupRow
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying row collection, so items come back as DataRow and must be cast
        ''' to sectionGroupRow by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a fresh instance obtained from CreateInstance.
        ''' InitVars then points the clone's cached fields at the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sectionGroupDataTable = CType(MyBase.Clone,sectionGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create this typed table, rather than a plain DataTable, whenever it
        ''' needs a fresh instance, as Clone does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sectionGroupDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by the exact names InitClass gives them. Renaming a column in only one
        ''' of the two places leaves a field Nothing and breaks its typed property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsectionGroup_Id = MyBase.Columns("sectionGroup_Id")
            Me.columnname = MyBase.Columns("name")
            Me.columntype = MyBase.Columns("type")
            Me.columnconfigSections_Id = MyBase.Columns("configSections_Id")
        End Sub
        
        ''' <summary>
        ''' The two id columns are mapped as Hidden, while name and type are mapped to XML
        ''' attributes. The constraint's True argument makes sectionGroup_Id the primary key.
        ''' AutoIncrement, with its default seed of 0 and step of 1, numbers new rows 0, 1, 2 and so
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsectionGroup_Id = New Global.System.Data.DataColumn("sectionGroup_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnsectionGroup_Id)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnname)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columntype)
            Me.columnconfigSections_Id = New Global.System.Data.DataColumn("configSections_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnconfigSections_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsectionGroup_Id}, true))
            Me.columnsectionGroup_Id.AutoIncrement = true
            Me.columnsectionGroup_Id.AllowDBNull = false
            Me.columnsectionGroup_Id.Unique = true
            ' An empty column namespace keeps these attributes unqualified in the XML, whatever
            ' namespace the table has.
            Me.columnname.Namespace = ""
            Me.columntype.Namespace = ""
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with default values; it becomes part of the table only after it
        ''' is passed to AddsectionGroupRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsectionGroupRow() As sectionGroupRow
            Return CType(Me.NewRow,sectionGroupRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow, and every row the base table creates, a sectionGroupRow; the casts in Item
        ''' and in the event overrides depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sectionGroupRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table; it must agree with the type built in
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sectionGroupRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first. The typed event is raised only when its backing field shows
        ''' subscribers, and its argument wraps the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sectionGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent sectionGroupRowChanged(Me, New sectionGroupRowChangeEvent(CType(e.Row,sectionGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, applied to the phase before a row change is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sectionGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent sectionGroupRowChanging(Me, New sectionGroupRowChangeEvent(CType(e.Row,sectionGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised after a row has been deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sectionGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent sectionGroupRowDeleted(Me, New sectionGroupRowChangeEvent(CType(e.Row,sectionGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised before a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sectionGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent sectionGroupRowDeleting(Me, New sectionGroupRowChangeEvent(CType(e.Row,sectionGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' deleted row is left for change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesectionGroupRow(ByVal row As sectionGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema-provider procedure as in configSectionsDataTable, named by this class's
        ''' XmlSchemaProviderAttribute; only the fixed tableTypeName differs. Because the
        ''' existing-schema check compares written bytes, a set that holds a different schema under
        ''' the same namespace still gets this DataSet's schema added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As configuration = New configuration()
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
            attribute2.FixedValue = "sectionGroupDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sectionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. Unlike sectionGroup, this table has no id of its own, only the
        ''' sectionGroup_Id link to its owning group.
        ''' </summary>
        Private columnname As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnallowExeDefinition As Global.System.Data.DataColumn
        
        Private columnrequirePermission As Global.System.Data.DataColumn
        
        Private columnsectionGroup_Id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the section table with its five columns inside a single BeginInit and EndInit
        ''' batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "section"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Follows the same copy rules as sectionGroupDataTable's conversion constructor: no
        ''' columns are created, and the source table must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Restores the serialized table, then binds the five cached column fields to the restored
        ''' columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property allowExeDefinitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnallowExeDefinition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property requirePermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrequirePermission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sectionGroup_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsectionGroup_Id
            End Get
        End Property
        
        ''' <summary>
        ''' Live row count, including rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast to sectionRow relies on NewRowFromBuilder; an index out of range throws from
        ''' the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sectionRow
            Get
                Return CType(Me.Rows(index),sectionRow)
            End Get
        End Property
        
        Public Event sectionRowChanging As sectionRowChangeEventHandler
        
        Public Event sectionRowChanged As sectionRowChangeEventHandler
        
        Public Event sectionRowDeleting As sectionRowChangeEventHandler
        
        Public Event sectionRowDeleted As sectionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsectionRow(ByVal row As sectionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills the row in column order: name, type, allowExeDefinition, requirePermission,
        ''' sectionGroup_Id. The last slot takes the parent's first column, which in
        ''' sectionGroupDataTable is sectionGroup_Id; for a group row with id 2, the new section's
        ''' sectionGroup_Id is 2. Without a parent it stays null. allowExeDefinition and
        ''' requirePermission are stored as the strings given, with no parsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsectionRow(ByVal name As String, ByVal type As String, ByVal allowExeDefinition As String, ByVal requirePermission As String, ByVal parentsectionGroupRowBysectionGroup_section As sectionGroupRow) As sectionRow
            Dim rowsectionRow As sectionRow = CType(Me.NewRow,sectionRow)
            Dim columnValuesArray() As Object = New Object() {name, type, allowExeDefinition, requirePermission, Nothing}
            If (Not (parentsectionGroupRowBysectionGroup_section) Is Nothing) Then
                columnValuesArray(4) = parentsectionGroupRowBysectionGroup_section(0)
            End If
            rowsectionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsectionRow)
            Return rowsectionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones through CreateInstance, then rebinds the cached fields so they refer to the
        ''' clone's columns and not to this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sectionDataTable = CType(MyBase.Clone,sectionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sectionDataTable()
        End Function
        
        ''' <summary>
        ''' Column names here must match those used in InitClass, or the matching typed property
        ''' returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnname = MyBase.Columns("name")
            Me.columntype = MyBase.Columns("type")
            Me.columnallowExeDefinition = MyBase.Columns("allowExeDefinition")
            Me.columnrequirePermission = MyBase.Columns("requirePermission")
            Me.columnsectionGroup_Id = MyBase.Columns("sectionGroup_Id")
        End Sub
        
        ''' <summary>
        ''' Adds no key, unique constraint or auto-increment, so sections may repeat any values.
        ''' sectionGroup_Id is Hidden and may be null, while the four string columns map to
        ''' unqualified XML attributes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnname)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columntype)
            Me.columnallowExeDefinition = New Global.System.Data.DataColumn("allowExeDefinition", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnallowExeDefinition)
            Me.columnrequirePermission = New Global.System.Data.DataColumn("requirePermission", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnrequirePermission)
            Me.columnsectionGroup_Id = New Global.System.Data.DataColumn("sectionGroup_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnsectionGroup_Id)
            Me.columnname.Namespace = ""
            Me.columntype.Namespace = ""
            Me.columnallowExeDefinition.Namespace = ""
            Me.columnrequirePermission.Namespace = ""
        End Sub
        
        ''' <summary>
        ''' Returns a detached sectionRow; it joins the table only through AddsectionRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsectionRow() As sectionRow
            Return CType(Me.NewRow,sectionRow)
        End Function
        
        ''' <summary>
        ''' Makes every row this table creates a sectionRow, which Item and the typed events cast
        ''' to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sectionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sectionRow)
        End Function
        
        ''' <summary>
        ''' Base handler first, then the typed event, raised only when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sectionRowChangedEvent) Is Nothing) Then
                RaiseEvent sectionRowChanged(Me, New sectionRowChangeEvent(CType(e.Row,sectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sectionRowChangingEvent) Is Nothing) Then
                RaiseEvent sectionRowChanging(Me, New sectionRowChangeEvent(CType(e.Row,sectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sectionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sectionRowDeleted(Me, New sectionRowChangeEvent(CType(e.Row,sectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sectionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sectionRowDeleting(Me, New sectionRowChangeEvent(CType(e.Row,sectionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the table outright rather than marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesectionRow(ByVal row As sectionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
