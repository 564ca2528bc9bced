Imports Mono.Data.Sqlite

''' <summary>
''' Fills and updates one table of a SQLite database through a data adapter whose commands are
''' made from the table's columns, every value passed as a parameter. The typed TableAdapters of
''' numbers4DataSet and N4KounyuDataSet inherit it.
''' </summary>
Public MustInherit Class SqliteTableAdapter
    Inherits System.ComponentModel.Component

    Private ReadOnly tableName As String
    Private ReadOnly keyColumn As String

    ''' <summary>
    ''' When True, FillTable empties the table before loading, so a second fill replaces the rows
    ''' instead of merging with them.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    Protected Sub New(ByVal tableName As String, ByVal keyColumn As String)
        Me.tableName = tableName
        Me.keyColumn = keyColumn
    End Sub

    Protected MustOverride ReadOnly Property ConnectionString As String

    Protected Function FillTable(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        ' Each call builds and disposes its own connection and adapter, and the adapter opens and
        ' closes the connection itself.
        Using connection As New SqliteConnection(ConnectionString), adapter As SqliteDataAdapter = CreateAdapter(connection, dataTable)
            Return adapter.Fill(dataTable)
        End Using
    End Function

    Protected Function UpdateTable(ByVal dataTable As DataTable) As Integer
        Using connection As New SqliteConnection(ConnectionString), adapter As SqliteDataAdapter = CreateAdapter(connection, dataTable)
            ' Update sends each added, changed or deleted row to the matching command built below
            ' and returns the number of rows affected.
            Return adapter.Update(dataTable)
        End Using
    End Function

    Private Function CreateAdapter(ByVal connection As SqliteConnection, ByVal dataTable As DataTable) As SqliteDataAdapter
        ' Parameter @p i is bound to column i, so for columns TIMES and NUMBER the insert lists
        ' "[TIMES], [NUMBER]" with "@p0, @p1" and the update sets "[TIMES] = @p0, [NUMBER] = @p1".
        Dim names As String() = (From c As DataColumn In dataTable.Columns Select "[" & c.ColumnName & "]").ToArray()
        Dim values As String() = Enumerable.Range(0, names.Length).Select(Function(i) "@p" & i).ToArray()
        Dim assignments As String() = Enumerable.Range(0, names.Length).Select(Function(i) names(i) & " = @p" & i).ToArray()
        Dim adapter As New SqliteDataAdapter("SELECT " & String.Join(", ", names) & " FROM " & tableName & " ORDER BY " & keyColumn, connection)
        adapter.InsertCommand = NewCommand(connection, dataTable, "INSERT INTO " & tableName & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", values) & ")", False)
        ' The update rewrites every column, the key included, and finds its row by @key.
        adapter.UpdateCommand = NewCommand(connection, dataTable, "UPDATE " & tableName & " SET " & String.Join(", ", assignments) & " WHERE " & keyColumn & " = @key", True)
        adapter.DeleteCommand = NewCommand(connection, Nothing, "DELETE FROM " & tableName & " WHERE " & keyColumn & " = @key", True)
        Return adapter
    End Function

    Private Function NewCommand(ByVal connection As SqliteConnection, ByVal dataTable As DataTable, ByVal sql As String, ByVal byKey As Boolean) As SqliteCommand
        Dim command As New SqliteCommand(sql, connection)
        If dataTable IsNot Nothing Then
            For i As Integer = 0 To dataTable.Columns.Count - 1
                command.Parameters.Add(New SqliteParameter("@p" & i) With {.SourceColumn = dataTable.Columns(i).ColumnName})
            Next
        End If
        If byKey Then
            ' The key is read from the row's original version, so a row whose key was edited still
            ' matches its stored record, and a deleted row, which keeps only that version, can
            ' still be found.
            command.Parameters.Add(New SqliteParameter("@key") With {.SourceColumn = keyColumn, .SourceVersion = DataRowVersion.Original})
        End If
        Return command
    End Function
End Class
