Partial Public Class sollatraLeagues
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLeaguesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TeamName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagues.TeamNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TeamName' in table 'tblLeagues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagues.TeamNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Member1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagues.Member1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Member1' in table 'tblLeagues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagues.Member1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Member2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagues.Member2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Member2' in table 'tblLeagues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagues.Member2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Member3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagues.Member3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Member3' in table 'tblLeagues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagues.Member3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Member4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagues.Member4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Member4' in table 'tblLeagues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagues.Member4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GamesPerSet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagues.GamesPerSetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GamesPerSet' in table 'tblLeagues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagues.GamesPerSetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document2_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagues.Document2_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Document2_Id' in table 'tblLeagues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagues.Document2_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document2Row() As Document2Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Document2_tblLeagues")),Document2Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Document2_tblLeagues"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBowlerIDNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.BowlerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBowlerIDNull()
            Me(Me.tabletblLeagues.BowlerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHouseIDNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.HouseIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHouseIDNull()
            Me(Me.tabletblLeagues.HouseIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueNameNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.LeagueNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueNameNull()
            Me(Me.tabletblLeagues.LeagueNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tabletblLeagues.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tabletblLeagues.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tabletblLeagues.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWantedAvgNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.WantedAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWantedAvgNull()
            Me(Me.tabletblLeagues.WantedAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNameNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.TeamNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNameNull()
            Me(Me.tabletblLeagues.TeamNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMember1Null() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.Member1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMember1Null()
            Me(Me.tabletblLeagues.Member1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMember2Null() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.Member2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMember2Null()
            Me(Me.tabletblLeagues.Member2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMember3Null() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.Member3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMember3Null()
            Me(Me.tabletblLeagues.Member3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMember4Null() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.Member4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMember4Null()
            Me(Me.tabletblLeagues.Member4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGamesPerSetNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.GamesPerSetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGamesPerSetNull()
            Me(Me.tabletblLeagues.GamesPerSetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocument2_IdNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagues.Document2_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocument2_IdNull()
            Me(Me.tabletblLeagues.Document2_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Document11Row
        Inherits Global.System.Data.DataRow
        
        Private tableDocument11 As Document11DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocument11 = CType(Me.Table,Document11DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document11_Id() As Integer
            Get
                Return CType(Me(Me.tableDocument11.Document11_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDocument11.Document11_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLeagueDaysRows() As tblLeagueDaysRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Document11_tblLeagueDays")),tblLeagueDaysRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblLeagueDaysRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLeagueDays As tblLeagueDaysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLeagueDays = CType(Me.Table,tblLeagueDaysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeagueDayID() As Integer
            Get
                Return CType(Me(Me.tabletblLeagueDays.LeagueDayIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLeagueDays.LeagueDayIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeagueID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.LeagueIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeagueID' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.LeagueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BallID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.BallIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BallID' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.BallIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.PlayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlayDate' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.PlayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lanes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.LanesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lanes' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.LanesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaneCondition() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.LaneConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaneCondition' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.LaneConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointsWon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.PointsWonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointsWon' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.PointsWonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointsLost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.PointsLostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointsLost' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.PointsLostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntryFeeCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.EntryFeeCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntryFeeCost' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.EntryFeeCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntryFeeWon() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.EntryFeeWonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntryFeeWon' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.EntryFeeWonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BracketsCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.BracketsCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BracketsCost' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.BracketsCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BracketsWon() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.BracketsWonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BracketsWon' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.BracketsWonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SidePotsCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.SidePotsCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SidePotsCost' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.SidePotsCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SidePotsWon() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.SidePotsWonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SidePotsWon' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.SidePotsWonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ScoreStyle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.ScoreStyleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScoreStyle' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.ScoreStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatternID() As Integer
            Get
                Return CType(Me(Me.tabletblLeagueDays.PatternIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLeagueDays.PatternIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gas() As Double
            Get
                Return CType(Me(Me.tabletblLeagueDays.GasColumn),Double)
            End Get
            Set
                Me(Me.tabletblLeagueDays.GasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food() As Double
            Get
                Return CType(Me(Me.tabletblLeagueDays.FoodColumn),Double)
            End Get
            Set
                Me(Me.tabletblLeagueDays.FoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cleaning() As Double
            Get
                Return CType(Me(Me.tabletblLeagueDays.CleaningColumn),Double)
            End Get
            Set
                Me(Me.tabletblLeagueDays.CleaningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equipment() As Double
            Get
                Return CType(Me(Me.tabletblLeagueDays.EquipmentColumn),Double)
            End Get
            Set
                Me(Me.tabletblLeagueDays.EquipmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherCosts() As Double
            Get
                Return CType(Me(Me.tabletblLeagueDays.OtherCostsColumn),Double)
            End Get
            Set
                Me(Me.tabletblLeagueDays.OtherCostsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hotel() As Double
            Get
                Return CType(Me(Me.tabletblLeagueDays.HotelColumn),Double)
            End Get
            Set
                Me(Me.tabletblLeagueDays.HotelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document11_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLeagueDays.Document11_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Document11_Id' in table 'tblLeagueDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLeagueDays.Document11_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document11Row() As Document11Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Document11_tblLeagueDays")),Document11Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Document11_tblLeagueDays"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueIDNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.LeagueIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueIDNull()
            Me(Me.tabletblLeagueDays.LeagueIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBallIDNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.BallIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBallIDNull()
            Me(Me.tabletblLeagueDays.BallIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlayDateNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.PlayDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlayDateNull()
            Me(Me.tabletblLeagueDays.PlayDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanesNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.LanesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanesNull()
            Me(Me.tabletblLeagueDays.LanesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaneConditionNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.LaneConditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaneConditionNull()
            Me(Me.tabletblLeagueDays.LaneConditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tabletblLeagueDays.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsWonNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.PointsWonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsWonNull()
            Me(Me.tabletblLeagueDays.PointsWonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsLostNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.PointsLostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsLostNull()
            Me(Me.tabletblLeagueDays.PointsLostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntryFeeCostNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.EntryFeeCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntryFeeCostNull()
            Me(Me.tabletblLeagueDays.EntryFeeCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntryFeeWonNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.EntryFeeWonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntryFeeWonNull()
            Me(Me.tabletblLeagueDays.EntryFeeWonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBracketsCostNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.BracketsCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBracketsCostNull()
            Me(Me.tabletblLeagueDays.BracketsCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBracketsWonNull() As Boolean
            Return Me.IsNull(Me.tabletblLeagueDays.BracketsWonColumn)
        End Function
        
    End Class
    
End Class
