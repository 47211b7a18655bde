Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RaceResultsForDisplayRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableRaceResultsForDisplay.PositionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SchemeLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchemeLog As SchemeLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchemeLog = CType(Me.Table,SchemeLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemNo() As String
            Get
                Return CType(Me(Me.tableSchemeLog.MemNoColumn),String)
            End Get
            Set
                Me(Me.tableSchemeLog.MemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.MemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemName' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.MemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R1' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R2' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R3' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R5' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R6' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R7' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R8' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R9' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R10' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R11' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R12' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R13' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R14' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R15' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R16' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R17' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R18' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R19' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchemeLog.R20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R20' in table 'SchemeLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchemeLog.R20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemNameNull() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.MemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemNameNull()
            Me(Me.tableSchemeLog.MemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR1Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR1Null()
            Me(Me.tableSchemeLog.R1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR2Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR2Null()
            Me(Me.tableSchemeLog.R2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR3Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR3Null()
            Me(Me.tableSchemeLog.R3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR4Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR4Null()
            Me(Me.tableSchemeLog.R4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR5Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR5Null()
            Me(Me.tableSchemeLog.R5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR6Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR6Null()
            Me(Me.tableSchemeLog.R6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR7Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR7Null()
            Me(Me.tableSchemeLog.R7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR8Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR8Null()
            Me(Me.tableSchemeLog.R8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR9Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR9Null()
            Me(Me.tableSchemeLog.R9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR10Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR10Null()
            Me(Me.tableSchemeLog.R10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR11Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR11Null()
            Me(Me.tableSchemeLog.R11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR12Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR12Null()
            Me(Me.tableSchemeLog.R12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR13Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR13Null()
            Me(Me.tableSchemeLog.R13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR14Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR14Null()
            Me(Me.tableSchemeLog.R14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR15Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR15Null()
            Me(Me.tableSchemeLog.R15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR16Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR16Null()
            Me(Me.tableSchemeLog.R16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR17Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR17Null()
            Me(Me.tableSchemeLog.R17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR18Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR18Null()
            Me(Me.tableSchemeLog.R18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR19Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR19Null()
            Me(Me.tableSchemeLog.R19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR20Null() As Boolean
            Return Me.IsNull(Me.tableSchemeLog.R20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR20Null()
            Me(Me.tableSchemeLog.R20Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BirdsLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableBirdsLog As BirdsLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBirdsLog = CType(Me.Table,BirdsLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.MemNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemNo' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.MemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.MemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemName' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.MemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letters() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.LettersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letters' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.LettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R1' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R2' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R3' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
