Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RaceResultsForDisplayRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberNo() As String
            Get
                Return CType(Me(Me.tableRaceResultsForDisplay.MemberNoColumn),String)
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.LoftNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftName' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.LoftNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Return CType(Me(Me.tableRaceResultsForDisplay.RingNoColumn),String)
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letters() As String
            Get
                Return CType(Me(Me.tableRaceResultsForDisplay.LettersColumn),String)
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.LettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Return CType(Me(Me.tableRaceResultsForDisplay.YearColumn),String)
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Club() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.ClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Club' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.ClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Union() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.UnionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Union' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.UnionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fed() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.FedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fed' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.FedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.Combine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combine1' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.Combine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.Combine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combine2' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.Combine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property League() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.LeagueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'League' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.LeagueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.VelocityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.VelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.VariationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Variation' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.VariationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.ReleaseDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaseDT' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.ReleaseDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStartDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.ClockStartDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStartDT' in table 'RaceResultsForDisplay' is DBNull" &  _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.ClockStartDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockStopDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.ClockStopDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockStopDT' in table 'RaceResultsForDisplay' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.ClockStopDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdClockDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.BirdClockDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdClockDT' in table 'RaceResultsForDisplay' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.BirdClockDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarkHours() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.DarkHoursColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarkHours' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.DarkHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.ClubPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPools' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.ClubPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.FedPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedPools' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.FedPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.UnionPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionPools' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.UnionPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.Special1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special1' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.Special1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.Special2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special2' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.Special2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.Special3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special3' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.Special3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.Special4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special4' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.Special4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubSpecial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.ClubSpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubSpecial' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.ClubSpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableRaceResultsForDisplay.PositionColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'RaceResultsForDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftNameNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.LoftNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftNameNull()
            Me(Me.tableRaceResultsForDisplay.LoftNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableRaceResultsForDisplay.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableRaceResultsForDisplay.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.ClubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubNull()
            Me(Me.tableRaceResultsForDisplay.ClubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.UnionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionNull()
            Me(Me.tableRaceResultsForDisplay.UnionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.FedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedNull()
            Me(Me.tableRaceResultsForDisplay.FedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombine1Null() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.Combine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombine1Null()
            Me(Me.tableRaceResultsForDisplay.Combine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombine2Null() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.Combine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombine2Null()
            Me(Me.tableRaceResultsForDisplay.Combine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.LeagueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueNull()
            Me(Me.tableRaceResultsForDisplay.LeagueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.VelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityNull()
            Me(Me.tableRaceResultsForDisplay.VelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistanceNull()
            Me(Me.tableRaceResultsForDisplay.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariationNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.VariationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariationNull()
            Me(Me.tableRaceResultsForDisplay.VariationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaseDTNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.ReleaseDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaseDTNull()
            Me(Me.tableRaceResultsForDisplay.ReleaseDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockStartDTNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.ClockStartDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockStartDTNull()
            Me(Me.tableRaceResultsForDisplay.ClockStartDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockStopDTNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.ClockStopDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockStopDTNull()
            Me(Me.tableRaceResultsForDisplay.ClockStopDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdClockDTNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.BirdClockDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdClockDTNull()
            Me(Me.tableRaceResultsForDisplay.BirdClockDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarkHoursNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.DarkHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarkHoursNull()
            Me(Me.tableRaceResultsForDisplay.DarkHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubPoolsNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.ClubPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubPoolsNull()
            Me(Me.tableRaceResultsForDisplay.ClubPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedPoolsNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.FedPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedPoolsNull()
            Me(Me.tableRaceResultsForDisplay.FedPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionPoolsNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.UnionPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionPoolsNull()
            Me(Me.tableRaceResultsForDisplay.UnionPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial1Null() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.Special1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial1Null()
            Me(Me.tableRaceResultsForDisplay.Special1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial2Null() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.Special2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial2Null()
            Me(Me.tableRaceResultsForDisplay.Special2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial3Null() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.Special3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial3Null()
            Me(Me.tableRaceResultsForDisplay.Special3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial4Null() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.Special4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial4Null()
            Me(Me.tableRaceResultsForDisplay.Special4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubSpecialNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.ClubSpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubSpecialNull()
            Me(Me.tableRaceResultsForDisplay.ClubSpecialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableRaceResultsForDisplay.PositionColumn)
        End Function
        
    End Class
    
End Class
