Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data: the bowling centers, oil patterns and ball
'''makers kept on the device in dsCenters.xml.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("branoZo")>  _
Public Class branoZo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "branoZo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/branoZo.xsd"
        Me.EnforceConstraints = true
        MyBase.Tables.Add(New tblHousesDataTable)
        MyBase.Tables.Add(New tblPatternsDataTable)
        MyBase.Tables.Add(New tblMFGsDataTable)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblHousesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHouses"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            MyBase.Columns.Add("HouseID", GetType(Integer)).AllowDBNull = false
            MyBase.Columns.Add("HouseName", GetType(String))
            MyBase.Columns.Add("Address", GetType(String))
            MyBase.Columns.Add("City", GetType(String))
            MyBase.Columns.Add("State", GetType(String))
            MyBase.Columns.Add("Zip", GetType(String))
            MyBase.Columns.Add("Phone", GetType(String))
            MyBase.Columns.Add("NumberLanes", GetType(Integer))
            MyBase.Columns.Add("Owner", GetType(String))
            MyBase.Columns.Add("Manager", GetType(String))
            MyBase.Columns.Add("WebPage", GetType(String))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblPatternsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPatterns"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            MyBase.Columns.Add("PatternID", GetType(Integer)).AllowDBNull = false
            MyBase.Columns.Add("PatternName", GetType(String))
            MyBase.Columns.Add("Description", GetType(String))
            MyBase.Columns.Add("OilLength", GetType(String))
            MyBase.Columns.Add("OilWeight", GetType(String))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblMFGsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMFGs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            MyBase.Columns.Add("MFG", GetType(String))
        End Sub
    End Class
End Class
