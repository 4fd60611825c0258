' Gives typed access to rows of three tables in a tournament data set: a Document3 parent row,
' tournament rows with team and member names, and tournament-day rows that hold per-day scores,
' fees and expenses. Each row class reads and writes its cells through the column objects of its
' owning table, which the row caches when a DataRowBuilder creates it. Most nullable columns have
' an IsXNull and SetXNull pair, and callers should check IsXNull before reading the typed
' property, because reading a DBNull cell throws. Parent and child rows are found by looking up
' data relations by name in the table's relation collections.
Option Strict Off
Option Explicit On

Partial Public Class sollatraTournaments
    Inherits DataSet
    
    ''' <summary>
    ''' Wraps a row of the Document3 table. Its one typed column is the key that tournament-day rows
    ''' refer to through the Document3_tblTournamentDays relation.
    ''' </summary>
    Public Class Document3Row
        Inherits DataRow
        
        ''' <summary>
        ''' Holds the owning table already cast to its typed class, so each accessor can reach the
        ''' column objects without casting Me.Table again.
        ''' </summary>
        Private tableDocument3 As Document3DataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these rows. The builder ties the row to
        ''' its table before Me.Table is read on the next lines.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available only after MyBase.New has run, so this cast must come after
            ' the base call. If the row belongs to a table of some other type, CType throws
            ' InvalidCastException here.
            Me.tableDocument3 = CType(Me.Table,Document3DataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document3_Id() As Integer
            Get
                ' Unlike the nullable columns, this getter has no Try. If the cell holds DBNull,
                ' CType raises a plain InvalidCastException rather than a StrongTypingException.
                Return CType(Me(Me.tableDocument3.Document3_IdColumn),Integer)
            End Get
            Set
                ' The assignment goes through the DataRow indexer, so any constraint the table
                ' defines on this column is enforced on this line, and a failing value leaves the
                ' cell unchanged.
                Me(Me.tableDocument3.Document3_IdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTournamentDaysRows() As tblTournamentDaysRow()
            ' Looks up the relation by name in the owning table's ChildRelations and returns the
            ' rows of the child table whose foreign key matches this row. If there are no matches,
            ' the result is an empty array rather than Nothing. The array cast works only while
            ' the child table holds tblTournamentDaysRow instances.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Document3_tblTournamentDays")),tblTournamentDaysRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTournamentsRow
        Inherits DataRow
        
        ''' <summary>
        ''' When the cell holds DBNull, CType(DBNull, String) throws InvalidCastException. The
        ''' getter rewraps that as a StrongTypingException whose message names the column, so call
        ''' IsMember1Null first when the value may be missing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Member1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.Member1Column),String)
                Catch e As InvalidCastException
                    ' Passing the caught exception as the inner exception keeps the failed
                    ' conversion visible to callers that unwrap StrongTypingException.
                    Throw New StrongTypingException("The value for column 'Member1' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.Member1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after SetMember2Null, IsMember2Null returns True and this getter throws
        ''' StrongTypingException. After assigning "x", IsMember2Null returns False and the getter
        ''' returns "x".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Member2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.Member2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Member2' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.Member2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same DBNull-to-StrongTypingException rule as the other member name columns.
        ''' An empty string is a real value here and is returned without error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Member3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.Member3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Member3' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.Member3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four member columns are independent cells. Clearing one with its SetMemberNNull
        ''' method leaves the other three untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Member4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournaments.Member4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Member4' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.Member4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer foreign key behind the Document2_tblTournaments relation. When it is DBNull,
        ''' this getter throws StrongTypingException, and Document2Row below finds no parent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document2_Id() As Integer
            Get
                Try 
                    ' CType to Integer fails on DBNull but succeeds on any boxed Integer. Only the
                    ' DBNull case is turned into a StrongTypingException.
                    Return CType(Me(Me.tabletblTournaments.Document2_IdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Document2_Id' in table 'tblTournaments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournaments.Document2_IdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document2Row() As Document2Row
            Get
                ' GetParentRow returns Nothing when the foreign key is null or no Document2 row
                ' has a matching key. Test the result before using it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Document2_tblTournaments")),Document2Row)
            End Get
            Set
                ' SetParentRow copies the parent's key value into this row's foreign-key column,
                ' so Document2_Id changes as a side effect of this setter.
                Me.SetParentRow(value, Me.Table.ParentRelations("Document2_tblTournaments"))
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull returns True only for DBNull. An empty string or a zero stored in the cell counts
        ''' as a value and returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBowlerIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.BowlerIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBowlerIDNull()
            ' System.Convert.DBNull is the same object as DBNull.Value. The assignment raises
            ' NoNullAllowedException if the column's AllowDBNull is False.
            Me(Me.tabletblTournaments.BowlerIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTournamentNameNull() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.TournamentNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTournamentNameNull()
            Me(Me.tabletblTournaments.TournamentNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads the row's current version of the cell. A value that was set and not yet accepted
        ''' already counts here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.StatusColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tabletblTournaments.StatusColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Date cell has no empty value of its own, so DBNull is how a missing start date is
        ''' shown. Check this before doing any date arithmetic on the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.StartDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tabletblTournaments.StartDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.EndDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the end date. The start date is left as it is, so a row can end up with a
        ''' start and no end.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tabletblTournaments.EndDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when WantedAvg is DBNull. A stored 0 counts as a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWantedAvgNull() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.WantedAvgColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWantedAvgNull()
            Me(Me.tabletblTournaments.WantedAvgColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNameNull() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.TeamNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNameNull()
            Me(Me.tabletblTournaments.TeamNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Member1 getter. When this returns True, reading Member1 throws
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMember1Null() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.Member1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMember1Null()
            ' After this call, IsMember1Null returns True until a string is assigned to Member1
            ' again.
            Me(Me.tabletblTournaments.Member1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMember2Null() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.Member2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMember2Null()
            Me(Me.tabletblTournaments.Member2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMember3Null() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.Member3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMember3Null()
            Me(Me.tabletblTournaments.Member3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMember4Null() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.Member4Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMember4Null()
            Me(Me.tabletblTournaments.Member4Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When this returns True, the row has no Document2 parent and the Document2Row getter
        ''' returns Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocument2_IdNull() As Boolean
            Return Me.IsNull(Me.tabletblTournaments.Document2_IdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocument2_IdNull()
            ' Clearing the foreign key breaks the link to the parent row without deleting either
            ' row. Foreign-key constraints accept a null key.
            Me(Me.tabletblTournaments.Document2_IdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTournamentDaysRow
        Inherits DataRow
        
        ''' <summary>
        ''' Built only by the owning table's row machinery, through the builder, like Document3Row
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast must follow MyBase.New, because Me.Table is not set before the base
            ' constructor runs. All accessors below depend on this cached field.
            Me.tabletblTournamentDays = CType(Me.Table,tblTournamentDaysDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TournamentDayID() As Integer
            Get
                ' This getter has no Try, so a DBNull cell throws InvalidCastException directly
                ' rather than StrongTypingException.
                Return CType(Me(Me.tabletblTournamentDays.TournamentDayIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTournamentDays.TournamentDayIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable integer. Check IsTournamentIDNull before reading, or the getter throws
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TournamentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.TournamentIDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TournamentID' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.TournamentIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HouseID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.HouseIDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'HouseID' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.HouseIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as HouseID. A stored 0 is returned as 0 and is not treated as null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BallID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.BallIDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BallID' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.BallIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a cell holding a date returns that date unchanged, while a DBNull cell throws
        ''' StrongTypingException. Code that filters by date should skip rows where IsPlayDateNull
        ''' is True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.PlayDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PlayDate' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.PlayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as free text and returned as is. No parsing of lane numbers happens in this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lanes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.LanesColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Lanes' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.LanesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaneCondition() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.LaneConditionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LaneCondition' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.LaneConditionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.CommentsColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Comments' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.CommentsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Points are whole numbers. Reading a DBNull cell throws StrongTypingException, so totals
        ''' should skip rows where IsPointsWonNull is True rather than read them as 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointsWon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.PointsWonColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PointsWon' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.PointsWonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointsLost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.PointsLostColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PointsLost' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.PointsLostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The money columns are read as Double, so adding many of them can carry binary rounding:
        ''' for example, 0.1 + 0.2 gives 0.30000000000000004.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntryFeeCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.EntryFeeCostColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EntryFeeCost' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an Integer works because the boxed value is converted to the column's
                ' type when it is stored. A value that cannot be converted raises an exception
                ' from the table.
                Me(Me.tabletblTournamentDays.EntryFeeCostColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntryFeeWon() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.EntryFeeWonColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EntryFeeWon' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.EntryFeeWonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BracketsCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.BracketsCostColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BracketsCost' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.BracketsCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each cost column has a matching won column, and each cell is read, written and nulled on
        ''' its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BracketsWon() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.BracketsWonColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BracketsWon' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.BracketsWonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SidePotsCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.SidePotsCostColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SidePotsCost' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.SidePotsCostColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SidePotsWon() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.SidePotsWonColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SidePotsWon' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.SidePotsWonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a plain Integer with no range check in this row, so any Integer value is
        ''' accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ScoreStyle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.ScoreStyleColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ScoreStyle' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.ScoreStyleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Try here. A DBNull cell in NumberOfGames surfaces as InvalidCastException, so
        ''' handlers that catch only StrongTypingException will not see it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumberOfGames() As Integer
            Get
                Return CType(Me(Me.tabletblTournamentDays.NumberOfGamesColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTournamentDays.NumberOfGamesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PatternID follows the NumberOfGames rule: a DBNull cell throws InvalidCastException from
        ''' the CType call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatternID() As Integer
            Get
                Return CType(Me(Me.tabletblTournamentDays.PatternIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTournamentDays.PatternIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hotel() As Double
            Get
                ' Hotel does use the Try wrapper, unlike the expense columns from Gas onward.
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.HotelColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Hotel' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.HotelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' From Gas through OtherCosts, the getters have no Try, so a DBNull cell raises
        ''' InvalidCastException directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gas() As Double
            Get
                Return CType(Me(Me.tabletblTournamentDays.GasColumn),Double)
            End Get
            Set
                Me(Me.tabletblTournamentDays.GasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food() As Double
            Get
                Return CType(Me(Me.tabletblTournamentDays.FoodColumn),Double)
            End Get
            Set
                Me(Me.tabletblTournamentDays.FoodColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cleaning() As Double
            Get
                Return CType(Me(Me.tabletblTournamentDays.CleaningColumn),Double)
            End Get
            Set
                Me(Me.tabletblTournamentDays.CleaningColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equipment() As Double
            Get
                Return CType(Me(Me.tabletblTournamentDays.EquipmentColumn),Double)
            End Get
            Set
                Me(Me.tabletblTournamentDays.EquipmentColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherCosts() As Double
            Get
                Return CType(Me(Me.tabletblTournamentDays.OtherCostsColumn),Double)
            End Get
            Set
                Me(Me.tabletblTournamentDays.OtherCostsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Foreign key for the Document3_tblTournamentDays relation. It is a nullable Integer, read
        ''' through the same Try wrapper as the other nullable columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document3_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTournamentDays.Document3_IdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Document3_Id' in table 'tblTournamentDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTournamentDays.Document3_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Walks the same relation that Document3Row.GettblTournamentDaysRows walks, but upward.
        ''' Each day row has at most one Document3 parent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document3Row() As Document3Row
            Get
                ' Returns Nothing when Document3_Id is DBNull or matches no Document3 row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Document3_tblTournamentDays")),Document3Row)
            End Get
            Set
                ' SetParentRow writes the parent's key into Document3_Id, so after this setter
                ' runs, the Document3_Id getter returns the new parent's Document3_Id.
                Me.SetParentRow(value, Me.Table.ParentRelations("Document3_tblTournamentDays"))
            End Set
        End Property
        
        ''' <summary>
        ''' When True, reading TournamentID throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTournamentIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.TournamentIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTournamentIDNull()
            Me(Me.tabletblTournamentDays.TournamentIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHouseIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.HouseIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHouseIDNull()
            Me(Me.tabletblTournamentDays.HouseIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBallIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.BallIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBallIDNull()
            Me(Me.tabletblTournamentDays.BallIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Date guard: when True, the PlayDate getter throws. When False, CType returns the stored
        ''' date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlayDateNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.PlayDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlayDateNull()
            Me(Me.tabletblTournamentDays.PlayDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanesNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.LanesColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanesNull()
            ' Clears the lane text to DBNull, which is distinct from an empty string. IsLanesNull
            ' returns True afterwards, while after assigning "" it returns False.
            Me(Me.tabletblTournamentDays.LanesColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaneConditionNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.LaneConditionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaneConditionNull()
            Me(Me.tabletblTournamentDays.LaneConditionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.CommentsColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tabletblTournamentDays.CommentsColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsWonNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.PointsWonColumn)
        End Function
        
        ''' <summary>
        ''' After this call, PointsWon reads throw until a new Integer is assigned. PointsLost is
        ''' not affected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsWonNull()
            Me(Me.tabletblTournamentDays.PointsWonColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsLostNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.PointsLostColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsLostNull()
            Me(Me.tabletblTournamentDays.PointsLostColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntryFeeCostNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.EntryFeeCostColumn)
        End Function
        
        ''' <summary>
        ''' Marks the entry fee cost as unknown rather than zero. A stored 0.0 would instead read
        ''' back as 0.0 with IsEntryFeeCostNull False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntryFeeCostNull()
            Me(Me.tabletblTournamentDays.EntryFeeCostColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntryFeeWonNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.EntryFeeWonColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntryFeeWonNull()
            Me(Me.tabletblTournamentDays.EntryFeeWonColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBracketsCostNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.BracketsCostColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBracketsCostNull()
            Me(Me.tabletblTournamentDays.BracketsCostColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when BracketsWon holds DBNull. A stored 0.0 returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBracketsWonNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.BracketsWonColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBracketsWonNull()
            Me(Me.tabletblTournamentDays.BracketsWonColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when SidePotsCost holds DBNull. Read SidePotsCost only when this returns
        ''' False, or the getter throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSidePotsCostNull() As Boolean
            Return Me.IsNull(Me.tabletblTournamentDays.SidePotsCostColumn)
        End Function
    End Class
    
End Class
