' Stand-in for SQL Server Compact's command: each execution runs on SQLite, with the command's
' parameters bound by name. The SQL stays as written; the two pieces of SQL Server Compact syntax
' that SQLite reads otherwise are bridged: the column name bit# without brackets, and + joining a
' string literal.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeCommand
        Inherits DbCommand

        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        ''' <summary>
        ''' A SQLite command for this text, connection, transaction and the parameters' current
        ''' values.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            Dim sql As String = Regex.Replace(CommandText, "(?<!\[)\bbit#", "[bit#]")
            sql = Regex.Replace(sql, "\+(?=\s*')|(?<='\s*)\+", "||")
            Dim command As New SqliteCommand(sql, _connection.Sqlite)
            If _transaction IsNot Nothing Then command.Transaction = _transaction.Sqlite
            For Each parameter As SqlCeParameter In _parameters
                command.Parameters.Add(New SqliteParameter(parameter.ParameterName, parameter.DbType) With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub
    End Class

End Namespace
