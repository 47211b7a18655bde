Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RaceResultsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special4 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.Special4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special4' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.Special4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubSpecial As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResults.ClubSpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubSpecial' in table 'RaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResults.ClubSpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceProgramRow As RaceProgramRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_RaceProgram_RaceResults")),RaceProgramRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_RaceProgram_RaceResults"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftNameNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.LoftNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftNameNull()
            Me(Me.tableRaceResults.LoftNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableRaceResults.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableRaceResults.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.ClubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubNull()
            Me(Me.tableRaceResults.ClubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.UnionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionNull()
            Me(Me.tableRaceResults.UnionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.FedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedNull()
            Me(Me.tableRaceResults.FedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombine1Null() As Boolean
            Return Me.IsNull(Me.tableRaceResults.Combine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombine1Null()
            Me(Me.tableRaceResults.Combine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombine2Null() As Boolean
            Return Me.IsNull(Me.tableRaceResults.Combine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombine2Null()
            Me(Me.tableRaceResults.Combine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.LeagueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueNull()
            Me(Me.tableRaceResults.LeagueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.VelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityNull()
            Me(Me.tableRaceResults.VelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistanceNull()
            Me(Me.tableRaceResults.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariationNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.VariationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariationNull()
            Me(Me.tableRaceResults.VariationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaseDTNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.ReleaseDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaseDTNull()
            Me(Me.tableRaceResults.ReleaseDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockStartDTNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.ClockStartDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockStartDTNull()
            Me(Me.tableRaceResults.ClockStartDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockStopDTNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.ClockStopDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockStopDTNull()
            Me(Me.tableRaceResults.ClockStopDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdClockDTNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.BirdClockDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdClockDTNull()
            Me(Me.tableRaceResults.BirdClockDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarkHoursNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.DarkHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarkHoursNull()
            Me(Me.tableRaceResults.DarkHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubPoolsNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.ClubPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubPoolsNull()
            Me(Me.tableRaceResults.ClubPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedPoolsNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.FedPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedPoolsNull()
            Me(Me.tableRaceResults.FedPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionPoolsNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.UnionPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionPoolsNull()
            Me(Me.tableRaceResults.UnionPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial1Null() As Boolean
            Return Me.IsNull(Me.tableRaceResults.Special1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial1Null()
            Me(Me.tableRaceResults.Special1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial2Null() As Boolean
            Return Me.IsNull(Me.tableRaceResults.Special2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial2Null()
            Me(Me.tableRaceResults.Special2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial3Null() As Boolean
            Return Me.IsNull(Me.tableRaceResults.Special3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial3Null()
            Me(Me.tableRaceResults.Special3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial4Null() As Boolean
            Return Me.IsNull(Me.tableRaceResults.Special4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial4Null()
            Me(Me.tableRaceResults.Special4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubSpecialNull() As Boolean
            Return Me.IsNull(Me.tableRaceResults.ClubSpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubSpecialNull()
            Me(Me.tableRaceResults.ClubSpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TempBirdsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempBirds As TempBirdsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempBirds = CType(Me.Table,TempBirdsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberNo As String
            Get
                Return CType(Me(Me.tableTempBirds.MemberNoColumn),String)
            End Get
            Set
                Me(Me.tableTempBirds.MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo As String
            Get
                Try 
                    Return CType(Me(Me.tableTempBirds.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'TempBirds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempBirds.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal As Integer
            Get
                Return CType(Me(Me.tableTempBirds.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableTempBirds.RingNoValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letters As String
            Get
                Return CType(Me(Me.tableTempBirds.LettersColumn),String)
            End Get
            Set
                Me(Me.tableTempBirds.LettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year As String
            Get
                Return CType(Me(Me.tableTempBirds.YearColumn),String)
            End Get
            Set
                Me(Me.tableTempBirds.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour As String
            Get
                Try 
                    Return CType(Me(Me.tableTempBirds.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'TempBirds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempBirds.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex As String
            Get
                Try 
                    Return CType(Me(Me.tableTempBirds.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'TempBirds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempBirds.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableTempBirds.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableTempBirds.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableTempBirds.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableTempBirds.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableTempBirds.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableTempBirds.SexColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ElectronicClocksRow
        Inherits Global.System.Data.DataRow
        
        Private tableElectronicClocks As ElectronicClocksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableElectronicClocks = CType(Me.Table,ElectronicClocksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo As String
            Get
                Return CType(Me(Me.tableElectronicClocks.RingNoColumn),String)
            End Get
            Set
                Me(Me.tableElectronicClocks.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letters As String
            Get
                Return CType(Me(Me.tableElectronicClocks.LettersColumn),String)
            End Get
            Set
                Me(Me.tableElectronicClocks.LettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year As String
            Get
                Return CType(Me(Me.tableElectronicClocks.YearColumn),String)
            End Get
            Set
                Me(Me.tableElectronicClocks.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour As String
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex As String
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockDateTime As Date
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.ClockDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockDateTime' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.ClockDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlightNo As String
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.FlightNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlightNo' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.FlightNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubNom As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.ClubNomColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubNom' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.ClubNomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubR1 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.ClubR1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubR1' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.ClubR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubR2 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.ClubR2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubR2' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.ClubR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubR5 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.ClubR5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubR5' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.ClubR5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubR10 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.ClubR10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubR10' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.ClubR10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubR20 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.ClubR20Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubR20' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.ClubR20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedNom As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.FedNomColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedNom' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.FedNomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedR1 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.FedR1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedR1' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.FedR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedR2 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.FedR2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedR2' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.FedR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedR5 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.FedR5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedR5' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.FedR5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedR10 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.FedR10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedR10' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.FedR10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedR20 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.FedR20Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedR20' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.FedR20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionNom As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.UnionNomColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionNom' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.UnionNomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionR1 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.UnionR1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionR1' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.UnionR1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
