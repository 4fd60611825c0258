Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data: one game's frames as the journal report
'''prints them, pins as lists ("1,2,") and the tenth frame split over FrameNo 10 and 11.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sollatraJournal")>  _
Public Class sollatraJournal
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
        Me.DataSetName = "sollatraJournal"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sollatraJournal.xsd"
        Me.EnforceConstraints = true
        MyBase.Tables.Add(New tblFramesDataTable)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblFramesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblFrames"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            MyBase.Columns.Add("GameNo", GetType(Integer))
            MyBase.Columns.Add("FrameNo", GetType(Integer))
            MyBase.Columns.Add("Ball1", GetType(String))
            MyBase.Columns.Add("Ball2", GetType(String))
            MyBase.Columns.Add("Ball3", GetType(String))
            MyBase.Columns.Add("FrameScore", GetType(Integer))
            MyBase.Columns.Add("Ball1PinsMissed", GetType(String))
            MyBase.Columns.Add("Ball2PinsMissed", GetType(String))
            MyBase.Columns.Add("Ball3PinsMissed", GetType(String))
            MyBase.Columns.Add("Split", GetType(Boolean))
            MyBase.Columns.Add("SplitBall2", GetType(Boolean))
            MyBase.Columns.Add("SplitBall3", GetType(Boolean))
            MyBase.Columns.Add("TargetArea", GetType(Integer))
            MyBase.Columns.Add("TargetBoard", GetType(Integer))
            MyBase.Columns.Add("FeetBoard", GetType(Integer))
            MyBase.Columns.Add("Notes", GetType(String))
            MyBase.Columns.Add("LaneNo", GetType(Integer))
            MyBase.Columns.Add("PocketHit", GetType(Boolean))
            MyBase.Columns.Add("UseTargetArea", GetType(Boolean))
            MyBase.Columns.Add("UseFeetStart", GetType(Boolean))
            MyBase.Columns.Add("UseBallSelection", GetType(Boolean))
        End Sub
    End Class
End Class
