Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BirdsLogRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R5' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R6' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R7' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R8' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R9' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R10' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R11' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R12' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R13' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R14' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R15' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R16' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R17' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R18' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R19' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsLog.R20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R20' in table 'BirdsLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsLog.R20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemNoNull() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.MemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemNoNull()
            Me(Me.tableBirdsLog.MemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemNameNull() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.MemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemNameNull()
            Me(Me.tableBirdsLog.MemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableBirdsLog.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLettersNull() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.LettersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLettersNull()
            Me(Me.tableBirdsLog.LettersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearNull()
            Me(Me.tableBirdsLog.YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableBirdsLog.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableBirdsLog.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR1Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR1Null()
            Me(Me.tableBirdsLog.R1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR2Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR2Null()
            Me(Me.tableBirdsLog.R2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR3Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR3Null()
            Me(Me.tableBirdsLog.R3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR4Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR4Null()
            Me(Me.tableBirdsLog.R4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR5Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR5Null()
            Me(Me.tableBirdsLog.R5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR6Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR6Null()
            Me(Me.tableBirdsLog.R6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR7Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR7Null()
            Me(Me.tableBirdsLog.R7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR8Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR8Null()
            Me(Me.tableBirdsLog.R8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR9Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR9Null()
            Me(Me.tableBirdsLog.R9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR10Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR10Null()
            Me(Me.tableBirdsLog.R10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR11Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR11Null()
            Me(Me.tableBirdsLog.R11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR12Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR12Null()
            Me(Me.tableBirdsLog.R12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR13Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR13Null()
            Me(Me.tableBirdsLog.R13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR14Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR14Null()
            Me(Me.tableBirdsLog.R14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR15Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR15Null()
            Me(Me.tableBirdsLog.R15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR16Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR16Null()
            Me(Me.tableBirdsLog.R16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR17Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR17Null()
            Me(Me.tableBirdsLog.R17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR18Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR18Null()
            Me(Me.tableBirdsLog.R18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR19Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR19Null()
            Me(Me.tableBirdsLog.R19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsR20Null() As Boolean
            Return Me.IsNull(Me.tableBirdsLog.R20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetR20Null()
            Me(Me.tableBirdsLog.R20Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BirdsOverallLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableBirdsOverallLog As BirdsOverallLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBirdsOverallLog = CType(Me.Table,BirdsOverallLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.MemNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemNo' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.MemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.MemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemName' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.MemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letters() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.LettersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letters' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.LettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.KortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kort' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.KortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Middle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.MiddleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Middle' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.MiddleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirdsOverallLog.LankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lank' in table 'BirdsOverallLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsOverallLog.LankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemNoNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.MemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemNoNull()
            Me(Me.tableBirdsOverallLog.MemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemNameNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.MemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemNameNull()
            Me(Me.tableBirdsOverallLog.MemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableBirdsOverallLog.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLettersNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.LettersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLettersNull()
            Me(Me.tableBirdsOverallLog.LettersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearNull()
            Me(Me.tableBirdsOverallLog.YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableBirdsOverallLog.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableBirdsOverallLog.SexColumn)
        End Function
        
    End Class
    
End Class
