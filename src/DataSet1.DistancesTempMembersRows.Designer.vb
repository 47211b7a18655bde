Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BirdsOverallLogRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableBirdsOverallLog.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKortNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.KortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKortNull()
            Me(Me.tableBirdsOverallLog.KortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiddleNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.MiddleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiddleNull()
            Me(Me.tableBirdsOverallLog.MiddleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLankNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.LankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLankNull()
            Me(Me.tableBirdsOverallLog.LankColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DistancesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDistances As DistancesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDistances = CType(Me.Table,DistancesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistances.MemNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemNo' in table 'Distances' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistances.MemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RacePoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistances.RacePointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RacePoint' in table 'Distances' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistances.RacePointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDistances.DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'Distances' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistances.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemNoNull() As Boolean
            Return Me.IsNull(Me.tableDistances.MemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemNoNull()
            Me(Me.tableDistances.MemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRacePointNull() As Boolean
            Return Me.IsNull(Me.tableDistances.RacePointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRacePointNull()
            Me(Me.tableDistances.RacePointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableDistances.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistanceNull()
            Me(Me.tableDistances.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TempMembersRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempMembers As TempMembersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempMembers = CType(Me.Table,TempMembersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberNo() As String
            Get
                Return CType(Me(Me.tableTempMembers.MemberNoColumn),String)
            End Get
            Set
                Me(Me.tableTempMembers.MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Surname() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.SurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullNames() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.FullNamesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullNames' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.FullNamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Initials() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.InitialsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Initials' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.InitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.IdNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdNo' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.IdNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftName() As String
            Get
                Return CType(Me(Me.tableTempMembers.LoftNameColumn),String)
            End Get
            Set
                Me(Me.tableTempMembers.LoftNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.LoftAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftAddress1' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.LoftAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.LoftAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftAddress2' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.LoftAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftAddress3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.LoftAddress3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftAddress3' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.LoftAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.LoftZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftZip' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.LoftZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostalAdr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.PostalAdr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAdr1' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.PostalAdr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostalAdr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.PostalAdr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAdr2' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.PostalAdr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostalAdr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.PostalAdr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAdr3' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.PostalAdr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostalZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.PostalZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalZip' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.PostalZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockUsed() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.ClockUsedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockUsed' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.ClockUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubFullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.ClubFullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubFullName' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.ClubFullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.ClubAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubAbrev' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.ClubAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrgFullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.OrgFullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrgFullName' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.OrgFullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrgAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.OrgAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrgAbrev' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.OrgAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property League() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.LeagueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'League' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.LeagueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelH() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.TelHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelH' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.TelHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.TelWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelW' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.TelWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cell() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.CellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.CellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latitude() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.LatitudeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Latitude' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.LatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Longitude() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.LongitudeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Longitude' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.LongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BenzingLiveUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.BenzingLiveUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BenzingLiveUserName' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.BenzingLiveUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BenzingLivePW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempMembers.BenzingLivePWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BenzingLivePW' in table 'TempMembers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempMembers.BenzingLivePWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurnameNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.SurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurnameNull()
            Me(Me.tableTempMembers.SurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNamesNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.FullNamesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNamesNull()
            Me(Me.tableTempMembers.FullNamesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitialsNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.InitialsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInitialsNull()
            Me(Me.tableTempMembers.InitialsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNoNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.IdNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNoNull()
            Me(Me.tableTempMembers.IdNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTempMembers.LoftAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftAddress1Null()
            Me(Me.tableTempMembers.LoftAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTempMembers.LoftAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftAddress2Null()
            Me(Me.tableTempMembers.LoftAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftAddress3Null() As Boolean
            Return Me.IsNull(Me.tableTempMembers.LoftAddress3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftAddress3Null()
            Me(Me.tableTempMembers.LoftAddress3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftZipNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.LoftZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftZipNull()
            Me(Me.tableTempMembers.LoftZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostalAdr1Null() As Boolean
            Return Me.IsNull(Me.tableTempMembers.PostalAdr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostalAdr1Null()
            Me(Me.tableTempMembers.PostalAdr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostalAdr2Null() As Boolean
            Return Me.IsNull(Me.tableTempMembers.PostalAdr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostalAdr2Null()
            Me(Me.tableTempMembers.PostalAdr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostalAdr3Null() As Boolean
            Return Me.IsNull(Me.tableTempMembers.PostalAdr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostalAdr3Null()
            Me(Me.tableTempMembers.PostalAdr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostalZipNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.PostalZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostalZipNull()
            Me(Me.tableTempMembers.PostalZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockUsedNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.ClockUsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockUsedNull()
            Me(Me.tableTempMembers.ClockUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubFullNameNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.ClubFullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubFullNameNull()
            Me(Me.tableTempMembers.ClubFullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubAbrevNull() As Boolean
            Return Me.IsNull(Me.tableTempMembers.ClubAbrevColumn)
        End Function
        
    End Class
    
End Class
