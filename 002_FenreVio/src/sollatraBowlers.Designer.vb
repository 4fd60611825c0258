Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data: the bowlers and their balls, kept on the
'''device in dsBowlers.xml. The columns carry the database's names, because the desktop copies its
'''rows in by column name (the device export and the ball list report).
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sollatraBowlers")>  _
Public Class sollatraBowlers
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
        Me.DataSetName = "sollatraBowlers"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sollatraBowlers.xsd"
        Me.EnforceConstraints = true
        MyBase.Tables.Add(New tblBowlersDataTable)
        MyBase.Tables.Add(New tblBowlerBallsDataTable)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblBowlersDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBowlers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Dim columnBowlerID As Global.System.Data.DataColumn = MyBase.Columns.Add("BowlerID", GetType(Integer))
            ' Ids start at 1: 0 stands for "no bowler" (issGetBowlerID) and "no ball".
            columnBowlerID.AutoIncrement = true
            columnBowlerID.AutoIncrementSeed = 1
            columnBowlerID.AllowDBNull = false
            MyBase.Columns.Add("BowlerName", GetType(String))
            MyBase.Columns.Add("NickName", GetType(String))
            MyBase.Columns.Add("Address", GetType(String))
            MyBase.Columns.Add("City", GetType(String))
            MyBase.Columns.Add("State", GetType(String))
            MyBase.Columns.Add("Zip", GetType(String))
            MyBase.Columns.Add("Phone", GetType(String))
            MyBase.Columns.Add("Email", GetType(String))
            MyBase.Columns.Add("CertificationNumber", GetType(String))
            MyBase.Columns.Add("Average", GetType(Integer))
            MyBase.Columns.Add("Hand", GetType(String))
            MyBase.Columns.Add("Skill", GetType(String))
            MyBase.Columns.Add("Bowler", GetType(Boolean))
            MyBase.Columns.Add("AddressBook", GetType(Boolean))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblBowlerBallsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBowlerBalls"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Dim columnBowlerBallID As Global.System.Data.DataColumn = MyBase.Columns.Add("BowlerBallID", GetType(Integer))
            columnBowlerBallID.AutoIncrement = true
            columnBowlerBallID.AutoIncrementSeed = 1
            columnBowlerBallID.AllowDBNull = false
            MyBase.Columns.Add("BowlerID", GetType(Integer))
            MyBase.Columns.Add("Manufacturer", GetType(String))
            MyBase.Columns.Add("Model", GetType(String))
            MyBase.Columns.Add("DateDrilled", GetType(String))
            MyBase.Columns.Add("DrillerName", GetType(String))
            MyBase.Columns.Add("Color", GetType(String))
            MyBase.Columns.Add("DrillingCost", GetType(Double))
            MyBase.Columns.Add("FingerType", GetType(String))
            MyBase.Columns.Add("BallCost", GetType(Double))
            MyBase.Columns.Add("Weight", GetType(Double))
            MyBase.Columns.Add("SerialNumber", GetType(String))
            MyBase.Columns.Add("PurchasedAt", GetType(String))
        End Sub
    End Class
End Class
