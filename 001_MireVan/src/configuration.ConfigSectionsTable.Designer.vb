Option Strict On
Option Explicit On

Partial Public Class configuration
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "configuration"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableconfigSections = New configSectionsDataTable()
        MyBase.Tables.Add(Me.tableconfigSections)
        Me.tablesectionGroup = New sectionGroupDataTable()
        MyBase.Tables.Add(Me.tablesectionGroup)
        Me.tablesection = New sectionDataTable()
        MyBase.Tables.Add(Me.tablesection)
        Me.table_system_diagnostics = New _system_diagnosticsDataTable()
        MyBase.Tables.Add(Me.table_system_diagnostics)
        Me.tablesources = New sourcesDataTable()
        MyBase.Tables.Add(Me.tablesources)
        Me.tablesource = New sourceDataTable()
        MyBase.Tables.Add(Me.tablesource)
        Me.tablelisteners = New listenersDataTable()
        MyBase.Tables.Add(Me.tablelisteners)
        Me.tableadd = New addDataTable()
        MyBase.Tables.Add(Me.tableadd)
        Me.tableswitches = New switchesDataTable()
        MyBase.Tables.Add(Me.tableswitches)
        Me.tablesharedListeners = New sharedListenersDataTable()
        MyBase.Tables.Add(Me.tablesharedListeners)
        Me.tableuserSettings = New userSettingsDataTable()
        MyBase.Tables.Add(Me.tableuserSettings)
        Me.table_MireVan_My_MySettings = New _MireVan_My_MySettingsDataTable()
        MyBase.Tables.Add(Me.table_MireVan_My_MySettings)
        Me.tablesetting = New settingDataTable()
        MyBase.Tables.Add(Me.tablesetting)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("configSections_sectionGroup", New Global.System.Data.DataColumn() {Me.tableconfigSections.configSections_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesectionGroup.configSections_IdColumn})
        Me.tablesectionGroup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("sectionGroup_section", New Global.System.Data.DataColumn() {Me.tablesectionGroup.sectionGroup_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesection.sectionGroup_IdColumn})
        Me.tablesection.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("system.diagnostics_sources", New Global.System.Data.DataColumn() {Me.table_system_diagnostics._system_diagnostics_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesources._system_diagnostics_IdColumn})
        Me.tablesources.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("sources_source", New Global.System.Data.DataColumn() {Me.tablesources.sources_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesource.sources_IdColumn})
        Me.tablesource.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("source_listeners", New Global.System.Data.DataColumn() {Me.tablesource.source_IdColumn}, New Global.System.Data.DataColumn() {Me.tablelisteners.source_IdColumn})
        Me.tablelisteners.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("listeners_add", New Global.System.Data.DataColumn() {Me.tablelisteners.listeners_IdColumn}, New Global.System.Data.DataColumn() {Me.tableadd.listeners_IdColumn})
        Me.tableadd.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("switches_add", New Global.System.Data.DataColumn() {Me.tableswitches.switches_IdColumn}, New Global.System.Data.DataColumn() {Me.tableadd.switches_IdColumn})
        Me.tableadd.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("sharedListeners_add", New Global.System.Data.DataColumn() {Me.tablesharedListeners.sharedListeners_IdColumn}, New Global.System.Data.DataColumn() {Me.tableadd.sharedListeners_IdColumn})
        Me.tableadd.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("system.diagnostics_switches", New Global.System.Data.DataColumn() {Me.table_system_diagnostics._system_diagnostics_IdColumn}, New Global.System.Data.DataColumn() {Me.tableswitches._system_diagnostics_IdColumn})
        Me.tableswitches.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("system.diagnostics_sharedListeners", New Global.System.Data.DataColumn() {Me.table_system_diagnostics._system_diagnostics_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesharedListeners._system_diagnostics_IdColumn})
        Me.tablesharedListeners.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("userSettings_MireVan.My.MySettings", New Global.System.Data.DataColumn() {Me.tableuserSettings.userSettings_IdColumn}, New Global.System.Data.DataColumn() {Me.table_MireVan_My_MySettings.userSettings_IdColumn})
        Me.table_MireVan_My_MySettings.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MireVan.My.MySettings_setting", New Global.System.Data.DataColumn() {Me.table_MireVan_My_MySettings._MireVan_My_MySettings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesetting._MireVan_My_MySettings_IdColumn})
        Me.tablesetting.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationconfigSections_sectionGroup = New Global.System.Data.DataRelation("configSections_sectionGroup", New Global.System.Data.DataColumn() {Me.tableconfigSections.configSections_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesectionGroup.configSections_IdColumn}, false)
        Me.relationconfigSections_sectionGroup.Nested = true
        Me.Relations.Add(Me.relationconfigSections_sectionGroup)
        Me.relationsectionGroup_section = New Global.System.Data.DataRelation("sectionGroup_section", New Global.System.Data.DataColumn() {Me.tablesectionGroup.sectionGroup_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesection.sectionGroup_IdColumn}, false)
        Me.relationsectionGroup_section.Nested = true
        Me.Relations.Add(Me.relationsectionGroup_section)
        Me._relationsystem_diagnostics_sources = New Global.System.Data.DataRelation("system.diagnostics_sources", New Global.System.Data.DataColumn() {Me.table_system_diagnostics._system_diagnostics_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesources._system_diagnostics_IdColumn}, false)
        Me._relationsystem_diagnostics_sources.Nested = true
        Me.Relations.Add(Me._relationsystem_diagnostics_sources)
        Me.relationsources_source = New Global.System.Data.DataRelation("sources_source", New Global.System.Data.DataColumn() {Me.tablesources.sources_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesource.sources_IdColumn}, false)
        Me.relationsources_source.Nested = true
        Me.Relations.Add(Me.relationsources_source)
        Me.relationsource_listeners = New Global.System.Data.DataRelation("source_listeners", New Global.System.Data.DataColumn() {Me.tablesource.source_IdColumn}, New Global.System.Data.DataColumn() {Me.tablelisteners.source_IdColumn}, false)
        Me.relationsource_listeners.Nested = true
        Me.Relations.Add(Me.relationsource_listeners)
        Me.relationlisteners_add = New Global.System.Data.DataRelation("listeners_add", New Global.System.Data.DataColumn() {Me.tablelisteners.listeners_IdColumn}, New Global.System.Data.DataColumn() {Me.tableadd.listeners_IdColumn}, false)
        Me.relationlisteners_add.Nested = true
        Me.Relations.Add(Me.relationlisteners_add)
        Me.relationswitches_add = New Global.System.Data.DataRelation("switches_add", New Global.System.Data.DataColumn() {Me.tableswitches.switches_IdColumn}, New Global.System.Data.DataColumn() {Me.tableadd.switches_IdColumn}, false)
        Me.relationswitches_add.Nested = true
        Me.Relations.Add(Me.relationswitches_add)
        Me.relationsharedListeners_add = New Global.System.Data.DataRelation("sharedListeners_add", New Global.System.Data.DataColumn() {Me.tablesharedListeners.sharedListeners_IdColumn}, New Global.System.Data.DataColumn() {Me.tableadd.sharedListeners_IdColumn}, false)
        Me.relationsharedListeners_add.Nested = true
        Me.Relations.Add(Me.relationsharedListeners_add)
        Me._relationsystem_diagnostics_switches = New Global.System.Data.DataRelation("system.diagnostics_switches", New Global.System.Data.DataColumn() {Me.table_system_diagnostics._system_diagnostics_IdColumn}, New Global.System.Data.DataColumn() {Me.tableswitches._system_diagnostics_IdColumn}, false)
        Me._relationsystem_diagnostics_switches.Nested = true
        Me.Relations.Add(Me._relationsystem_diagnostics_switches)
        Me._relationsystem_diagnostics_sharedListeners = New Global.System.Data.DataRelation("system.diagnostics_sharedListeners", New Global.System.Data.DataColumn() {Me.table_system_diagnostics._system_diagnostics_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesharedListeners._system_diagnostics_IdColumn}, false)
        Me._relationsystem_diagnostics_sharedListeners.Nested = true
        Me.Relations.Add(Me._relationsystem_diagnostics_sharedListeners)
        Me._relationuserSettings_MireVan_My_MySettings = New Global.System.Data.DataRelation("userSettings_MireVan.My.MySettings", New Global.System.Data.DataColumn() {Me.tableuserSettings.userSettings_IdColumn}, New Global.System.Data.DataColumn() {Me.table_MireVan_My_MySettings.userSettings_IdColumn}, false)
        Me._relationuserSettings_MireVan_My_MySettings.Nested = true
        Me.Relations.Add(Me._relationuserSettings_MireVan_My_MySettings)
        Me._relationMireVan_My_MySettings_setting = New Global.System.Data.DataRelation("MireVan.My.MySettings_setting", New Global.System.Data.DataColumn() {Me.table_MireVan_My_MySettings._MireVan_My_MySettings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesetting._MireVan_My_MySettings_IdColumn}, false)
        Me._relationMireVan_My_MySettings_setting.Nested = true
        Me.Relations.Add(Me._relationMireVan_My_MySettings_setting)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeconfigSections() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesectionGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesection() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_system_diagnostics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesources() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelisteners() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeadd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeswitches() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesharedListeners() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeuserSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_MireVan_My_MySettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesetting() As Boolean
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
        Dim ds As configuration = New configuration()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class configSectionsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnconfigSections_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "configSections"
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
        Public ReadOnly Property configSections_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconfigSections_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As configSectionsRow
            Get
                Return CType(Me.Rows(index),configSectionsRow)
            End Get
        End Property
        
        Public Event configSectionsRowChanging As configSectionsRowChangeEventHandler
        
        Public Event configSectionsRowChanged As configSectionsRowChangeEventHandler
        
        Public Event configSectionsRowDeleting As configSectionsRowChangeEventHandler
        
        Public Event configSectionsRowDeleted As configSectionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddconfigSectionsRow(ByVal row As configSectionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddconfigSectionsRow() As configSectionsRow
            Dim rowconfigSectionsRow As configSectionsRow = CType(Me.NewRow,configSectionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing}
            rowconfigSectionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowconfigSectionsRow)
            Return rowconfigSectionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As configSectionsDataTable = CType(MyBase.Clone,configSectionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New configSectionsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnconfigSections_Id = MyBase.Columns("configSections_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnconfigSections_Id = New Global.System.Data.DataColumn("configSections_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnconfigSections_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnconfigSections_Id}, true))
            Me.columnconfigSections_Id.AutoIncrement = true
            Me.columnconfigSections_Id.AllowDBNull = false
            Me.columnconfigSections_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewconfigSectionsRow() As configSectionsRow
            Return CType(Me.NewRow,configSectionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New configSectionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(configSectionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.configSectionsRowChangedEvent) Is Nothing) Then
                RaiseEvent configSectionsRowChanged(Me, New configSectionsRowChangeEvent(CType(e.Row,configSectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.configSectionsRowChangingEvent) Is Nothing) Then
                RaiseEvent configSectionsRowChanging(Me, New configSectionsRowChangeEvent(CType(e.Row,configSectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.configSectionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent configSectionsRowDeleted(Me, New configSectionsRowChangeEvent(CType(e.Row,configSectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.configSectionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent configSectionsRowDeleting(Me, New configSectionsRowChangeEvent(CType(e.Row,configSectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveconfigSectionsRow(ByVal row As configSectionsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
