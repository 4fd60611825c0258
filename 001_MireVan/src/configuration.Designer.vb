Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategory("code"),  _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlRoot("configuration"),  _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class configuration
    Inherits Global.System.Data.DataSet
    
    Private tableconfigSections As configSectionsDataTable
    
    Private tablesectionGroup As sectionGroupDataTable
    
    Private tablesection As sectionDataTable
    
    Private table_system_diagnostics As _system_diagnosticsDataTable
    
    Private tablesources As sourcesDataTable
    
    Private tablesource As sourceDataTable
    
    Private tablelisteners As listenersDataTable
    
    Private tableadd As addDataTable
    
    Private tableswitches As switchesDataTable
    
    Private tablesharedListeners As sharedListenersDataTable
    
    Private tableuserSettings As userSettingsDataTable
    
    Private table_MireVan_My_MySettings As _MireVan_My_MySettingsDataTable
    
    Private tablesetting As settingDataTable
    
    Private relationconfigSections_sectionGroup As Global.System.Data.DataRelation
    
    Private relationsectionGroup_section As Global.System.Data.DataRelation
    
    Private _relationsystem_diagnostics_sources As Global.System.Data.DataRelation
    
    Private relationsources_source As Global.System.Data.DataRelation
    
    Private relationsource_listeners As Global.System.Data.DataRelation
    
    Private relationlisteners_add As Global.System.Data.DataRelation
    
    Private relationswitches_add As Global.System.Data.DataRelation
    
    Private relationsharedListeners_add As Global.System.Data.DataRelation
    
    Private _relationsystem_diagnostics_switches As Global.System.Data.DataRelation
    
    Private _relationsystem_diagnostics_sharedListeners As Global.System.Data.DataRelation
    
    Private _relationuserSettings_MireVan_My_MySettings As Global.System.Data.DataRelation
    
    Private _relationMireVan_My_MySettings_setting As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("configSections")) Is Nothing) Then
                MyBase.Tables.Add(New configSectionsDataTable(ds.Tables("configSections")))
            End If
            If (Not (ds.Tables("sectionGroup")) Is Nothing) Then
                MyBase.Tables.Add(New sectionGroupDataTable(ds.Tables("sectionGroup")))
            End If
            If (Not (ds.Tables("section")) Is Nothing) Then
                MyBase.Tables.Add(New sectionDataTable(ds.Tables("section")))
            End If
            If (Not (ds.Tables("system.diagnostics")) Is Nothing) Then
                MyBase.Tables.Add(New _system_diagnosticsDataTable(ds.Tables("system.diagnostics")))
            End If
            If (Not (ds.Tables("sources")) Is Nothing) Then
                MyBase.Tables.Add(New sourcesDataTable(ds.Tables("sources")))
            End If
            If (Not (ds.Tables("source")) Is Nothing) Then
                MyBase.Tables.Add(New sourceDataTable(ds.Tables("source")))
            End If
            If (Not (ds.Tables("listeners")) Is Nothing) Then
                MyBase.Tables.Add(New listenersDataTable(ds.Tables("listeners")))
            End If
            If (Not (ds.Tables("add")) Is Nothing) Then
                MyBase.Tables.Add(New addDataTable(ds.Tables("add")))
            End If
            If (Not (ds.Tables("switches")) Is Nothing) Then
                MyBase.Tables.Add(New switchesDataTable(ds.Tables("switches")))
            End If
            If (Not (ds.Tables("sharedListeners")) Is Nothing) Then
                MyBase.Tables.Add(New sharedListenersDataTable(ds.Tables("sharedListeners")))
            End If
            If (Not (ds.Tables("userSettings")) Is Nothing) Then
                MyBase.Tables.Add(New userSettingsDataTable(ds.Tables("userSettings")))
            End If
            If (Not (ds.Tables("MireVan.My.MySettings")) Is Nothing) Then
                MyBase.Tables.Add(New _MireVan_My_MySettingsDataTable(ds.Tables("MireVan.My.MySettings")))
            End If
            If (Not (ds.Tables("setting")) Is Nothing) Then
                MyBase.Tables.Add(New settingDataTable(ds.Tables("setting")))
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
    Public ReadOnly Property configSections() As configSectionsDataTable
        Get
            Return Me.tableconfigSections
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sectionGroup() As sectionGroupDataTable
        Get
            Return Me.tablesectionGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property section() As sectionDataTable
        Get
            Return Me.tablesection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _system_diagnostics() As _system_diagnosticsDataTable
        Get
            Return Me.table_system_diagnostics
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sources() As sourcesDataTable
        Get
            Return Me.tablesources
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property source() As sourceDataTable
        Get
            Return Me.tablesource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property listeners() As listenersDataTable
        Get
            Return Me.tablelisteners
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property add() As addDataTable
        Get
            Return Me.tableadd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property switches() As switchesDataTable
        Get
            Return Me.tableswitches
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sharedListeners() As sharedListenersDataTable
        Get
            Return Me.tablesharedListeners
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property userSettings() As userSettingsDataTable
        Get
            Return Me.tableuserSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _MireVan_My_MySettings() As _MireVan_My_MySettingsDataTable
        Get
            Return Me.table_MireVan_My_MySettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property setting() As settingDataTable
        Get
            Return Me.tablesetting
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
        Dim cln As configuration = CType(MyBase.Clone,configuration)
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
            If (Not (ds.Tables("configSections")) Is Nothing) Then
                MyBase.Tables.Add(New configSectionsDataTable(ds.Tables("configSections")))
            End If
            If (Not (ds.Tables("sectionGroup")) Is Nothing) Then
                MyBase.Tables.Add(New sectionGroupDataTable(ds.Tables("sectionGroup")))
            End If
            If (Not (ds.Tables("section")) Is Nothing) Then
                MyBase.Tables.Add(New sectionDataTable(ds.Tables("section")))
            End If
            If (Not (ds.Tables("system.diagnostics")) Is Nothing) Then
                MyBase.Tables.Add(New _system_diagnosticsDataTable(ds.Tables("system.diagnostics")))
            End If
            If (Not (ds.Tables("sources")) Is Nothing) Then
                MyBase.Tables.Add(New sourcesDataTable(ds.Tables("sources")))
            End If
            If (Not (ds.Tables("source")) Is Nothing) Then
                MyBase.Tables.Add(New sourceDataTable(ds.Tables("source")))
            End If
            If (Not (ds.Tables("listeners")) Is Nothing) Then
                MyBase.Tables.Add(New listenersDataTable(ds.Tables("listeners")))
            End If
            If (Not (ds.Tables("add")) Is Nothing) Then
                MyBase.Tables.Add(New addDataTable(ds.Tables("add")))
            End If
            If (Not (ds.Tables("switches")) Is Nothing) Then
                MyBase.Tables.Add(New switchesDataTable(ds.Tables("switches")))
            End If
            If (Not (ds.Tables("sharedListeners")) Is Nothing) Then
                MyBase.Tables.Add(New sharedListenersDataTable(ds.Tables("sharedListeners")))
            End If
            If (Not (ds.Tables("userSettings")) Is Nothing) Then
                MyBase.Tables.Add(New userSettingsDataTable(ds.Tables("userSettings")))
            End If
            If (Not (ds.Tables("MireVan.My.MySettings")) Is Nothing) Then
                MyBase.Tables.Add(New _MireVan_My_MySettingsDataTable(ds.Tables("MireVan.My.MySettings")))
            End If
            If (Not (ds.Tables("setting")) Is Nothing) Then
                MyBase.Tables.Add(New settingDataTable(ds.Tables("setting")))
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
        Me.tableconfigSections = CType(MyBase.Tables("configSections"),configSectionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconfigSections) Is Nothing) Then
                Me.tableconfigSections.InitVars
            End If
        End If
        Me.tablesectionGroup = CType(MyBase.Tables("sectionGroup"),sectionGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesectionGroup) Is Nothing) Then
                Me.tablesectionGroup.InitVars
            End If
        End If
        Me.tablesection = CType(MyBase.Tables("section"),sectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesection) Is Nothing) Then
                Me.tablesection.InitVars
            End If
        End If
        Me.table_system_diagnostics = CType(MyBase.Tables("system.diagnostics"),_system_diagnosticsDataTable)
        If (initTable = true) Then
            If (Not (Me.table_system_diagnostics) Is Nothing) Then
                Me.table_system_diagnostics.InitVars
            End If
        End If
        Me.tablesources = CType(MyBase.Tables("sources"),sourcesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesources) Is Nothing) Then
                Me.tablesources.InitVars
            End If
        End If
        Me.tablesource = CType(MyBase.Tables("source"),sourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesource) Is Nothing) Then
                Me.tablesource.InitVars
            End If
        End If
        Me.tablelisteners = CType(MyBase.Tables("listeners"),listenersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelisteners) Is Nothing) Then
                Me.tablelisteners.InitVars
            End If
        End If
        Me.tableadd = CType(MyBase.Tables("add"),addDataTable)
        If (initTable = true) Then
            If (Not (Me.tableadd) Is Nothing) Then
                Me.tableadd.InitVars
            End If
        End If
        Me.tableswitches = CType(MyBase.Tables("switches"),switchesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableswitches) Is Nothing) Then
                Me.tableswitches.InitVars
            End If
        End If
        Me.tablesharedListeners = CType(MyBase.Tables("sharedListeners"),sharedListenersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesharedListeners) Is Nothing) Then
                Me.tablesharedListeners.InitVars
            End If
        End If
        Me.tableuserSettings = CType(MyBase.Tables("userSettings"),userSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableuserSettings) Is Nothing) Then
                Me.tableuserSettings.InitVars
            End If
        End If
        Me.table_MireVan_My_MySettings = CType(MyBase.Tables("MireVan.My.MySettings"),_MireVan_My_MySettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.table_MireVan_My_MySettings) Is Nothing) Then
                Me.table_MireVan_My_MySettings.InitVars
            End If
        End If
        Me.tablesetting = CType(MyBase.Tables("setting"),settingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesetting) Is Nothing) Then
                Me.tablesetting.InitVars
            End If
        End If
        Me.relationconfigSections_sectionGroup = Me.Relations("configSections_sectionGroup")
        Me.relationsectionGroup_section = Me.Relations("sectionGroup_section")
        Me._relationsystem_diagnostics_sources = Me.Relations("system.diagnostics_sources")
        Me.relationsources_source = Me.Relations("sources_source")
        Me.relationsource_listeners = Me.Relations("source_listeners")
        Me.relationlisteners_add = Me.Relations("listeners_add")
        Me.relationswitches_add = Me.Relations("switches_add")
        Me.relationsharedListeners_add = Me.Relations("sharedListeners_add")
        Me._relationsystem_diagnostics_switches = Me.Relations("system.diagnostics_switches")
        Me._relationsystem_diagnostics_sharedListeners = Me.Relations("system.diagnostics_sharedListeners")
        Me._relationuserSettings_MireVan_My_MySettings = Me.Relations("userSettings_MireVan.My.MySettings")
        Me._relationMireVan_My_MySettings_setting = Me.Relations("MireVan.My.MySettings_setting")
    End Sub
    
End Class
