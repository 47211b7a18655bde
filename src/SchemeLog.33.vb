Imports System.Data.SqlServerCe

Partial Public Class SchemeLog
    Inherits System.Windows.Forms.Form

End Class
