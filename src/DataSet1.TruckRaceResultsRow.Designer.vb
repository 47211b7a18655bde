Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TruckRaceProgramRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceProgram.ReleaseDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaseDT' in table 'TruckRaceProgram' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceProgram.ReleaseDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceProgram.RaceNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceNo' in table 'TruckRaceProgram' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceProgram.RaceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Race1() As String
            Get
                If Me.IsRace1Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTruckRaceProgram.Race1Column),String)
                End If
            End Get
            Set
                Me(Me.tableTruckRaceProgram.Race1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Race2() As String
            Get
                If Me.IsRace2Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTruckRaceProgram.Race2Column),String)
                End If
            End Get
            Set
                Me(Me.tableTruckRaceProgram.Race2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S3() As String
            Get
                If Me.IsS3Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTruckRaceProgram.S3Column),String)
                End If
            End Get
            Set
                Me(Me.tableTruckRaceProgram.S3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S4() As String
            Get
                If Me.IsS4Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTruckRaceProgram.S4Column),String)
                End If
            End Get
            Set
                Me(Me.tableTruckRaceProgram.S4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRacePointNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceProgram.RacePointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRacePointNull()
            Me(Me.tableTruckRaceProgram.RacePointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceProgram.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableTruckRaceProgram.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaseDTNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceProgram.ReleaseDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaseDTNull()
            Me(Me.tableTruckRaceProgram.ReleaseDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceNoNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceProgram.RaceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceNoNull()
            Me(Me.tableTruckRaceProgram.RaceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRace1Null() As Boolean
            Return Me.IsNull(Me.tableTruckRaceProgram.Race1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRace1Null()
            Me(Me.tableTruckRaceProgram.Race1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRace2Null() As Boolean
            Return Me.IsNull(Me.tableTruckRaceProgram.Race2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRace2Null()
            Me(Me.tableTruckRaceProgram.Race2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS3Null() As Boolean
            Return Me.IsNull(Me.tableTruckRaceProgram.S3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS3Null()
            Me(Me.tableTruckRaceProgram.S3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS4Null() As Boolean
            Return Me.IsNull(Me.tableTruckRaceProgram.S4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS4Null()
            Me(Me.tableTruckRaceProgram.S4Column) = Global.System.Convert.DBNull
        End Sub
    End Class 
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TruckRaceResultsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTruckRaceResults As TruckRaceResultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTruckRaceResults = CType(Me.Table,TruckRaceResultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Return CType(Me(Me.tableTruckRaceResults.RaceNameColumn),String)
            End Get
            Set
                Me(Me.tableTruckRaceResults.RaceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberNo() As String
            Get
                Return CType(Me(Me.tableTruckRaceResults.MemberNoColumn),String)
            End Get
            Set
                Me(Me.tableTruckRaceResults.MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.LoftNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftName' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.LoftNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Return CType(Me(Me.tableTruckRaceResults.RingNoColumn),String)
            End Get
            Set
                Me(Me.tableTruckRaceResults.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letters() As String
            Get
                Return CType(Me(Me.tableTruckRaceResults.LettersColumn),String)
            End Get
            Set
                Me(Me.tableTruckRaceResults.LettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Return CType(Me(Me.tableTruckRaceResults.YearColumn),String)
            End Get
            Set
                Me(Me.tableTruckRaceResults.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Club() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.ClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Club' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.ClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Union() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.UnionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Union' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.UnionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fed() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.FedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fed' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.FedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.Combine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combine1' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.Combine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.Combine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combine2' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.Combine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property League() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.LeagueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'League' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.LeagueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.VelocityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.VelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.VariationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Variation' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.VariationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.ReleaseDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaseDT' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.ReleaseDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStartDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.ClockStartDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStartDT' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.ClockStartDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStopDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.ClockStopDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStopDT' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.ClockStopDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdClockDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.BirdClockDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdClockDT' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.BirdClockDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarkHours() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.DarkHoursColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarkHours' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.DarkHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.ClubPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPools' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.ClubPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.FedPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedPools' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.FedPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.UnionPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionPools' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.UnionPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.Special1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special1' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.Special1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.Special2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special2' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.Special2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.Special3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special3' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.Special3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.Special4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special4' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.Special4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubSpecial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.ClubSpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubSpecial' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.ClubSpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Members() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.MembersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Members' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.MembersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birds() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.BirdsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birds' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.BirdsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.PositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemBird() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceResults.MemBirdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemBird' in table 'TruckRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceResults.MemBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftNameNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceResults.LoftNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftNameNull()
            Me(Me.tableTruckRaceResults.LoftNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceResults.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableTruckRaceResults.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceResults.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableTruckRaceResults.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceResults.ClubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubNull()
            Me(Me.tableTruckRaceResults.ClubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceResults.UnionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionNull()
            Me(Me.tableTruckRaceResults.UnionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedNull() As Boolean
            Return Me.IsNull(Me.tableTruckRaceResults.FedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedNull()
            Me(Me.tableTruckRaceResults.FedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombine1Null() As Boolean
            Return Me.IsNull(Me.tableTruckRaceResults.Combine1Column)
        End Function
        
    End Class
    
End Class
