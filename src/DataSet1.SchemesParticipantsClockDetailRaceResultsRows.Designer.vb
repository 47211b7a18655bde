Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RaceProgramRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS3Null() As Boolean
            Return Me.IsNull(Me.tableRaceProgram.S3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS3Null()
            Me(Me.tableRaceProgram.S3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS4Null() As Boolean
            Return Me.IsNull(Me.tableRaceProgram.S4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS4Null()
            Me(Me.tableRaceProgram.S4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetClockDetailRows() As ClockDetailRow()
            If (Me.Table.ChildRelations("FK_RaceProgram_ClockDetail") Is Nothing) Then
                Return New ClockDetailRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_RaceProgram_ClockDetail")),ClockDetailRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetParticipantsRows() As ParticipantsRow()
            If (Me.Table.ChildRelations("FK_RaceProgram_Participants") Is Nothing) Then
                Return New ParticipantsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_RaceProgram_Participants")),ParticipantsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRaceResultsRows() As RaceResultsRow()
            If (Me.Table.ChildRelations("FK_RaceProgram_RaceResults") Is Nothing) Then
                Return New RaceResultsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_RaceProgram_RaceResults")),RaceResultsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SchemesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchemes As SchemesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchemes = CType(Me.Table,SchemesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Organisation() As String
            Get
                Return CType(Me(Me.tableSchemes.OrganisationColumn),String)
            End Get
            Set
                Me(Me.tableSchemes.OrganisationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxPoints() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemes.MaxPointsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxPoints' in table 'Schemes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemes.MaxPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstBirdCounts() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchemes.FirstBirdCountsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstBirdCounts' in table 'Schemes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemes.FirstBirdCountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchemes.AllBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllBird' in table 'Schemes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemes.AllBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SingleBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchemes.SingleBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SingleBird' in table 'Schemes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemes.SingleBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxPointsNull() As Boolean
            Return Me.IsNull(Me.tableSchemes.MaxPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxPointsNull()
            Me(Me.tableSchemes.MaxPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstBirdCountsNull() As Boolean
            Return Me.IsNull(Me.tableSchemes.FirstBirdCountsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstBirdCountsNull()
            Me(Me.tableSchemes.FirstBirdCountsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllBirdNull() As Boolean
            Return Me.IsNull(Me.tableSchemes.AllBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllBirdNull()
            Me(Me.tableSchemes.AllBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSingleBirdNull() As Boolean
            Return Me.IsNull(Me.tableSchemes.SingleBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSingleBirdNull()
            Me(Me.tableSchemes.SingleBirdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ParticipantsRow
        Inherits Global.System.Data.DataRow
        
        Private tableParticipants As ParticipantsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipants = CType(Me.Table,ParticipantsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Return CType(Me(Me.tableParticipants.RaceNameColumn),String)
            End Get
            Set
                Me(Me.tableParticipants.RaceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Club() As String
            Get
                Return CType(Me(Me.tableParticipants.ClubColumn),String)
            End Get
            Set
                Me(Me.tableParticipants.ClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Members() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParticipants.MembersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Members' in table 'Participants' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipants.MembersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birds() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParticipants.BirdsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birds' in table 'Participants' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipants.BirdsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceProgramRow() As RaceProgramRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_RaceProgram_Participants")),RaceProgramRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_RaceProgram_Participants"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersNull() As Boolean
            Return Me.IsNull(Me.tableParticipants.MembersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersNull()
            Me(Me.tableParticipants.MembersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdsNull() As Boolean
            Return Me.IsNull(Me.tableParticipants.BirdsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdsNull()
            Me(Me.tableParticipants.BirdsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClockDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableClockDetail As ClockDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClockDetail = CType(Me.Table,ClockDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Return CType(Me(Me.tableClockDetail.RaceNameColumn),String)
            End Get
            Set
                Me(Me.tableClockDetail.RaceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseDT() As Date
            Get
                Return CType(Me(Me.tableClockDetail.ReleaseDTColumn),Date)
            End Get
            Set
                Me(Me.tableClockDetail.ReleaseDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStartDT() As Date
            Get
                Return CType(Me(Me.tableClockDetail.ClockStartDTColumn),Date)
            End Get
            Set
                Me(Me.tableClockDetail.ClockStartDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStopDT() As Date
            Get
                Return CType(Me(Me.tableClockDetail.ClockStopDTColumn),Date)
            End Get
            Set
                Me(Me.tableClockDetail.ClockStopDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdClockDate() As Date
            Get
                Return CType(Me(Me.tableClockDetail.BirdClockDateColumn),Date)
            End Get
            Set
                Me(Me.tableClockDetail.BirdClockDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NightHours() As Date
            Get
                Return CType(Me(Me.tableClockDetail.NightHoursColumn),Date)
            End Get
            Set
                Me(Me.tableClockDetail.NightHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceProgramRow() As RaceProgramRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_RaceProgram_ClockDetail")),RaceProgramRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_RaceProgram_ClockDetail"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RaceResultsRow
        Inherits Global.System.Data.DataRow
        
        Private tableRaceResults As RaceResultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRaceResults = CType(Me.Table,RaceResultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Return CType(Me(Me.tableRaceResults.RaceNameColumn),String)
            End Get
            Set
                Me(Me.tableRaceResults.RaceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberNo() As String
            Get
                Return CType(Me(Me.tableRaceResults.MemberNoColumn),String)
            End Get
            Set
                Me(Me.tableRaceResults.MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.LoftNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftName' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.LoftNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Return CType(Me(Me.tableRaceResults.RingNoColumn),String)
            End Get
            Set
                Me(Me.tableRaceResults.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letters() As String
            Get
                Return CType(Me(Me.tableRaceResults.LettersColumn),String)
            End Get
            Set
                Me(Me.tableRaceResults.LettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Return CType(Me(Me.tableRaceResults.YearColumn),String)
            End Get
            Set
                Me(Me.tableRaceResults.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Club() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.ClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Club' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.ClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Union() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.UnionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Union' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.UnionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fed() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.FedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fed' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.FedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.Combine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combine1' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.Combine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.Combine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combine2' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.Combine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property League() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.LeagueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'League' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.LeagueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.VelocityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.VelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.VariationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Variation' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.VariationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.ReleaseDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaseDT' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.ReleaseDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStartDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.ClockStartDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStartDT' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.ClockStartDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStopDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.ClockStopDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStopDT' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.ClockStopDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdClockDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.BirdClockDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdClockDT' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.BirdClockDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarkHours() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.DarkHoursColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarkHours' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.DarkHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.ClubPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPools' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.ClubPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.FedPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedPools' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.FedPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.UnionPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionPools' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.UnionPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.Special1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special1' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.Special1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.Special2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special2' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.Special2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.Special3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special3' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.Special3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
