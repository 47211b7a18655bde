Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempRaceResultsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarkHours() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.DarkHoursColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarkHours' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.DarkHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.ClubPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPools' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.ClubPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.FedPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedPools' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.FedPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionPools() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.UnionPoolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionPools' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.UnionPoolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.Special1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special1' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.Special1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.Special2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special2' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.Special2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.Special3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special3' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.Special3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.Special4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special4' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.Special4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubSpecial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.ClubSpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubSpecial' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.ClubSpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Members() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.MembersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Members' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.MembersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birds() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.BirdsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birds' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.BirdsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.PositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemBird() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempRaceResults.MemBirdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemBird' in table 'TempRaceResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempRaceResults.MemBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftNameNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.LoftNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftNameNull()
            Me(Me.tableTempRaceResults.LoftNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableTempRaceResults.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableTempRaceResults.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.ClubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubNull()
            Me(Me.tableTempRaceResults.ClubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.UnionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionNull()
            Me(Me.tableTempRaceResults.UnionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.FedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedNull()
            Me(Me.tableTempRaceResults.FedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombine1Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.Combine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombine1Null()
            Me(Me.tableTempRaceResults.Combine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombine2Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.Combine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombine2Null()
            Me(Me.tableTempRaceResults.Combine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.LeagueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueNull()
            Me(Me.tableTempRaceResults.LeagueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.VelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityNull()
            Me(Me.tableTempRaceResults.VelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistanceNull()
            Me(Me.tableTempRaceResults.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariationNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.VariationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariationNull()
            Me(Me.tableTempRaceResults.VariationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaseDTNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.ReleaseDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaseDTNull()
            Me(Me.tableTempRaceResults.ReleaseDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockStartDTNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.ClockStartDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockStartDTNull()
            Me(Me.tableTempRaceResults.ClockStartDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockStopDTNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.ClockStopDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockStopDTNull()
            Me(Me.tableTempRaceResults.ClockStopDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdClockDTNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.BirdClockDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdClockDTNull()
            Me(Me.tableTempRaceResults.BirdClockDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarkHoursNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.DarkHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarkHoursNull()
            Me(Me.tableTempRaceResults.DarkHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubPoolsNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.ClubPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubPoolsNull()
            Me(Me.tableTempRaceResults.ClubPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedPoolsNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.FedPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedPoolsNull()
            Me(Me.tableTempRaceResults.FedPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionPoolsNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.UnionPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionPoolsNull()
            Me(Me.tableTempRaceResults.UnionPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial1Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.Special1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial1Null()
            Me(Me.tableTempRaceResults.Special1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial2Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.Special2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial2Null()
            Me(Me.tableTempRaceResults.Special2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial3Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.Special3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial3Null()
            Me(Me.tableTempRaceResults.Special3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial4Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.Special4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial4Null()
            Me(Me.tableTempRaceResults.Special4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubSpecialNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.ClubSpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubSpecialNull()
            Me(Me.tableTempRaceResults.ClubSpecialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.MembersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersNull()
            Me(Me.tableTempRaceResults.MembersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdsNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.BirdsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdsNull()
            Me(Me.tableTempRaceResults.BirdsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableTempRaceResults.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemBirdNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResults.MemBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemBirdNull()
            Me(Me.tableTempRaceResults.MemBirdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetSchemeLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSchemeLog As GetSchemeLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSchemeLog = CType(Me.Table,GetSchemeLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSchemeLog.MemNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemNo' in table 'GetSchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSchemeLog.MemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSchemeLog.MemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemName' in table 'GetSchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSchemeLog.MemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Points() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSchemeLog.PointsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Points' in table 'GetSchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSchemeLog.PointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemNoNull() As Boolean
            Return Me.IsNull(Me.tableGetSchemeLog.MemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemNoNull()
            Me(Me.tableGetSchemeLog.MemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemNameNull() As Boolean
            Return Me.IsNull(Me.tableGetSchemeLog.MemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemNameNull()
            Me(Me.tableGetSchemeLog.MemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsNull() As Boolean
            Return Me.IsNull(Me.tableGetSchemeLog.PointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsNull()
            Me(Me.tableGetSchemeLog.PointsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetOverallLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetOverallLog As GetOverallLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetOverallLog = CType(Me.Table,GetOverallLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemNo() As String
            Get
                Return CType(Me(Me.tableGetOverallLog.MemNoColumn),String)
            End Get
            Set
                Me(Me.tableGetOverallLog.MemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetOverallLog.MemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemName' in table 'GetOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOverallLog.MemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetOverallLog.KortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kort' in table 'GetOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOverallLog.KortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Middle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetOverallLog.MiddleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Middle' in table 'GetOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOverallLog.MiddleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetOverallLog.LankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lank' in table 'GetOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetOverallLog.LankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemNameNull() As Boolean
            Return Me.IsNull(Me.tableGetOverallLog.MemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemNameNull()
            Me(Me.tableGetOverallLog.MemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKortNull() As Boolean
            Return Me.IsNull(Me.tableGetOverallLog.KortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKortNull()
            Me(Me.tableGetOverallLog.KortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiddleNull() As Boolean
            Return Me.IsNull(Me.tableGetOverallLog.MiddleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiddleNull()
            Me(Me.tableGetOverallLog.MiddleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLankNull() As Boolean
            Return Me.IsNull(Me.tableGetOverallLog.LankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLankNull()
            Me(Me.tableGetOverallLog.LankColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RaceResultsForDisplayRow
        Inherits Global.System.Data.DataRow
        
        Private tableRaceResultsForDisplay As RaceResultsForDisplayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRaceResultsForDisplay = CType(Me.Table,RaceResultsForDisplayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Return CType(Me(Me.tableRaceResultsForDisplay.RaceNameColumn),String)
            End Get
            Set
                Me(Me.tableRaceResultsForDisplay.RaceNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
