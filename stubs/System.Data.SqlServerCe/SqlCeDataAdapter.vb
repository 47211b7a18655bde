' Stand-in for SQL Server Compact: SqlCeDataAdapter fills and saves DataTables through its SqlCeCommands;
' all the work is DbDataAdapter's.
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
