Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UnionInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUnionInfo = CType(Me.Table,UnionInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionName() As String
            Get
                Return CType(Me(Me.tableUnionInfo.UnionNameColumn),String)
            End Get
            Set
                Me(Me.tableUnionInfo.UnionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecPerHour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.SecPerHourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecPerHour' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.SecPerHourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnlockKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.UnlockKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnlockKey' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.UnlockKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.UnionAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionAbrev' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.UnionAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarkHoursLat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.DarkHoursLatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarkHoursLat' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.DarkHoursLatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarkHoursLong() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.DarkHoursLongColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarkHoursLong' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.DarkHoursLongColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinAfterSunset() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.MinAfterSunsetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinAfterSunset' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.MinAfterSunsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinBeforeSunrise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.MinBeforeSunriseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinBeforeSunrise' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.MinBeforeSunriseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UTCtime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.UTCtimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTCtime' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.UTCtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.Pool1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool1' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.Pool1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.Pool2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool2' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.Pool2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool3() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.Pool3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool3' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.Pool3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool4() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnionInfo.Pool4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool4' in table 'UnionInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnionInfo.Pool4Column) = value
            End Set
        End Property
    End Class
End Class
