Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempMembersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubAbrevNull()
            Me(Me.tableTempMembers.ClubAbrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrgFullNameNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.OrgFullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrgFullNameNull()
            Me(Me.tableTempMembers.OrgFullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrgAbrevNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.OrgAbrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrgAbrevNull()
            Me(Me.tableTempMembers.OrgAbrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.LeagueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueNull()
            Me(Me.tableTempMembers.LeagueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelHNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.TelHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelHNull()
            Me(Me.tableTempMembers.TelHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelWNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.TelWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelWNull()
            Me(Me.tableTempMembers.TelWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.CellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellNull()
            Me(Me.tableTempMembers.CellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableTempMembers.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableTempMembers.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableTempMembers.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLatitudeNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.LatitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLatitudeNull()
            Me(Me.tableTempMembers.LatitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLongitudeNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.LongitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLongitudeNull()
            Me(Me.tableTempMembers.LongitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBenzingLiveUserNameNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.BenzingLiveUserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBenzingLiveUserNameNull()
            Me(Me.tableTempMembers.BenzingLiveUserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBenzingLivePWNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.BenzingLivePWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBenzingLivePWNull()
            Me(Me.tableTempMembers.BenzingLivePWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMembersRows() As MembersRow()
            If (Me.Table.ChildRelations("TempMembers_Members") Is Nothing) Then
                Return New MembersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TempMembers_Members")),MembersRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TempRaceResultsNoBoardRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempRaceResultsNoBoard As TempRaceResultsNoBoardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempRaceResultsNoBoard = CType(Me.Table,TempRaceResultsNoBoardDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
			Get
				Return CType(Me(Me.tableTempRaceResultsNoBoard.RaceNameColumn),String)
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.RaceNameColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberNo() As String
			Get
				Return CType(Me(Me.tableTempRaceResultsNoBoard.MemberNoColumn),String)
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.MemberNoColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftName() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.LoftNameColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'LoftName' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.LoftNameColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
			Get
				Return CType(Me(Me.tableTempRaceResultsNoBoard.RingNoColumn),String)
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.RingNoColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letters() As String
			Get
				Return CType(Me(Me.tableTempRaceResultsNoBoard.LettersColumn),String)
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.LettersColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
			Get
				Return CType(Me(Me.tableTempRaceResultsNoBoard.YearColumn),String)
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.YearColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.ColourColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.ColourColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.SexColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.SexColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Club() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.ClubColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Club' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.ClubColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Union() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.UnionColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Union' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.UnionColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fed() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.FedColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Fed' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.FedColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine1() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.Combine1Column),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Combine1' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.Combine1Column) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine2() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.Combine2Column),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Combine2' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.Combine2Column) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property League() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.LeagueColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'League' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.LeagueColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Decimal
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.VelocityColumn),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.VelocityColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Integer
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.DistanceColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.DistanceColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variation() As Integer
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.VariationColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Variation' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.VariationColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseDT() As Date
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.ReleaseDTColumn),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaseDT' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.ReleaseDTColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStartDT() As Date
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.ClockStartDTColumn),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStartDT' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.ClockStartDTColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStopDT() As Date
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.ClockStopDTColumn),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStopDT' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.ClockStopDTColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdClockDT() As Date
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.BirdClockDTColumn),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'BirdClockDT' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.BirdClockDTColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarkHours() As Date
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.DarkHoursColumn),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'DarkHours' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.DarkHoursColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubPools() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.ClubPoolsColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPools' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.ClubPoolsColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedPools() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.FedPoolsColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'FedPools' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.FedPoolsColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionPools() As String
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.UnionPoolsColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'UnionPools' in table 'TempRaceResultsNoBoard' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.UnionPoolsColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special1() As Boolean
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.Special1Column),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Special1' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.Special1Column) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special2() As Boolean
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.Special2Column),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Special2' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.Special2Column) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special3() As Boolean
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.Special3Column),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Special3' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.Special3Column) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special4() As Boolean
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.Special4Column),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Special4' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.Special4Column) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubSpecial() As Boolean
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.ClubSpecialColumn),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ClubSpecial' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.ClubSpecialColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Members() As Integer
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.MembersColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Members' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.MembersColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birds() As Integer
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.BirdsColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Birds' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.BirdsColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.PositionColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.PositionColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemBird() As Integer
			Get
				Try 
					Return CType(Me(Me.tableTempRaceResultsNoBoard.MemBirdColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'MemBird' in table 'TempRaceResultsNoBoard' is DBNull.",e)
				End Try
			End Get
			Set
				Me(Me.tableTempRaceResultsNoBoard.MemBirdColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftNameNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.LoftNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftNameNull()
            Me(Me.tableTempRaceResultsNoBoard.LoftNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableTempRaceResultsNoBoard.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableTempRaceResultsNoBoard.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.ClubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubNull()
            Me(Me.tableTempRaceResultsNoBoard.ClubColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
