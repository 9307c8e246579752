<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>A database of the program's schema in a folder of its own, with three books and two
''' borrowers; |DataDirectory| points at it until it is disposed.</summary>
Public NotInheritable Class TestDatabase
    Implements IDisposable

    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(folder)
        Execute(IO.File.ReadAllText("Biblioteka1.sql"))
        Execute("INSERT INTO Libri VALUES (1, 'Lulet e veres', 'Migjeni', 450.5, 3), " &
                "(2, 'Kronike ne gur', 'Ismail Kadare', 800, 2), (3, 'Keshtjella', 'Ismail Kadare', 700, 1)")
        Execute("INSERT INTO Perdorues VALUES (1, 'Arta', 'Hoxha', '10A', 1), (2, 'Besnik', 'Krasniqi', '11B', 2)")
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    ''' <summary>The rows that a query reads, through a connection of its own, each as "a|b|c".</summary>
    Public Function Rows(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Using connection = Open(), command As New Mono.Data.Sqlite.SqliteCommand(sql, connection),
              reader = command.ExecuteReader()
            While reader.Read()
                result.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i))))
            End While
        End Using
        Return result
    End Function

    Private Sub Execute(sql As String)
        Using connection = Open(), command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Open() As Mono.Data.Sqlite.SqliteConnection
        Dim connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(folder, "Biblioteka1.db"))
        connection.Open()
        Return connection
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        IO.Directory.Delete(folder, True)
    End Sub
End Class
