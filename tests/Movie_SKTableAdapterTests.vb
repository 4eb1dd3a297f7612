''' <summary>
''' The table adapter's search queries and Update, each test on its own copy of the shipped database.
''' </summary>
Public Class Movie_SKTableAdapterTests

    ''' <summary>
    ''' xUnit creates a new instance of the class for each test, so each test starts with an empty
    ''' DataSet and a new adapter.
    ''' </summary>
    Private ReadOnly data As New Movie_SKDataSet()
    Private ReadOnly adapter As New Movie_SKDataSetTableAdapters.Movie_SKTableAdapter()

    Private Function ListedNames() As String
        ' The names are sorted before they are joined, so these checks do not depend on the order
        ' the database returns rows in.
        Return String.Join(",", data.Movie_SK.Rows.Cast(Of DataRow)().Select(Function(row) row("Name").ToString()).OrderBy(Function(name) name))
    End Function

    <Fact>
    Public Sub SearchQueries_FillTheTableWithTheMatchingMoviesAndCountThem()
        NewDatabase(Zulu, Alien, {"Heat", 1995, "2:50:00", "720p", False, "Like", "8.3", "87%"})

        Assert.Equal(2, adapter.Name(data.Movie_SK, "e"))
        Assert.Equal("Alien,Heat", ListedNames())
        Assert.Equal(1, adapter.Year(data.Movie_SK, "97"))
        Assert.Equal("Alien", ListedNames())
        Assert.Equal(2, adapter.Time(data.Movie_SK, "2:"))
        Assert.Equal("Heat,Zulu", ListedNames())
        Assert.Equal(2, adapter.IMDb_Rating(data.Movie_SK, "8."))
        Assert.Equal("Alien,Heat", ListedNames())
        ' "9" matches 93% and 95% but not 87%.
        Assert.Equal(2, adapter.Rotten_Tomatoes(data.Movie_SK, "9"))
        Assert.Equal("Alien,Zulu", ListedNames())
        ' The list fields match the whole item: 1080p does not find 3D1080p, and the blank item finds no value.
        Assert.Equal(1, adapter.Quality(data.Movie_SK, "1080p"))
        Assert.Equal("Zulu", ListedNames())
        ' Alien was stored with no Like or Love, and the blank item finds it.
        Assert.Equal(1, adapter.Like_or_Love(data.Movie_SK, ""))
        Assert.Equal("Alien", ListedNames())
        Assert.Equal(1, adapter.Watched(data.Movie_SK, True))
        Assert.Equal("Zulu", ListedNames())
        ' With no filter, all three movies come back.
        Assert.Equal(3, adapter.Fill(data.Movie_SK))
    End Sub

    <Fact>
    Public Sub Update_GivesAnAddedRowItsIdSoThatItCanBeChangedAndDeletedAgain()
        NewDatabase(Zulu)
        adapter.Fill(data.Movie_SK)
        Dim heat As DataRow = data.Movie_SK.NewRow()
        heat("Name") = "Heat" : heat("Year") = 1995 : heat("Time") = "2:50:00" : heat("Quality") = "720p"
        data.Movie_SK.Rows.Add(heat)

        adapter.Update(data.Movie_SK)
        ' Zulu took ID 1 in the empty copy, so Heat's -1 is replaced by 2.
        Assert.Equal(2L, heat("ID"))
        Assert.Contains("Heat|1995|2:50:00|720p|False|||", StoredMovies())

        heat("Watched") = True
        ' This works only because Heat now has ID 2; with -1, the UPDATE would match no row.
        adapter.Update(data.Movie_SK)
        Assert.Contains("Heat|1995|2:50:00|720p|True|||", StoredMovies())

        heat.Delete()
        adapter.Update(data.Movie_SK)
        Assert.Equal({"Zulu|1964|2:18:00|1080p|True|Love|7.7|95%"}, StoredMovies())
    End Sub

    <Fact>
    Public Sub Update_RefusesARowWithoutARequiredValue()
        NewDatabase()
        ' Time is left empty, so the database rejects the insert.
        data.Movie_SK.Rows.Add(Nothing, "Heat", 1995, Nothing, "720p")

        Assert.Throws(Of SqliteException)(Function() adapter.Update(data.Movie_SK))
        Assert.Empty(StoredMovies())
    End Sub
End Class
