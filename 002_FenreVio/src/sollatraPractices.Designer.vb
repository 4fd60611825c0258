Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data: one bowler's practice session with its
'''games and frames, as written to Practices\&lt;bowler&gt;.&lt;date&gt;.xml. The columns carry the
'''database's names, because the desktop copies its rows in and out by column name.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sollatraPractices")>  _
Public Class sollatraPractices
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
        Me.DataSetName = "sollatraPractices"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sollatraPractices.xsd"
        Me.EnforceConstraints = true
        MyBase.Tables.Add(New tblPracticesDataTable)
        MyBase.Tables.Add(New tblGamesDataTable)
        MyBase.Tables.Add(New tblFramesDataTable)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblPracticesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPractices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            MyBase.Columns.Add("PracticeID", GetType(Integer)).AllowDBNull = false
            MyBase.Columns.Add("HouseID", GetType(Integer))
            MyBase.Columns.Add("BowlerID", GetType(Integer))
            MyBase.Columns.Add("BallID", GetType(Integer))
            MyBase.Columns.Add("PracticeDate", GetType(Date))
            MyBase.Columns.Add("Description", GetType(String))
            MyBase.Columns.Add("Status", GetType(String))
            MyBase.Columns.Add("LaneNos", GetType(String))
            MyBase.Columns.Add("LaneCondition", GetType(String))
            MyBase.Columns.Add("WantedAvg", GetType(Double))
            MyBase.Columns.Add("NumberOfGames", GetType(Integer))
            MyBase.Columns.Add("EntryFeeCost", GetType(Double))
            MyBase.Columns.Add("EntryFeeWon", GetType(Double))
            MyBase.Columns.Add("BracketsCost", GetType(Double))
            MyBase.Columns.Add("BracketsWon", GetType(Double))
            MyBase.Columns.Add("SidePotsCost", GetType(Double))
            MyBase.Columns.Add("SidePotsWon", GetType(Double))
            MyBase.Columns.Add("Comments", GetType(String))
            MyBase.Columns.Add("PatternID", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblGamesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblGames"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            MyBase.Columns.Add("GameID", GetType(Integer)).AllowDBNull = false
            MyBase.Columns.Add("GameNo", GetType(Integer))
            MyBase.Columns.Add("PracticeID", GetType(Integer))
            MyBase.Columns.Add("TournamentID", GetType(Integer))
            MyBase.Columns.Add("LeagueID", GetType(Integer))
            MyBase.Columns.Add("ScoreStyle", GetType(Integer))
            MyBase.Columns.Add("Score", GetType(Integer))
        End Sub
    End Class
    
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
            MyBase.Columns.Add("FrameID", GetType(Integer)).AllowDBNull = false
            MyBase.Columns.Add("GameID", GetType(Integer))
            MyBase.Columns.Add("BallID", GetType(Integer))
            MyBase.Columns.Add("FrameNo", GetType(Integer))
            MyBase.Columns.Add("Ball1", GetType(String))
            MyBase.Columns.Add("Ball2", GetType(String))
            MyBase.Columns.Add("Ball3", GetType(String))
            MyBase.Columns.Add("FrameScore", GetType(Integer))
            MyBase.Columns.Add("Ball1PinsMissed", GetType(Integer))
            MyBase.Columns.Add("Ball2PinsMissed", GetType(Integer))
            MyBase.Columns.Add("Ball3PinsMissed", GetType(Integer))
            MyBase.Columns.Add("Split", GetType(Boolean))
            MyBase.Columns.Add("Ball1Speed", GetType(Integer))
            MyBase.Columns.Add("Ball2Speed", GetType(Integer))
            MyBase.Columns.Add("TargetArea", GetType(Integer))
            MyBase.Columns.Add("TargetBoard", GetType(Integer))
            MyBase.Columns.Add("TargetResult", GetType(Integer))
            MyBase.Columns.Add("FeetBoard", GetType(Integer))
            MyBase.Columns.Add("Notes", GetType(String))
            MyBase.Columns.Add("LaneNo", GetType(Integer))
            MyBase.Columns.Add("PocketHit", GetType(Boolean))
            MyBase.Columns.Add("UseTargetArea", GetType(Boolean))
            MyBase.Columns.Add("UseFeetStart", GetType(Boolean))
            MyBase.Columns.Add("UseBallSpeed", GetType(Boolean))
            MyBase.Columns.Add("UseBallSelection", GetType(Boolean))
        End Sub
    End Class
End Class
