''' <summary>
''' The movie list: one table, "Movie SK", kept in the SQLite database that
''' My.Settings.Movie_SKConnectionString names.
''' </summary>
Public Class Movie_SKDataSet
    Inherits DataSet

    ''' <summary>
    ''' The table that every fill and search method loads and that Update writes back; it is created
    ''' once in the constructor and never replaced.
    ''' </summary>
    Public ReadOnly Property Movie_SK As DataTable

    Public Sub New()
        Movie_SK = New DataTable("Movie SK")
        ' New rows get negative IDs until Update gives them the ID the database chose.
        Dim id As DataColumn = Movie_SK.Columns.Add("ID", GetType(Long))
        ' The first added row gets -1 and the next gets -2, so rows not yet saved keep distinct
        ' keys under the primary key below.
        id.AutoIncrement = True
        id.AutoIncrementSeed = -1
        id.AutoIncrementStep = -1
        ' With a primary key, Fill refreshes a row that has the same ID instead of adding a second
        ' copy, which matters when ClearBeforeFill is False.
        Movie_SK.PrimaryKey = {id}
        Movie_SK.Columns.Add("Name", GetType(String))
        Movie_SK.Columns.Add("Year", GetType(Integer))
        Movie_SK.Columns.Add("Time", GetType(String))
        Movie_SK.Columns.Add("Quality", GetType(String))
        ' A new row that nobody ticks is stored as False, not NULL; the adapter test's Heat row
        ' shows this.
        Movie_SK.Columns.Add("Watched", GetType(Boolean)).DefaultValue = False
        Movie_SK.Columns.Add("Like or Love", GetType(String))
        Movie_SK.Columns.Add("IMDb Rating", GetType(String))
        Movie_SK.Columns.Add("Rotten Tomatoes", GetType(String))
        ' The table now also sits in the DataSet's Tables collection under the name "Movie SK",
        ' besides the Movie_SK property.
        Tables.Add(Movie_SK)
    End Sub
End Class

Namespace Movie_SKDataSetTableAdapters

    ''' <summary>
    ''' Reads the "Movie SK" table into the DataSet, fills it with the search queries, and writes
    ''' the DataSet's changes back.
    ''' </summary>
    Public Class Movie_SKTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Column names with spaces need double quotes in SQLite. Update appends its own WHERE
        ''' clause to this text, so it must end at the FROM clause.
        ''' </summary>
        Private Const SelectSql As String = "SELECT ID, Name, Year, Time, Quality, Watched, ""Like or Love"", ""IMDb Rating"", ""Rotten Tomatoes"" FROM ""Movie SK"""
        Private Shared ReadOnly DataColumns As String() = {"Name", "Year", "Time", "Quality", "Watched", "Like or Love", "IMDb Rating", "Rotten Tomatoes"}

        ''' <summary>
        ''' When True, each fill or search replaces the table's rows, including added, changed or
        ''' deleted rows that Update has not written yet.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Private Function FillWhere(dataTable As DataTable, where As String, value As Object) As Integer
            Using connection As New SqliteConnection(My.Settings.Movie_SKConnectionString), adapter As New SqliteDataAdapter(SelectSql + where, connection)
                If value IsNot Nothing Then adapter.SelectCommand.Parameters.AddWithValue("@Value", value)
                If ClearBeforeFill Then dataTable.Clear()
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return FillWhere(dataTable, "", Nothing)
        End Function

        Public Function Name(dataTable As DataTable, text As String) As Integer
            ' A substring match: "e" finds Alien and Heat but not Zulu. The typed text is joined
            ' into the pattern, so a % or _ in it still acts as a wildcard.
            Return FillWhere(dataTable, " WHERE Name LIKE '%' || @Value || '%'", text)
        End Function

        Public Function Year(dataTable As DataTable, text As String) As Integer
            ' Year is an integer, but LIKE compares it as text, so "97" finds 1979.
            Return FillWhere(dataTable, " WHERE Year LIKE '%' || @Value || '%'", text)
        End Function

        Public Function Time(dataTable As DataTable, text As String) As Integer
            Return FillWhere(dataTable, " WHERE Time LIKE '%' || @Value || '%'", text)
        End Function

        Public Function IMDb_Rating(dataTable As DataTable, text As String) As Integer
            Return FillWhere(dataTable, " WHERE ""IMDb Rating"" LIKE '%' || @Value || '%'", text)
        End Function

        Public Function Rotten_Tomatoes(dataTable As DataTable, text As String) As Integer
            Return FillWhere(dataTable, " WHERE ""Rotten Tomatoes"" LIKE '%' || @Value || '%'", text)
        End Function

        ' The list's blank item finds the movies that have no value.
        Public Function Quality(dataTable As DataTable, item As String) As Integer
            ' IFNULL turns NULL into '', because NULL = '' is never true. The match is exact
            ' equality, not LIKE, so "1080p" does not find "3D1080p".
            Return FillWhere(dataTable, " WHERE IFNULL(Quality, '') = @Value", item)
        End Function

        Public Function Like_or_Love(dataTable As DataTable, item As String) As Integer
            Return FillWhere(dataTable, " WHERE IFNULL(""Like or Love"", '') = @Value", item)
        End Function

        Public Function Watched(dataTable As DataTable, isWatched As Boolean) As Integer
            ' True finds only the watched movies; in the tests that is Zulu alone.
            Return FillWhere(dataTable, " WHERE Watched = @Value", isWatched)
        End Function

        ''' <summary>
        ''' Writes the added, changed and deleted rows; an added row gets the ID the database gave it.
        ''' </summary>
        Public Function Update(dataTable As DataTable) As Integer
            ' A new adapter and connection are built on each call. adapter.Update runs the insert,
            ' update or delete command for each added, changed or deleted row, skips unchanged
            ' rows, and returns the number of rows written.
            Using connection As New SqliteConnection(My.Settings.Movie_SKConnectionString), adapter As New SqliteDataAdapter()
                ' A single command text both inserts the row and reads it back by the rowid that
                ' SQLite has just assigned.
                adapter.InsertCommand = RowCommand("INSERT INTO ""Movie SK"" (Name, Year, Time, Quality, Watched, ""Like or Love"", ""IMDb Rating"", ""Rotten Tomatoes"") VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7); " +
                    SelectSql + " WHERE ID = last_insert_rowid()", connection)
                ' The returned record's values, including the real ID, are copied into the DataRow
                ' in place of its negative ID. The row then counts as saved, so a later UPDATE or
                ' DELETE finds it by that ID.
                adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
                adapter.UpdateCommand = RowCommand("UPDATE ""Movie SK"" SET Name = @p0, Year = @p1, Time = @p2, Quality = @p3, Watched = @p4, ""Like or Love"" = @p5, ""IMDb Rating"" = @p6, ""Rotten Tomatoes"" = @p7 WHERE ID = @ID", connection)
                adapter.DeleteCommand = RowCommand("DELETE FROM ""Movie SK"" WHERE ID = @ID", connection)
                Return adapter.Update(dataTable)
            End Using
        End Function

        Private Shared Function RowCommand(sql As String, connection As SqliteConnection) As SqliteCommand
            Dim command As New SqliteCommand(sql, connection)
            For i As Integer = 0 To DataColumns.Length - 1
                command.Parameters.Add(New SqliteParameter("@p" & i) With {.SourceColumn = DataColumns(i)})
            Next
            ' A deleted row keeps only its original values, and an edited row is matched by the ID
            ' it had when it was last loaded or saved.
            command.Parameters.Add(New SqliteParameter("@ID") With {.SourceColumn = "ID", .SourceVersion = DataRowVersion.Original})
            Return command
        End Function
    End Class

    ''' <summary>
    ''' Holds the table adapters of the DataSet, as the form's designer sets them.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Its only member is 0, so an UpdateOrder that was never set already equals
        ''' InsertUpdateDelete.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        ''' <summary>
        ''' The manager has no methods and writes nothing itself; saving runs through this adapter's
        ''' Update.
        ''' </summary>
        Public Property Movie_SKTableAdapter As Movie_SKTableAdapter
        Public Property UpdateOrder As UpdateOrderOption
    End Class
End Namespace
