Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Public Partial Class TempRaceResultsNoBoardRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.UnionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionNull()
            Me(Me.tableTempRaceResultsNoBoard.UnionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.FedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedNull()
            Me(Me.tableTempRaceResultsNoBoard.FedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombine1Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.Combine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombine1Null()
            Me(Me.tableTempRaceResultsNoBoard.Combine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombine2Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.Combine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombine2Null()
            Me(Me.tableTempRaceResultsNoBoard.Combine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.LeagueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueNull()
            Me(Me.tableTempRaceResultsNoBoard.LeagueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.VelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityNull()
            Me(Me.tableTempRaceResultsNoBoard.VelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistanceNull()
            Me(Me.tableTempRaceResultsNoBoard.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariationNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.VariationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariationNull()
            Me(Me.tableTempRaceResultsNoBoard.VariationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaseDTNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.ReleaseDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaseDTNull()
            Me(Me.tableTempRaceResultsNoBoard.ReleaseDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockStartDTNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.ClockStartDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockStartDTNull()
            Me(Me.tableTempRaceResultsNoBoard.ClockStartDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockStopDTNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.ClockStopDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockStopDTNull()
            Me(Me.tableTempRaceResultsNoBoard.ClockStopDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdClockDTNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.BirdClockDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdClockDTNull()
            Me(Me.tableTempRaceResultsNoBoard.BirdClockDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarkHoursNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.DarkHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarkHoursNull()
            Me(Me.tableTempRaceResultsNoBoard.DarkHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubPoolsNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.ClubPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubPoolsNull()
            Me(Me.tableTempRaceResultsNoBoard.ClubPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedPoolsNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.FedPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedPoolsNull()
            Me(Me.tableTempRaceResultsNoBoard.FedPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionPoolsNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.UnionPoolsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionPoolsNull()
            Me(Me.tableTempRaceResultsNoBoard.UnionPoolsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial1Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.Special1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial1Null()
            Me(Me.tableTempRaceResultsNoBoard.Special1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial2Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.Special2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial2Null()
            Me(Me.tableTempRaceResultsNoBoard.Special2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial3Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.Special3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial3Null()
            Me(Me.tableTempRaceResultsNoBoard.Special3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial4Null() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.Special4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial4Null()
            Me(Me.tableTempRaceResultsNoBoard.Special4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubSpecialNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.ClubSpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubSpecialNull()
            Me(Me.tableTempRaceResultsNoBoard.ClubSpecialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.MembersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersNull()
            Me(Me.tableTempRaceResultsNoBoard.MembersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdsNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.BirdsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdsNull()
            Me(Me.tableTempRaceResultsNoBoard.BirdsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableTempRaceResultsNoBoard.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemBirdNull() As Boolean
            Return Me.IsNull(Me.tableTempRaceResultsNoBoard.MemBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemBirdNull()
            Me(Me.tableTempRaceResultsNoBoard.MemBirdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SanpoDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableSanpoData As SanpoDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSanpoData = CType(Me.Table,SanpoDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.RECIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECID' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.RECIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.POSOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSO' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.POSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.POSDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSD' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.POSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.POSCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSC' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.POSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOFTNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.LOFTNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOFTNO' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.LOFTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JUNIOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.JUNIORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JUNIOR' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.JUNIORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLUBABBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.CLUBABBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLUBABBR' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.CLUBABBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLUBNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.CLUBNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLUBNO' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.CLUBNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORG() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.ORGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORG' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.ORGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISIE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.DIVISIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIVISIE' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.DIVISIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISTANCE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.DISTANCEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISTANCE' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.DISTANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOCKTIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.CLOCKTIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLOCKTIME' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.CLOCKTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOCKDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.CLOCKDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLOCKDATE' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.CLOCKDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAULT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.FAULTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAULT' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.FAULTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.MPMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPM' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.MPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RINGNO() As String
            Get
                Return CType(Me(Me.tableSanpoData.RINGNOColumn),String)
            End Get
            Set
                Me(Me.tableSanpoData.RINGNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RINGSECTION() As String
            Get
                Return CType(Me(Me.tableSanpoData.RINGSECTIONColumn),String)
            End Get
            Set
                Me(Me.tableSanpoData.RINGSECTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YEAR() As String
            Get
                Return CType(Me(Me.tableSanpoData.YEARColumn),String)
            End Get
            Set
                Me(Me.tableSanpoData.YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.COLOURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOUR' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.COLOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.SEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEX' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.SEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VARIANCE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.VARIANCEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VARIANCE' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.VARIANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WINNINGMARGIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.WINNINGMARGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WINNINGMARGIN' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.WINNINGMARGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYOUT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.PAYOUTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYOUT' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.PAYOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POOLS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.POOLSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POOLS' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.POOLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NTFS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.NTFSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NTFS' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.NTFSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RACECODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSanpoData.RACECODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RACECODE' in table 'SanpoData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSanpoData.RACECODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIDNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.RECIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIDNull()
            Me(Me.tableSanpoData.RECIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSONull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.POSOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSONull()
            Me(Me.tableSanpoData.POSOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSDNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.POSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSDNull()
            Me(Me.tableSanpoData.POSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSCNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.POSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSCNull()
            Me(Me.tableSanpoData.POSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOFTNONull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.LOFTNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOFTNONull()
            Me(Me.tableSanpoData.LOFTNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.NAMEColumn)
        End Function
        
    End Class
    
End Class
