' Stand-in for SQL Server Compact's parameter: it keeps what the TableAdapters give it, and
' SqlCeCommand binds its name, type and value on SQLite.
Namespace System.Data.SqlServerCe

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, type As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Select Case type
                Case SqlDbType.NVarChar
                    Me.DbType = DbType.String
                Case SqlDbType.Int
                    Me.DbType = DbType.Int32
                Case SqlDbType.Bit
                    Me.DbType = DbType.Boolean
                Case SqlDbType.Float
                    Me.DbType = DbType.Double
                ' Every SqlDbType other than these four becomes DbType.Object here, whereas SQL
                ' Server Compact's parameter gives each SqlDbType its own DbType.
                Case Else
                    Me.DbType = DbType.Object
            End Select
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

End Namespace
