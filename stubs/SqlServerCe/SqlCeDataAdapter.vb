' Stand-in for SQL Server Compact's data adapter: DbDataAdapter fills and updates through the
' SqlCeCommand objects it is given.
Namespace System.Data.SqlServerCe

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub
    End Class

End Namespace
