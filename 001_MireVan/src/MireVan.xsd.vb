' Defines the rows, event arguments and delegates of a typed DataSet that holds a configuration
' document as related tables. One group of tables runs from system.diagnostics through switches
' and sharedListeners down to add entries. Another runs from userSettings through
' MireVan.My.MySettings down to setting rows. Row classes read and write cells through column
' objects on their cached typed table, and they move between parent and child rows through
' DataRelations fetched by string name. Nullable columns have Is...Null and Set...Null pairs, and
' each event class pairs one row with the DataRowAction that changed it.
Option Strict Off
Option Explicit On

Partial Public Class configuration
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Row-change handler for the configSections table. Every delegate declared here has this same
    ''' two-argument shape: the sender, plus an event object that carries the affected row and its
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub configSectionsRowChangeEventHandler(ByVal sender As Object, ByVal e As configSectionsRowChangeEvent)
    
    ''' <summary>
    ''' Handler for sectionGroup row changes; its argument type is sectionGroupRowChangeEvent,
    ''' declared further down.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub sectionGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As sectionGroupRowChangeEvent)
    
    ''' <summary>
    ''' Handler for section row changes, taking a sectionRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub sectionRowChangeEventHandler(ByVal sender As Object, ByVal e As sectionRowChangeEvent)
    
    ''' <summary>
    ''' The leading underscore and the underscore in place of the dot stand for the table name
    ''' system.diagnostics. The relation strings used by switchesRow and sharedListenersRow, such as
    ''' system.diagnostics_switches, show that dotted name.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub _system_diagnosticsRowChangeEventHandler(ByVal sender As Object, ByVal e As _system_diagnosticsRowChangeEvent)
    
    ''' <summary>
    ''' Handler for listeners row changes; listenersRowChangeEvent carries the row and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub listenersRowChangeEventHandler(ByVal sender As Object, ByVal e As listenersRowChangeEvent)
    
    ''' <summary>
    ''' Handler for add row changes. addRow rows can hang under listeners, switches or
    ''' sharedListeners, so one handler sees add entries from all three owners.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub addRowChangeEventHandler(ByVal sender As Object, ByVal e As addRowChangeEvent)
    
    ''' <summary>
    ''' The VB identifier uses underscores where the table name 'MireVan.My.MySettings' uses dots.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub _MireVan_My_MySettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As _MireVan_My_MySettingsRowChangeEvent)
    
    Partial Public Class addRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' String view of the add table's initializeData column. When the cell holds DBNull, the VB
        ''' conversion to String throws InvalidCastException. The Catch turns that into a
        ''' StrongTypingException, so callers should test IsinitializeDataNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property initializeData() As String
            Get
                ' The Try guards only the read. Writes go through the DataRow indexer, which
                ' applies the column's own type conversion and constraint checks.
                Try 
                    Return CType(Me(Me.tableadd.initializeDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The underlying InvalidCastException is kept as the inner exception, so the
                    ' conversion failure stays visible to anyone catching StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'initializeData' in table 'add' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer raises the table's column-change events, and any
                ' row-change handlers above then see the edit.
                Me(Me.tableadd.initializeDataColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id column whose name matches sharedListenersRow.sharedListeners_Id. It is
        ''' nullable in this table, so use IssharedListeners_IdNull before reading and
        ''' SetsharedListeners_IdNull to clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sharedListeners_Id() As Integer
            Get
                Try 
                    ' CType of DBNull to Integer throws InvalidCastException, which is the case
                    ' the Catch below reports as a DBNull column.
                    Return CType(Me(Me.tableadd.sharedListeners_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sharedListeners_Id' in table 'add' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadd.sharedListeners_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent lookup through the relation named listeners_add. GetParentRow returns Nothing
        ''' when no listeners row matches this row's link values, so callers must expect Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property listenersRow() As listenersRow
            Get
                ' The relation is found by name on every access. If the name differs from the one
                ' registered in the DataSet, the lookup yields Nothing instead of a relation.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("listeners_add")),listenersRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's linking columns,
                ' which ties the row to that listeners row.
                Me.SetParentRow(value, Me.Table.ParentRelations("listeners_add"))
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern through switches_add. It is the reverse of switchesRow.GetaddRows, which
        ''' walks that relation from the parent side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property switchesRow() As switchesRow
            Get
                ' Returns Nothing when this add row has no matching switches parent, for example
                ' when its linking value is DBNull.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("switches_add")),switchesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("switches_add"))
            End Set
        End Property
        
        ''' <summary>
        ''' Parent lookup through sharedListeners_add, the reverse of sharedListenersRow.GetaddRows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sharedListenersRow() As sharedListenersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("sharedListeners_add")),sharedListenersRow)
            End Get
            Set
                ' Reassigning the parent rewrites the linking column, so the row moves from one
                ' sharedListeners row's GetaddRows result to the other's.
                Me.SetParentRow(value, Me.Table.ParentRelations("sharedListeners_add"))
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull compares the current cell with DBNull. Reading this column's typed property when
        ''' IsnameNull is True would throw, so test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableadd.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            ' Convert.DBNull is DBNull.Value; storing it marks the cell as empty rather than
            ' holding an empty string.
            Me(Me.tableadd.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' listeners_Id, switches_Id and sharedListeners_Id each have their own null helpers, so an
        ''' add row can leave any of these id columns unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islisteners_IdNull() As Boolean
            Return Me.IsNull(Me.tableadd.listeners_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlisteners_IdNull()
            ' Clearing the id leaves the cell DBNull, so a parent lookup through a relation keyed
            ' on it finds no match.
            Me(Me.tableadd.listeners_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The value column has the same test-then-read rule as the other nullable add columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalueNull() As Boolean
            Return Me.IsNull(Me.tableadd.valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalueNull()
            Me(Me.tableadd.valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for switches_Id. The name matches switchesRow.switches_Id, the key that
        ''' switchesRow exposes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isswitches_IdNull() As Boolean
            Return Me.IsNull(Me.tableadd.switches_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setswitches_IdNull()
            Me(Me.tableadd.switches_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the type column of the add table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableadd.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableadd.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True exactly when initializeData would throw StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinitializeDataNull() As Boolean
            Return Me.IsNull(Me.tableadd.initializeDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinitializeDataNull()
            Me(Me.tableadd.initializeDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test paired with the guarded sharedListeners_Id getter above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssharedListeners_IdNull() As Boolean
            Return Me.IsNull(Me.tableadd.sharedListeners_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsharedListeners_IdNull()
            Me(Me.tableadd.sharedListeners_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class switchesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table cached once by the constructor, so every property reaches its column object
        ''' without recasting Me.Table.
        ''' </summary>
        Private tableswitches As switchesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New must run first, because it attaches the row to its table; Me.Table is not
            ' usable before that.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table that is not a
            ' switchesDataTable.
            Me.tableswitches = CType(Me.Table,switchesDataTable)
        End Sub
        
        ''' <summary>
        ''' Key of the switches row. Its getter has no Try and there is no Is/Set null pair for it,
        ''' so a DBNull here surfaces as a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property switches_Id() As Integer
            Get
                Return CType(Me(Me.tableswitches.switches_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableswitches.switches_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable integer column. The exception text uses the dotted column name
        ''' system.diagnostics_Id, while the identifier replaces the dot with an underscore.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _system_diagnostics_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableswitches._system_diagnostics_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system.diagnostics_Id' in table 'switches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableswitches._system_diagnostics_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Owning system.diagnostics row through the relation system.diagnostics_switches; Nothing
        ''' when no parent matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _system_diagnosticsRow() As _system_diagnosticsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("system.diagnostics_switches")),_system_diagnosticsRow)
            End Get
            Set
                ' Setting the parent writes its key into this row's linking column.
                Me.SetParentRow(value, Me.Table.ParentRelations("system.diagnostics_switches"))
            End Set
        End Property
        
        ''' <summary>
        ''' Test this before reading _system_diagnostics_Id to avoid the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_system_diagnostics_IdNull() As Boolean
            Return Me.IsNull(Me.tableswitches._system_diagnostics_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_system_diagnostics_IdNull()
            ' Stores DBNull.Value in the system.diagnostics id column.
            Me(Me.tableswitches._system_diagnostics_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Child add rows through switches_add. When the DataSet has no relation by that name, the
        ''' named indexer returns Nothing and the method returns an empty array instead of failing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetaddRows() As addRow()
            If (Me.Table.ChildRelations("switches_add") Is Nothing) Then
                ' An upper bound of -1 gives an array with Length 0, so callers can loop over the
                ' result without a Nothing check.
                Return New addRow(-1) {}
            Else
                ' GetChildRows returns the rows whose linking values match this row's key. The
                ' CType to addRow() needs the returned array to actually be of addRow, since an
                ' array of plain DataRow would not convert.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("switches_add")),addRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sharedListenersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed sharedListeners table, cached in the constructor for column access.
        ''' </summary>
        Private tablesharedListeners As sharedListenersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesharedListeners = CType(Me.Table,sharedListenersDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column of sharedListeners with no DBNull guard. It shares its name with
        ''' addRow.sharedListeners_Id, which is nullable on the add side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sharedListeners_Id() As Integer
            Get
                Return CType(Me(Me.tablesharedListeners.sharedListeners_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablesharedListeners.sharedListeners_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable link to system.diagnostics; same guarded read as in switchesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _system_diagnostics_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesharedListeners._system_diagnostics_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'system.diagnostics_Id' in table 'sharedListeners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesharedListeners._system_diagnostics_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent through system.diagnostics_sharedListeners, a relation separate from the one
        ''' switchesRow uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _system_diagnosticsRow() As _system_diagnosticsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("system.diagnostics_sharedListeners")),_system_diagnosticsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("system.diagnostics_sharedListeners"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when the system.diagnostics id is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_system_diagnostics_IdNull() As Boolean
            Return Me.IsNull(Me.tablesharedListeners._system_diagnostics_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_system_diagnostics_IdNull()
            ' Clears the system.diagnostics id by storing DBNull.
            Me(Me.tablesharedListeners._system_diagnostics_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Child add rows through sharedListeners_add. The null check covers a DataSet that lacks
        ''' this relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetaddRows() As addRow()
            If (Me.Table.ChildRelations("sharedListeners_add") Is Nothing) Then
                ' Zero-length array: an upper bound of -1 means no elements.
                Return New addRow(-1) {}
            Else
                ' Same typed-array cast as switchesRow.GetaddRows, but over the sharedListeners
                ' relation.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("sharedListeners_add")),addRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class userSettingsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed userSettings table, cached when the row is built.
        ''' </summary>
        Private tableuserSettings As userSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not a userSettingsDataTable.
            Me.tableuserSettings = CType(Me.Table,userSettingsDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column of userSettings, read without a DBNull guard, so DBNull surfaces as
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property userSettings_Id() As Integer
            Get
                Return CType(Me(Me.tableuserSettings.userSettings_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableuserSettings.userSettings_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Child MireVan.My.MySettings rows whose link matches this row. The relation name contains
        ''' dots, so it cannot be turned back into an identifier; it is kept only as a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _GetMireVan_My_MySettingsRows() As _MireVan_My_MySettingsRow()
            If (Me.Table.ChildRelations("userSettings_MireVan.My.MySettings") Is Nothing) Then
                ' An empty array when the relation is not registered, so callers never receive
                ' Nothing here.
                Return New _MireVan_My_MySettingsRow(-1) {}
            Else
                ' Cast from DataRow() to the typed array; the elements must be
                ' _MireVan_My_MySettingsRow instances for this to succeed.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("userSettings_MireVan.My.MySettings")),_MireVan_My_MySettingsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class _MireVan_My_MySettingsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table for the MireVan.My.MySettings rows, set once by the constructor.
        ''' </summary>
        Private table_MireVan_My_MySettings As _MireVan_My_MySettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New binds the row to its table; the cast below depends on Me.Table already
            ' being set.
            MyBase.New(rb)
            ' The row must belong to a _MireVan_My_MySettingsDataTable, or this cast throws.
            Me.table_MireVan_My_MySettings = CType(Me.Table,_MireVan_My_MySettingsDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column of this table, with no DBNull guard on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _MireVan_My_MySettings_Id() As Integer
            Get
                Return CType(Me(Me.table_MireVan_My_MySettings._MireVan_My_MySettings_IdColumn),Integer)
            End Get
            Set
                Me(Me.table_MireVan_My_MySettings._MireVan_My_MySettings_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable link to userSettings. Test IsuserSettings_IdNull first, because a DBNull cell
        ''' makes the getter throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property userSettings_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_MireVan_My_MySettings.userSettings_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message is joined with an empty string only to break the source line;
                    ' the text is unchanged by it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'userSettings_Id' in table 'MireVan.My.MySettings' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                ' Writes the userSettings id through the indexer, which re-links the row to
                ' whichever userSettings row has that key.
                Me(Me.table_MireVan_My_MySettings.userSettings_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property userSettingsRow() As userSettingsRow
            Get
                ' The parent is found through userSettings_Id. The relation name must match the
                ' one used in userSettingsRow._GetMireVan_My_MySettingsRows.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("userSettings_MireVan.My.MySettings")),userSettingsRow)
            End Get
            Set
                ' SetParentRow copies the parent's key into userSettings_Id, matching the write
                ' the property above would make.
                Me.SetParentRow(value, Me.Table.ParentRelations("userSettings_MireVan.My.MySettings"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when this settings group has no userSettings id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuserSettings_IdNull() As Boolean
            Return Me.IsNull(Me.table_MireVan_My_MySettings.userSettings_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuserSettings_IdNull()
            ' Clearing the id leaves userSettingsRow returning Nothing, because no parent can
            ' match a DBNull link.
            Me(Me.table_MireVan_My_MySettings.userSettings_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetsettingRows() As settingRow()
            ' Same relation name as settingRow._MireVan_My_MySettingsRow. Each settings row owns
            ' its setting rows through this link.
            If (Me.Table.ChildRelations("MireVan.My.MySettings_setting") Is Nothing) Then
                ' Zero-length result when the relation is missing, the same convention as the
                ' other child getters.
                Return New settingRow(-1) {}
            Else
                ' Rows of the setting table whose MireVan.My.MySettings id matches this row's key.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MireVan.My.MySettings_setting")),settingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class settingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed setting table, cached so the string columns and the group id resolve directly.
        ''' </summary>
        Private tablesetting As settingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row must belong to a settingDataTable, or this cast throws InvalidCastException.
            Me.tablesetting = CType(Me.Table,settingDataTable)
        End Sub
        
        ''' <summary>
        ''' value, name and serializeAs are all nullable String columns with the same guard. Each
        ''' has an Is...Null method to call before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property value() As String
            Get
                Try 
                    ' A DBNull cell fails the VB conversion to String; the Catch reports it as
                    ' StrongTypingException for column value.
                    Return CType(Me(Me.tablesetting.valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'value' in table 'setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetting.valueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setting's name column; DBNull reads throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetting.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetting.nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setting's serializeAs column, stored as a String and guarded like the other two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property serializeAs() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetting.serializeAsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serializeAs' in table 'setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetting.serializeAsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Link to the owning settings group. The exception text uses the dotted column name
        ''' MireVan.My.MySettings_Id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _MireVan_My_MySettings_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesetting._MireVan_My_MySettings_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MireVan.My.MySettings_Id' in table 'setting' is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing this id moves the setting to whichever group has the new key.
                Me(Me.tablesetting._MireVan_My_MySettings_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _MireVan_My_MySettingsRow() As _MireVan_My_MySettingsRow
            Get
                ' Resolves the owning settings group through _MireVan_My_MySettings_Id.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MireVan.My.MySettings_setting")),_MireVan_My_MySettingsRow)
            End Get
            Set
                ' Sets the owning group by copying its key into _MireVan_My_MySettings_Id.
                Me.SetParentRow(value, Me.Table.ParentRelations("MireVan.My.MySettings_setting"))
            End Set
        End Property
        
        ''' <summary>
        ''' The Is/Set null pairs below cover all four nullable setting columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalueNull() As Boolean
            Return Me.IsNull(Me.tablesetting.valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalueNull()
            ' Stores DBNull.Value, after which reading value throws StrongTypingException.
            Me(Me.tablesetting.valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablesetting.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            ' Clears the name by storing DBNull.Value.
            Me(Me.tablesetting.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsserializeAsNull() As Boolean
            Return Me.IsNull(Me.tablesetting.serializeAsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetserializeAsNull()
            ' Clears serializeAs by storing DBNull.Value.
            Me(Me.tablesetting.serializeAsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_MireVan_My_MySettings_IdNull() As Boolean
            ' True when the setting is not tied to any settings group.
            Return Me.IsNull(Me.tablesetting._MireVan_My_MySettings_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_MireVan_My_MySettings_IdNull()
            ' Detaches the setting from its group: _MireVan_My_MySettingsRow then returns Nothing.
            Me(Me.tablesetting._MireVan_My_MySettings_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class configSectionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Both fields are set only in the constructor and exposed through read-only properties, so
        ''' the event object never changes after construction.
        ''' </summary>
        Private eventRow As configSectionsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As configSectionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The configSections row the event concerns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As configSectionsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Which DataRowAction, such as Add, Change or Delete, produced the event.
        ''' </summary>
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
    Public Class sectionGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same immutable row-plus-action pair, for sectionGroup rows.
        ''' </summary>
        Private eventRow As sectionGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As sectionGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As sectionGroupRow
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
    Public Class sectionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for section rows; fields are fixed by the constructor.
        ''' </summary>
        Private eventRow As sectionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As sectionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As sectionRow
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
    Public Class _system_diagnosticsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for system.diagnostics rows, matching
        ''' _system_diagnosticsRowChangeEventHandler.
        ''' </summary>
        Private eventRow As _system_diagnosticsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _system_diagnosticsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _system_diagnosticsRow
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
    Public Class sourcesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for sources rows; the same row-and-action pair as the other event classes.
        ''' </summary>
        Private eventRow As sourcesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As sourcesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As sourcesRow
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
    Public Class sourceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for source rows, built the same way.
        ''' </summary>
        Private eventRow As sourceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As sourceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As sourceRow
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
    Public Class listenersRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for listeners rows, passed to listenersRowChangeEventHandler.
        ''' </summary>
        Private eventRow As listenersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As listenersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As listenersRow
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
    Public Class addRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for add rows. Its Row may belong to any of the three owners addRow can link
        ''' to.
        ''' </summary>
        Private eventRow As addRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As addRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As addRow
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
    Public Class switchesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for switches rows; Row returns exactly the switchesRow passed in.
        ''' </summary>
        Private eventRow As switchesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As switchesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As switchesRow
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
    Public Class sharedListenersRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for sharedListeners rows.
        ''' </summary>
        Private eventRow As sharedListenersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As sharedListenersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As sharedListenersRow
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
    Public Class userSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for userSettings rows.
        ''' </summary>
        Private eventRow As userSettingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As userSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As userSettingsRow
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
    Public Class _MireVan_My_MySettingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for MireVan.My.MySettings rows, matching the handler delegate declared with
        ''' the underscored name.
        ''' </summary>
        Private eventRow As _MireVan_My_MySettingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _MireVan_My_MySettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _MireVan_My_MySettingsRow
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
    Public Class settingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for setting rows: the changed settingRow and its DataRowAction, both
        ''' read-only.
        ''' </summary>
        Private eventRow As settingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As settingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As settingRow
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
