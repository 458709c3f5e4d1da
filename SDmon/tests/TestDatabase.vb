Imports Mono.Data.Sqlite

' The tests share the AppDomain's DataDirectory, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A database made from the shipped schema in a new temporary folder, which becomes the
''' DataDirectory that the program's connection string names.
''' </summary>
Public Class TestDatabase
    Implements IDisposable

    Public ReadOnly Folder As String
    Public ReadOnly File As String

    Public Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "sdmon-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        File = Path.Combine(Folder, "sdmon_database.sdf")
        Using connection As New SqliteConnection("Data Source=" & File)
            connection.Open()
            Using command As New SqliteCommand(IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sdmon_database.sql")), connection)
                command.ExecuteNonQuery()
            End Using
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    ''' <summary>Adds one row, its values given as parameters in the table's column order.</summary>
    Public Sub Insert(table As String, ParamArray values() As Object)
        Using connection As New SqliteConnection("Data Source=" & File)
            connection.Open()
            Dim names = Enumerable.Range(0, values.Length).Select(Function(i) "@v" & i).ToArray()
            Using command As New SqliteCommand("INSERT INTO [" & table & "] VALUES (" & String.Join(", ", names) & ")", connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue(names(i), values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The first column of a query's rows, read straight from the file.</summary>
    Public Function Query(sql As String) As List(Of Object)
        Dim result As New List(Of Object)
        Using connection As New SqliteConnection("Data Source=" & File)
            connection.Open()
            Using command As New SqliteCommand(sql, connection), reader = command.ExecuteReader()
                While reader.Read()
                    result.Add(reader.GetValue(0))
                End While
            End Using
        End Using
        Return result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
