Partial Public Class sollatraTournaments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblFramesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ball3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.Ball3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ball3' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.Ball3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrameScore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.FrameScoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrameScore' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.FrameScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ball1PinsMissed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.Ball1PinsMissedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ball1PinsMissed' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.Ball1PinsMissedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ball2PinsMissed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.Ball2PinsMissedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ball2PinsMissed' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.Ball2PinsMissedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ball3PinsMissed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.Ball3PinsMissedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ball3PinsMissed' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.Ball3PinsMissedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Split() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.SplitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Split' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.SplitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ball1Speed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.Ball1SpeedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ball1Speed' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.Ball1SpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ball2Speed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.Ball2SpeedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ball2Speed' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.Ball2SpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetArea() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.TargetAreaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetArea' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.TargetAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetBoard() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.TargetBoardColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetBoard' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.TargetBoardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TargetResult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.TargetResultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetResult' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.TargetResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FeetBoard() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.FeetBoardColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeetBoard' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.FeetBoardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaneNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.LaneNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaneNo' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.LaneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PocketHit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.PocketHitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketHit' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.PocketHitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseTargetArea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.UseTargetAreaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseTargetArea' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.UseTargetAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseFeetStart() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.UseFeetStartColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseFeetStart' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.UseFeetStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseBallSpeed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.UseBallSpeedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseBallSpeed' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.UseBallSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseBallSelection() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.UseBallSelectionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseBallSelection' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.UseBallSelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document1_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblFrames.Document1_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Document1_Id' in table 'tblFrames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFrames.Document1_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document1Row() As Document1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Document1_tblFrames")),Document1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Document1_tblFrames"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGameIDNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.GameIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGameIDNull()
            Me(Me.tabletblFrames.GameIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBallIDNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.BallIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBallIDNull()
            Me(Me.tabletblFrames.BallIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrameNoNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.FrameNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrameNoNull()
            Me(Me.tabletblFrames.FrameNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBall1Null() As Boolean
            Return Me.IsNull(Me.tabletblFrames.Ball1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBall1Null()
            Me(Me.tabletblFrames.Ball1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBall2Null() As Boolean
            Return Me.IsNull(Me.tabletblFrames.Ball2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBall2Null()
            Me(Me.tabletblFrames.Ball2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBall3Null() As Boolean
            Return Me.IsNull(Me.tabletblFrames.Ball3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBall3Null()
            Me(Me.tabletblFrames.Ball3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrameScoreNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.FrameScoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrameScoreNull()
            Me(Me.tabletblFrames.FrameScoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBall1PinsMissedNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.Ball1PinsMissedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBall1PinsMissedNull()
            Me(Me.tabletblFrames.Ball1PinsMissedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBall2PinsMissedNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.Ball2PinsMissedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBall2PinsMissedNull()
            Me(Me.tabletblFrames.Ball2PinsMissedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBall3PinsMissedNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.Ball3PinsMissedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBall3PinsMissedNull()
            Me(Me.tabletblFrames.Ball3PinsMissedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSplitNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.SplitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSplitNull()
            Me(Me.tabletblFrames.SplitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBall1SpeedNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.Ball1SpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBall1SpeedNull()
            Me(Me.tabletblFrames.Ball1SpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBall2SpeedNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.Ball2SpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBall2SpeedNull()
            Me(Me.tabletblFrames.Ball2SpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTargetAreaNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.TargetAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTargetAreaNull()
            Me(Me.tabletblFrames.TargetAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTargetBoardNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.TargetBoardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTargetBoardNull()
            Me(Me.tabletblFrames.TargetBoardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTargetResultNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.TargetResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTargetResultNull()
            Me(Me.tabletblFrames.TargetResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeetBoardNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.FeetBoardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeetBoardNull()
            Me(Me.tabletblFrames.FeetBoardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tabletblFrames.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaneNoNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.LaneNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaneNoNull()
            Me(Me.tabletblFrames.LaneNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPocketHitNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.PocketHitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPocketHitNull()
            Me(Me.tabletblFrames.PocketHitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseTargetAreaNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.UseTargetAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseTargetAreaNull()
            Me(Me.tabletblFrames.UseTargetAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseFeetStartNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.UseFeetStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseFeetStartNull()
            Me(Me.tabletblFrames.UseFeetStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseBallSpeedNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.UseBallSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseBallSpeedNull()
            Me(Me.tabletblFrames.UseBallSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseBallSelectionNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.UseBallSelectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseBallSelectionNull()
            Me(Me.tabletblFrames.UseBallSelectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocument1_IdNull() As Boolean
            Return Me.IsNull(Me.tabletblFrames.Document1_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocument1_IdNull()
            Me(Me.tabletblFrames.Document1_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Document2Row
        Inherits Global.System.Data.DataRow
        
        Private tableDocument2 As Document2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocument2 = CType(Me.Table,Document2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document2_Id() As Integer
            Get
                Return CType(Me(Me.tableDocument2.Document2_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDocument2.Document2_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTournamentsRows() As tblTournamentsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Document2_tblTournaments")),tblTournamentsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTournamentsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTournaments As tblTournamentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTournaments = CType(Me.Table,tblTournamentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TournamentID() As Integer
            Get
                Return CType(Me(Me.tabletblTournaments.TournamentIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTournaments.TournamentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BowlerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.BowlerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BowlerID' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.BowlerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TournamentName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.TournamentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TournamentName' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.TournamentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WantedAvg() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.WantedAvgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WantedAvg' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.WantedAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TeamName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.TeamNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TeamName' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.TeamNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
