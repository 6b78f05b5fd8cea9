Imports MySqlConnector

Namespace inventoryDatasetTableAdapters

    ''' <summary>
    ''' Reads and writes inventoryDataset's Listings table in the Listings table of the MariaDB
    ''' database that My.Settings.ListingsConnectionString names (schema.sql).
    ''' </summary>
    Public Class ListingsTableAdapter

        ''' <summary>
        ''' Clears the table first, so a reload replaces the rows rather than adding to them;
        ''' returns the number of rows loaded.
        ''' </summary>
        Public Function Fill(ByVal dataTable As inventoryDataset.ListingsDataTable) As Integer
            dataTable.Clear()
            ' Each call builds its own connection and adapter; the adapter opens the closed
            ' connection for the fill and closes it afterwards.
            Using connection As New MySqlConnection(My.Settings.ListingsConnectionString), adapter As MySqlDataAdapter = CreateAdapter(dataTable, connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Added, modified and deleted rows go through the insert, update and delete commands built
        ''' by CreateAdapter; returns the number of rows written.
        ''' </summary>
        Public Function Update(ByVal dataTable As inventoryDataset.ListingsDataTable) As Integer
            Using connection As New MySqlConnection(My.Settings.ListingsConnectionString), adapter As MySqlDataAdapter = CreateAdapter(dataTable, connection)
                Return adapter.Update(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Every column but id is written as a parameter; an inserted row reads back the id that
        ''' the database gave it.
        ''' </summary>
        Private Function CreateAdapter(ByVal dataTable As inventoryDataset.ListingsDataTable, ByVal connection As MySqlConnection) As MySqlDataAdapter
            Dim columns As New List(Of DataColumn)
            For Each column As DataColumn In dataTable.Columns
                ' Skipping id keeps it out of both the INSERT column list and the SET list.
                If column IsNot dataTable.idColumn Then columns.Add(column)
            Next
            Dim names As IEnumerable(Of String) = columns.Select(Function(column) column.ColumnName)

            Dim adapter As New MySqlDataAdapter("SELECT * FROM Listings", connection)
            ' With columns id, Title and Status this gives INSERT INTO Listings (Title, Status)
            ' VALUES (@Title, @Status); names go in unquoted, so dataset column names must match
            ' the database's.
            adapter.InsertCommand = New MySqlCommand("INSERT INTO Listings (" & String.Join(", ", names) & ") VALUES (@" & String.Join(", @", names) & "); SELECT * FROM Listings WHERE id = LAST_INSERT_ID()", connection)
            adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            adapter.UpdateCommand = New MySqlCommand("UPDATE Listings SET " & String.Join(", ", names.Select(Function(name) name & " = @" & name)) & " WHERE id = @id", connection)
            adapter.DeleteCommand = New MySqlCommand("DELETE FROM Listings WHERE id = @id", connection)
            For Each column As DataColumn In columns
                ' Every column is sent as VarChar sized by its MaxLength, whatever its type in the
                ' dataset.
                adapter.InsertCommand.Parameters.Add("@" & column.ColumnName, MySqlDbType.VarChar, column.MaxLength).SourceColumn = column.ColumnName
                adapter.UpdateCommand.Parameters.Add("@" & column.ColumnName, MySqlDbType.VarChar, column.MaxLength).SourceColumn = column.ColumnName
            Next
            For Each command As MySqlCommand In {adapter.UpdateCommand, adapter.DeleteCommand}
                With command.Parameters.Add("@id", MySqlDbType.Int32)
                    .SourceColumn = "id"
                    ' Original version: the row is matched by the id it was loaded with, and a
                    ' deleted row has no current values.
                    .SourceVersion = DataRowVersion.Original
                End With
            Next
            Return adapter
        End Function

    End Class

End Namespace
