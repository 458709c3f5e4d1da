' Stand-in for SQL Server Compact's connection: SQL Server Compact can't be had here, so the
' database file is opened with SQLite through Mono.Data.Sqlite.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend ReadOnly Sqlite As New SqliteConnection()

        Public Sub New()
        End Sub

        ''' <summary>
        ''' "Data Source=|DataDirectory|\file.sdf": |DataDirectory| is the AppDomain's "DataDirectory"
        ''' entry, else the application's folder, as in ADO.NET; backslashes work on any system.
        ''' </summary>
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
                Dim builder As New DbConnectionStringBuilder() With {.ConnectionString = value}
                Dim source As String = CStr(builder("Data Source"))
                Dim directory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(directory) Then directory = AppDomain.CurrentDomain.BaseDirectory
                source = source.Replace("|DataDirectory|", directory.TrimEnd("\"c, "/"c) & "\")
                source = source.Replace("\"c, Path.DirectorySeparatorChar)
                ' Only the data source reaches SQLite; any other keywords in the string, such as a
                ' password, stay in ConnectionString unused, whereas SQL Server Compact applies
                ' them.
                Sqlite.ConnectionString = "Data Source=" & source & ";FailIfMissing=True"
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Sqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Sqlite.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Gives the SQLite engine's version, not a SQL Server Compact version.
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Sqlite.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New SqlCeTransaction(Me, Sqlite.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
