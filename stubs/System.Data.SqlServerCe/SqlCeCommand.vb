' Stand-in for SQL Server Compact: SqlCeCommand runs its text as an SQLite command (Mono.Data.Sqlite)
' on the SQLite connection of its SqlCeConnection. Its parameters are SQLite parameters.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly _inner As New SqliteCommand()
        Private _connection As SqlCeConnection

        Public Overrides Property CommandText As String
            Get
                Return _inner.CommandText
            End Get
            Set(ByVal value As String)
                _inner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _inner.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                _inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _inner.CommandType
            End Get
            Set(ByVal value As CommandType)
                _inner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _inner.DesignTimeVisible
            End Get
            Set(ByVal value As Boolean)
                _inner.DesignTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _inner.UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _inner.UpdatedRowSource = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, SqlCeConnection)
                _inner.Connection = If(_connection Is Nothing, Nothing, _connection.Inner)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _inner.Parameters
            End Get
        End Property

        ' Transactions are not used by the program.
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                ' Always Nothing, and any non-null transaction throws NotSupportedException,
                ' whereas the real SqlCeCommand accepts a SqlCeTransaction.
                Return Nothing
            End Get
            Set(ByVal value As DbTransaction)
                If value IsNot Nothing Then Throw New NotSupportedException()
            End Set
        End Property

        Public Overrides Sub Cancel()
            _inner.Cancel()
        End Sub

        Public Overrides Sub Prepare()
            _inner.Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            ' Gives an SqliteParameter, not the SqlCeParameter that SQL Server Compact returns.
            Return _inner.CreateParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            ' The reader is an SQLite reader, not a SqlCeDataReader, so casting the result to
            ' SqlCeDataReader fails.
            Return _inner.ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return _inner.ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return _inner.ExecuteScalar()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
