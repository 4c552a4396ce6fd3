Namespace myPNDBDataSetTableAdapters

    ' The TableAdapters of myPNDBDataSet, over the SQLite data file through Mono.Data.Sqlite.
    ' Each reads and writes the table of its own name; rows are found by the table's primary key.
    Public Class SqliteTableAdapter(Of TTable As DataTable)
        Inherits System.ComponentModel.Component

        Private _connection As SqliteConnection

        Public Property ClearBeforeFill As Boolean = True

        Public Property Connection() As SqliteConnection
            Get
                ' Made on first read, so callers only set Connection.ConnectionString, as the
                ' forms and tests do with "Data Source=" and a file path; Fill and all three
                ' commands of Update share this one connection.
                If _connection Is Nothing Then
                    _connection = New SqliteConnection()
                End If
                Return _connection
            End Get
            Set(ByVal value As SqliteConnection)
                _connection = value
            End Set
        End Property

        Public Function Fill(ByVal dataTable As TTable) As Integer
            ' ClearBeforeFill is True unless changed, so after a refill the table holds just the
            ' rows now in the file, and changes not yet written are dropped.
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' The typed table's TableName serves as the SQL table name, and SELECT * lets the data
            ' adapter match the file's columns to the table's by name.
            Using adapter As New SqliteDataAdapter("SELECT * FROM " & dataTable.TableName, Me.Connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Function Update(ByVal dataTable As TTable) As Integer
            Dim names As String() = (From c As DataColumn In dataTable.Columns Select c.ColumnName).ToArray()
            ' Only the first primary-key column is used, so a table without a primary key fails
            ' here.
            Dim key As String = dataTable.PrimaryKey(0).ColumnName
            Dim where As String = " WHERE " & key & " = @Original_" & key
            Using adapter As New SqliteDataAdapter()
                adapter.InsertCommand = NewCommand("INSERT INTO " & dataTable.TableName & " (" & String.Join(", ", names) & ") VALUES (@" & String.Join(", @", names) & ")", names)
                ' For tblOption this gives UPDATE tblOption SET OptionID = @OptionID, … WHERE
                ' OptionID = @Original_OptionID, so a row is found by the key it was read with,
                ' even if that key was changed.
                adapter.UpdateCommand = NewCommand("UPDATE " & dataTable.TableName & " SET " & String.Join(", ", From n In names Select n & " = @" & n) & where, names)
                adapter.DeleteCommand = NewCommand("DELETE FROM " & dataTable.TableName & where, {})
                ' Only the update and delete commands get the original-key parameter; the insert
                ' command uses current values alone.
                For Each command As SqliteCommand In {adapter.UpdateCommand, adapter.DeleteCommand}
                    command.Parameters.Add(New SqliteParameter("@Original_" & key) With {.SourceColumn = key, .SourceVersion = DataRowVersion.Original})
                Next
                Return adapter.Update(dataTable)
            End Using
        End Function

        Private Function NewCommand(ByVal sql As String, ByVal names As String()) As SqliteCommand
            Dim command As New SqliteCommand(sql, Me.Connection)
            For Each name As String In names
                ' SourceColumn binds each parameter to the same-named column of the row being
                ' written, in its current version.
                command.Parameters.Add(New SqliteParameter("@" & name) With {.SourceColumn = name})
            Next
            Return command
        End Function
    End Class

    Public Class tblOptionTableAdapter
        Inherits SqliteTableAdapter(Of myPNDBDataSet.tblOptionDataTable)
    End Class

    Public Class tblPNDBTableAdapter
        Inherits SqliteTableAdapter(Of myPNDBDataSet.tblPNDBDataTable)
    End Class

End Namespace
