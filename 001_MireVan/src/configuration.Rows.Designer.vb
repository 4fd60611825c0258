Partial Public Class configuration
    Inherits Global.System.Data.DataSet
    
    Partial Public Class settingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "settingDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class configSectionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableconfigSections As configSectionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableconfigSections = CType(Me.Table,configSectionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property configSections_Id() As Integer
            Get
                Return CType(Me(Me.tableconfigSections.configSections_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableconfigSections.configSections_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetsectionGroupRows() As sectionGroupRow()
            If (Me.Table.ChildRelations("configSections_sectionGroup") Is Nothing) Then
                Return New sectionGroupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("configSections_sectionGroup")),sectionGroupRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sectionGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tablesectionGroup As sectionGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesectionGroup = CType(Me.Table,sectionGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sectionGroup_Id() As Integer
            Get
                Return CType(Me(Me.tablesectionGroup.sectionGroup_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablesectionGroup.sectionGroup_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesectionGroup.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'sectionGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesectionGroup.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tablesectionGroup.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'sectionGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesectionGroup.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property configSections_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesectionGroup.configSections_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'configSections_Id' in table 'sectionGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesectionGroup.configSections_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property configSectionsRow() As configSectionsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("configSections_sectionGroup")),configSectionsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("configSections_sectionGroup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablesectionGroup.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablesectionGroup.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tablesectionGroup.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tablesectionGroup.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsconfigSections_IdNull() As Boolean
            Return Me.IsNull(Me.tablesectionGroup.configSections_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetconfigSections_IdNull()
            Me(Me.tablesectionGroup.configSections_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetsectionRows() As sectionRow()
            If (Me.Table.ChildRelations("sectionGroup_section") Is Nothing) Then
                Return New sectionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("sectionGroup_section")),sectionRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sectionRow
        Inherits Global.System.Data.DataRow
        
        Private tablesection As sectionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesection = CType(Me.Table,sectionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesection.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'section' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesection.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tablesection.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'section' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesection.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property allowExeDefinition() As String
            Get
                Try 
                    Return CType(Me(Me.tablesection.allowExeDefinitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'allowExeDefinition' in table 'section' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesection.allowExeDefinitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property requirePermission() As String
            Get
                Try 
                    Return CType(Me(Me.tablesection.requirePermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'requirePermission' in table 'section' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesection.requirePermissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sectionGroup_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesection.sectionGroup_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sectionGroup_Id' in table 'section' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesection.sectionGroup_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sectionGroupRow() As sectionGroupRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("sectionGroup_section")),sectionGroupRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("sectionGroup_section"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablesection.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablesection.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tablesection.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tablesection.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsallowExeDefinitionNull() As Boolean
            Return Me.IsNull(Me.tablesection.allowExeDefinitionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetallowExeDefinitionNull()
            Me(Me.tablesection.allowExeDefinitionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrequirePermissionNull() As Boolean
            Return Me.IsNull(Me.tablesection.requirePermissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrequirePermissionNull()
            Me(Me.tablesection.requirePermissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssectionGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tablesection.sectionGroup_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsectionGroup_IdNull()
            Me(Me.tablesection.sectionGroup_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _system_diagnosticsRow
        Inherits Global.System.Data.DataRow
        
        Private table_system_diagnostics As _system_diagnosticsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_system_diagnostics = CType(Me.Table,_system_diagnosticsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _system_diagnostics_Id() As Integer
            Get
                Return CType(Me(Me.table_system_diagnostics._system_diagnostics_IdColumn),Integer)
            End Get
            Set
                Me(Me.table_system_diagnostics._system_diagnostics_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetsourcesRows() As sourcesRow()
            If (Me.Table.ChildRelations("system.diagnostics_sources") Is Nothing) Then
                Return New sourcesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("system.diagnostics_sources")),sourcesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetswitchesRows() As switchesRow()
            If (Me.Table.ChildRelations("system.diagnostics_switches") Is Nothing) Then
                Return New switchesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("system.diagnostics_switches")),switchesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetsharedListenersRows() As sharedListenersRow()
            If (Me.Table.ChildRelations("system.diagnostics_sharedListeners") Is Nothing) Then
                Return New sharedListenersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("system.diagnostics_sharedListeners")),sharedListenersRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sourcesRow
        Inherits Global.System.Data.DataRow
        
        Private tablesources As sourcesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesources = CType(Me.Table,sourcesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sources_Id() As Integer
            Get
                Return CType(Me(Me.tablesources.sources_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablesources.sources_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _system_diagnostics_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesources._system_diagnostics_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system.diagnostics_Id' in table 'sources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesources._system_diagnostics_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _system_diagnosticsRow() As _system_diagnosticsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("system.diagnostics_sources")),_system_diagnosticsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("system.diagnostics_sources"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_system_diagnostics_IdNull() As Boolean
            Return Me.IsNull(Me.tablesources._system_diagnostics_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_system_diagnostics_IdNull()
            Me(Me.tablesources._system_diagnostics_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetsourceRows() As sourceRow()
            If (Me.Table.ChildRelations("sources_source") Is Nothing) Then
                Return New sourceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("sources_source")),sourceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sourceRow
        Inherits Global.System.Data.DataRow
        
        Private tablesource As sourceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesource = CType(Me.Table,sourceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property source_Id() As Integer
            Get
                Return CType(Me(Me.tablesource.source_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablesource.source_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesource.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'source' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesource.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property switchName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesource.switchNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'switchName' in table 'source' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesource.switchNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sources_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesource.sources_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sources_Id' in table 'source' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesource.sources_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sourcesRow() As sourcesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("sources_source")),sourcesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("sources_source"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablesource.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablesource.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsswitchNameNull() As Boolean
            Return Me.IsNull(Me.tablesource.switchNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetswitchNameNull()
            Me(Me.tablesource.switchNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issources_IdNull() As Boolean
            Return Me.IsNull(Me.tablesource.sources_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsources_IdNull()
            Me(Me.tablesource.sources_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetlistenersRows() As listenersRow()
            If (Me.Table.ChildRelations("source_listeners") Is Nothing) Then
                Return New listenersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("source_listeners")),listenersRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class listenersRow
        Inherits Global.System.Data.DataRow
        
        Private tablelisteners As listenersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelisteners = CType(Me.Table,listenersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property listeners_Id() As Integer
            Get
                Return CType(Me(Me.tablelisteners.listeners_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablelisteners.listeners_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property source_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelisteners.source_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'source_Id' in table 'listeners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelisteners.source_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sourceRow() As sourceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("source_listeners")),sourceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("source_listeners"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issource_IdNull() As Boolean
            Return Me.IsNull(Me.tablelisteners.source_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsource_IdNull()
            Me(Me.tablelisteners.source_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetaddRows() As addRow()
            If (Me.Table.ChildRelations("listeners_add") Is Nothing) Then
                Return New addRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("listeners_add")),addRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class addRow
        Inherits Global.System.Data.DataRow
        
        Private tableadd As addDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableadd = CType(Me.Table,addDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tableadd.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadd.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property listeners_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableadd.listeners_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'listeners_Id' in table 'add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadd.listeners_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property value() As String
            Get
                Try 
                    Return CType(Me(Me.tableadd.valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'value' in table 'add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadd.valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property switches_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableadd.switches_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'switches_Id' in table 'add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadd.switches_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tableadd.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadd.typeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
