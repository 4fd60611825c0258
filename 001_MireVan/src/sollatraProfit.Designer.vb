Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data: one row per practice, league night or
'''tournament day with its money spent and won, for the profit and loss report.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sollatraProfit")>  _
Public Class sollatraProfit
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
        Me.DataSetName = "sollatraProfit"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sollatraProfit.xsd"
        Me.EnforceConstraints = true
        MyBase.Tables.Add(New tblHeaderDataTable)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblHeaderDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHeader"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            MyBase.Columns.Add("EventName", GetType(String))
            MyBase.Columns.Add("EventDate", GetType(Date))
            MyBase.Columns.Add("EntrySpent", GetType(Double))
            MyBase.Columns.Add("EntryWon", GetType(Double))
            MyBase.Columns.Add("BracketSpent", GetType(Double))
            MyBase.Columns.Add("BracketWon", GetType(Double))
            MyBase.Columns.Add("PotSpent", GetType(Double))
            MyBase.Columns.Add("PotWon", GetType(Double))
            MyBase.Columns.Add("Motel", GetType(Double))
            MyBase.Columns.Add("Food", GetType(Double))
            MyBase.Columns.Add("DryCleaning", GetType(Double))
            MyBase.Columns.Add("Gas", GetType(Double))
            MyBase.Columns.Add("Equipment", GetType(Double))
            MyBase.Columns.Add("Other", GetType(Double))
            MyBase.Columns.Add("PrintName", GetType(String))
            MyBase.Columns.Add("PrintFrom", GetType(Date))
            MyBase.Columns.Add("PrintTo", GetType(Date))
        End Sub
    End Class
End Class
