Namespace Biblioteka1DataSetTableAdapters

    ''' <summary>Reads and writes one table of Biblioteka1DataSet in the SQLite database that the
    ''' Biblioteka1ConnectionString setting names, with parameterised SQL over the table's columns.</summary>
    Public MustInherit Class SqliteTableAdapter
        Private ReadOnly tableName As String

        Protected Sub New(tableName As String)
            Me.tableName = tableName
        End Sub

        ''' <summary>When set, Fill empties the table before it reads the rows.</summary>
        Public Property ClearBeforeFill As Boolean = True

        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return NewAdapter(dataTable).Fill(dataTable)
        End Function

        ''' <summary>Writes the added, changed and deleted rows of this adapter's table.</summary>
        Public Function Update(dataSet As Biblioteka1DataSet) As Integer
            Dim table = dataSet.Tables(tableName)
            Return NewAdapter(table).Update(table)
        End Function

        ''' <summary>Writes only the rows of this adapter's table that are in the given state.</summary>
        Friend Function Update(dataSet As Biblioteka1DataSet, state As DataViewRowState) As Integer
            Dim table = dataSet.Tables(tableName)
            Return NewAdapter(table).Update(table.Select(Nothing, Nothing, state))
        End Function

        Private Function NewAdapter(table As DataTable) As Mono.Data.Sqlite.SqliteDataAdapter
            Dim connection As New Mono.Data.Sqlite.SqliteConnection(My.Settings.Biblioteka1ConnectionString)
            Dim columns = table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray()
            Dim names = columns.Select(Function(c) """" & c & """").ToArray()
            Dim values = columns.Select(Function(c, i) "@p" & i).ToArray()
            Dim assignments = names.Select(Function(n, i) n & " = " & values(i))
            Dim adapter As New Mono.Data.Sqlite.SqliteDataAdapter(
                $"SELECT {String.Join(", ", names)} FROM {tableName}", connection)
            adapter.InsertCommand = NewCommand(
                $"INSERT INTO {tableName} ({String.Join(", ", names)}) VALUES ({String.Join(", ", values)})", connection, columns)
            adapter.UpdateCommand = NewCommand(
                $"UPDATE {tableName} SET {String.Join(", ", assignments)} WHERE ID = @Original_ID", connection, columns)
            adapter.DeleteCommand = NewCommand($"DELETE FROM {tableName} WHERE ID = @Original_ID", connection, {})
            Return adapter
        End Function

        ' A command whose @p0, @p1, ... take the row's current values of the given columns, and whose
        ' @Original_ID takes the ID that the row had when it was read.
        Private Shared Function NewCommand(sql As String, connection As Mono.Data.Sqlite.SqliteConnection,
                                           columns As String()) As Mono.Data.Sqlite.SqliteCommand
            Dim command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
            For i = 0 To columns.Length - 1
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("@p" & i) With {.SourceColumn = columns(i)})
            Next
            If sql.Contains("@Original_ID") Then
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("@Original_ID") With {
                    .SourceColumn = "ID", .SourceVersion = DataRowVersion.Original})
            End If
            Return command
        End Function
    End Class

    Public Class LibriTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("Libri")
        End Sub
    End Class

    Public Class PerdoruesTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("Perdorues")
        End Sub
    End Class

    ''' <summary>Saves a whole Biblioteka1DataSet through the adapters that are set.</summary>
    Public Class TableAdapterManager

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        ''' <summary>UpdateAll makes no backup of the dataset, whatever this says; the form sets it to False.</summary>
        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property LibriTableAdapter As LibriTableAdapter

        Public Property PerdoruesTableAdapter As PerdoruesTableAdapter

        Public Property UpdateOrder As UpdateOrderOption

        ''' <summary>Writes the changed rows of every table whose adapter is set: inserts and updates in
        ''' the order that UpdateOrder names, deletes last.</summary>
        Public Function UpdateAll(dataSet As Biblioteka1DataSet) As Integer
            Dim adapters = New SqliteTableAdapter() {LibriTableAdapter, PerdoruesTableAdapter}.Where(Function(a) a IsNot Nothing)
            Dim states = If(UpdateOrder = UpdateOrderOption.InsertUpdateDelete,
                            {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted},
                            {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted})
            Dim count = 0
            For Each state In states
                For Each adapter In adapters
                    count += adapter.Update(dataSet, state)
                Next
            Next
            Return count
        End Function
    End Class

End Namespace
