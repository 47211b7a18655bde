Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ElectronicClocksRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionR2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.UnionR2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionR2' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.UnionR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionR5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.UnionR5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionR5' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.UnionR5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionR10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.UnionR10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionR10' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.UnionR10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionR20() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.UnionR20Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionR20' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.UnionR20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.Special1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special1' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.Special1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.Special2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special2' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.Special2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.Special3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special3' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.Special3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.Special4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special4' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.Special4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubSpecial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableElectronicClocks.ClubSpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubSpecial' in table 'ElectronicClocks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElectronicClocks.ClubSpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableElectronicClocks.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableElectronicClocks.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.ClockDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockDateTimeNull()
            Me(Me.tableElectronicClocks.ClockDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlightNoNull() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.FlightNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlightNoNull()
            Me(Me.tableElectronicClocks.FlightNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubNomNull() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.ClubNomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubNomNull()
            Me(Me.tableElectronicClocks.ClubNomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubR1Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.ClubR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubR1Null()
            Me(Me.tableElectronicClocks.ClubR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubR2Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.ClubR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubR2Null()
            Me(Me.tableElectronicClocks.ClubR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubR5Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.ClubR5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubR5Null()
            Me(Me.tableElectronicClocks.ClubR5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubR10Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.ClubR10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubR10Null()
            Me(Me.tableElectronicClocks.ClubR10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubR20Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.ClubR20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubR20Null()
            Me(Me.tableElectronicClocks.ClubR20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedNomNull() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.FedNomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedNomNull()
            Me(Me.tableElectronicClocks.FedNomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedR1Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.FedR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedR1Null()
            Me(Me.tableElectronicClocks.FedR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedR2Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.FedR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedR2Null()
            Me(Me.tableElectronicClocks.FedR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedR5Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.FedR5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedR5Null()
            Me(Me.tableElectronicClocks.FedR5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedR10Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.FedR10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedR10Null()
            Me(Me.tableElectronicClocks.FedR10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedR20Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.FedR20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedR20Null()
            Me(Me.tableElectronicClocks.FedR20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionNomNull() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.UnionNomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionNomNull()
            Me(Me.tableElectronicClocks.UnionNomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionR1Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.UnionR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionR1Null()
            Me(Me.tableElectronicClocks.UnionR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionR2Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.UnionR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionR2Null()
            Me(Me.tableElectronicClocks.UnionR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionR5Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.UnionR5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionR5Null()
            Me(Me.tableElectronicClocks.UnionR5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionR10Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.UnionR10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionR10Null()
            Me(Me.tableElectronicClocks.UnionR10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionR20Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.UnionR20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionR20Null()
            Me(Me.tableElectronicClocks.UnionR20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial1Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.Special1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial1Null()
            Me(Me.tableElectronicClocks.Special1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial2Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.Special2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial2Null()
            Me(Me.tableElectronicClocks.Special2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial3Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.Special3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial3Null()
            Me(Me.tableElectronicClocks.Special3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial4Null() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.Special4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial4Null()
            Me(Me.tableElectronicClocks.Special4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubSpecialNull() As Boolean
            Return Me.IsNull(Me.tableElectronicClocks.ClubSpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubSpecialNull()
            Me(Me.tableElectronicClocks.ClubSpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TempRaceResultsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempRaceResults As TempRaceResultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempRaceResults = CType(Me.Table,TempRaceResultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Return CType(Me(Me.tableTempRaceResults.RaceNameColumn),String)
            End Get
            Set
                Me(Me.tableTempRaceResults.RaceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberNo() As String
            Get
                Return CType(Me(Me.tableTempRaceResults.MemberNoColumn),String)
            End Get
            Set
                Me(Me.tableTempRaceResults.MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.LoftNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftName' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.LoftNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Return CType(Me(Me.tableTempRaceResults.RingNoColumn),String)
            End Get
            Set
                Me(Me.tableTempRaceResults.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letters() As String
            Get
                Return CType(Me(Me.tableTempRaceResults.LettersColumn),String)
            End Get
            Set
                Me(Me.tableTempRaceResults.LettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Return CType(Me(Me.tableTempRaceResults.YearColumn),String)
            End Get
            Set
                Me(Me.tableTempRaceResults.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Club() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.ClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Club' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.ClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Union() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.UnionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Union' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.UnionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fed() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.FedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fed' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.FedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.Combine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combine1' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.Combine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.Combine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combine2' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.Combine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property League() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.LeagueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'League' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.LeagueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.VelocityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.VelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.VariationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Variation' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.VariationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.ReleaseDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaseDT' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.ReleaseDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStartDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.ClockStartDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStartDT' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.ClockStartDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStopDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.ClockStopDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStopDT' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.ClockStopDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdClockDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.BirdClockDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdClockDT' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.BirdClockDTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
