Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SanpoDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableSanpoData.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJUNIORNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.JUNIORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJUNIORNull()
            Me(Me.tableSanpoData.JUNIORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLUBABBRNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.CLUBABBRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLUBABBRNull()
            Me(Me.tableSanpoData.CLUBABBRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLUBNONull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.CLUBNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLUBNONull()
            Me(Me.tableSanpoData.CLUBNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORGNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.ORGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORGNull()
            Me(Me.tableSanpoData.ORGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISIENull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.DIVISIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISIENull()
            Me(Me.tableSanpoData.DIVISIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISTANCENull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.DISTANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISTANCENull()
            Me(Me.tableSanpoData.DISTANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLOCKTIMENull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.CLOCKTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLOCKTIMENull()
            Me(Me.tableSanpoData.CLOCKTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLOCKDATENull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.CLOCKDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLOCKDATENull()
            Me(Me.tableSanpoData.CLOCKDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAULTNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.FAULTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAULTNull()
            Me(Me.tableSanpoData.FAULTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPMNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.MPMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPMNull()
            Me(Me.tableSanpoData.MPMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLOURNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.COLOURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLOURNull()
            Me(Me.tableSanpoData.COLOURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEXNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.SEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEXNull()
            Me(Me.tableSanpoData.SEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVARIANCENull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.VARIANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVARIANCENull()
            Me(Me.tableSanpoData.VARIANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWINNINGMARGINNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.WINNINGMARGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWINNINGMARGINNull()
            Me(Me.tableSanpoData.WINNINGMARGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAYOUTNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.PAYOUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAYOUTNull()
            Me(Me.tableSanpoData.PAYOUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOOLSNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.POOLSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOOLSNull()
            Me(Me.tableSanpoData.POOLSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNTFSNull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.NTFSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNTFSNull()
            Me(Me.tableSanpoData.NTFSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRACECODENull() As Boolean
            Return Me.IsNull(Me.tableSanpoData.RACECODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRACECODENull()
            Me(Me.tableSanpoData.RACECODEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PigeonUniverseDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablePigeonUniverseData As PigeonUniverseDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePigeonUniverseData = CType(Me.Table,PigeonUniverseDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.RECIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECID' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.RECIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.POSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSC' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.POSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.POSDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSD' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.POSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.POSOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSO' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.POSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RACECODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.RACECODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RACECODE' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.RACECODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOFTNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.LOFTNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOFTNO' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.LOFTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLUBABBR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.CLUBABBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLUBABBR' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.CLUBABBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.DIVCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIVCODE' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.DIVCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISTANCE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.DISTANCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISTANCE' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.DISTANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOCKTIME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.CLOCKTIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLOCKTIME' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.CLOCKTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOCKDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.CLOCKDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLOCKDATE' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.CLOCKDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPM() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.MPMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPM' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.MPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RINGSECTION() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.RINGSECTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RINGSECTION' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.RINGSECTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YEAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.YEARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YEAR' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RINGNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.RINGNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RINGNO' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.RINGNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOUR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.COLOURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOUR' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.COLOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEX() As String
            Get
                Try 
                    Return CType(Me(Me.tablePigeonUniverseData.SEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEX' in table 'PigeonUniverseData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePigeonUniverseData.SEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIDNull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.RECIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIDNull()
            Me(Me.tablePigeonUniverseData.RECIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSCNull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.POSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSCNull()
            Me(Me.tablePigeonUniverseData.POSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSDNull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.POSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSDNull()
            Me(Me.tablePigeonUniverseData.POSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSONull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.POSOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSONull()
            Me(Me.tablePigeonUniverseData.POSOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRACECODENull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.RACECODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRACECODENull()
            Me(Me.tablePigeonUniverseData.RACECODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOFTNONull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.LOFTNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOFTNONull()
            Me(Me.tablePigeonUniverseData.LOFTNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tablePigeonUniverseData.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLUBABBRNull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.CLUBABBRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLUBABBRNull()
            Me(Me.tablePigeonUniverseData.CLUBABBRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVCODENull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.DIVCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVCODENull()
            Me(Me.tablePigeonUniverseData.DIVCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISTANCENull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.DISTANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISTANCENull()
            Me(Me.tablePigeonUniverseData.DISTANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLOCKTIMENull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.CLOCKTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLOCKTIMENull()
            Me(Me.tablePigeonUniverseData.CLOCKTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLOCKDATENull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.CLOCKDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLOCKDATENull()
            Me(Me.tablePigeonUniverseData.CLOCKDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPMNull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.MPMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPMNull()
            Me(Me.tablePigeonUniverseData.MPMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRINGSECTIONNull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.RINGSECTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRINGSECTIONNull()
            Me(Me.tablePigeonUniverseData.RINGSECTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYEARNull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.YEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYEARNull()
            Me(Me.tablePigeonUniverseData.YEARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRINGNONull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.RINGNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRINGNONull()
            Me(Me.tablePigeonUniverseData.RINGNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLOURNull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.COLOURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLOURNull()
            Me(Me.tablePigeonUniverseData.COLOURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEXNull() As Boolean
            Return Me.IsNull(Me.tablePigeonUniverseData.SEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEXNull()
            Me(Me.tablePigeonUniverseData.SEXColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TruckRaceProgramRow
        Inherits Global.System.Data.DataRow
        
        Private tableTruckRaceProgram As TruckRaceProgramDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTruckRaceProgram = CType(Me.Table,TruckRaceProgramDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Return CType(Me(Me.tableTruckRaceProgram.RaceNameColumn),String)
            End Get
            Set
                Me(Me.tableTruckRaceProgram.RaceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RacePoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceProgram.RacePointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RacePoint' in table 'TruckRaceProgram' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceProgram.RacePointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableTruckRaceProgram.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'TruckRaceProgram' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTruckRaceProgram.CategoryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
