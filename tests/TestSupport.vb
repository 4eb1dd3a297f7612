Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own copy of the shipped database and drives the program's windows as a
''' user does.
''' </summary>
Friend Module TestSupport

    Private databaseFile As String

    ''' <summary>
    ''' Copies the shipped database into a new folder, points |DataDirectory| at it and puts the
    ''' given movies (Name, Year, Time, Quality, Watched, Like or Love, IMDb Rating, Rotten Tomatoes) in it.
    ''' </summary>
    Sub NewDatabase(ParamArray movies As Object()())
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        databaseFile = IO.Path.Combine(folder, "Movie_SK.db")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Movie_SK.db"), databaseFile)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        For Each movie As Object() In movies
            Using connection As New SqliteConnection("Data Source=" + databaseFile), command As New SqliteCommand("INSERT INTO ""Movie SK"" (Name, Year, Time, Quality, Watched, ""Like or Love"", ""IMDb Rating"", ""Rotten Tomatoes"") VALUES (@0, @1, @2, @3, @4, @5, @6, @7)", connection)
                connection.Open()
                For i As Integer = 0 To 7
                    command.Parameters.AddWithValue("@" & i, If(movie(i), DBNull.Value))
                Next
                command.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ReadOnly Property Zulu As Object() = {"Zulu", 1964, "2:18:00", "1080p", True, "Love", "7.7", "95%"}
    ReadOnly Property Alien As Object() = {"Alien", 1979, "1:57:00", "3D1080p", False, Nothing, "8.5", "93%"}

    ''' <summary>The movies in the database file, each as "Name|Year|Time|Quality|Watched|Like or Love|IMDb Rating|Rotten Tomatoes", by name.</summary>
    Function StoredMovies() As List(Of String)
        Dim movies As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" + databaseFile), command As New SqliteCommand("SELECT Name, Year, Time, Quality, Watched, ""Like or Love"", ""IMDb Rating"", ""Rotten Tomatoes"" FROM ""Movie SK"" ORDER BY Name", connection)
            connection.Open()
            Using reader As SqliteDataReader = command.ExecuteReader()
                While reader.Read()
                    Dim values(7) As Object
                    reader.GetValues(values)
                    movies.Add(String.Join("|", values))
                End While
            End Using
        End Using
        Return movies
    End Function

    ''' <summary>Opens the main window as the program does: its Load fills the list.</summary>
    Function OpenMainWindow() As Movie_SK
        Dim window As New Movie_SK()
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    ''' <summary>Types into a box of the New panel and leaves it, so that its binding writes the value.</summary>
    Sub TypeInto(box As Control, text As String)
        box.Text = text
        box.DataBindings(0).WriteValue()
    End Sub

    ''' <summary>Clicks the row of the named movie in the grid.</summary>
    Sub Pick(window As Movie_SK, name As String)
        Dim grid As DataGridView = window.Movie_SKDataGridView
        Dim row As Integer = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) name.Equals(r.Cells(0).Value)).Index
        Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(0, row, False)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)})
        Application.DoEvents()
    End Sub

    ''' <summary>The names that the grid lists, top to bottom; a blank record is an empty name.</summary>
    Function ListedNames(window As Movie_SK) As String()
        Application.DoEvents()
        Return window.Movie_SKDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Runs a job that shows message boxes and answers them in turn with the buttons named, so that
    ''' no modal dialog stays open; returns what the boxes said.
    ''' </summary>
    Function Answering(job As Action, ParamArray buttons As String()) As List(Of String)
        Dim said As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        said.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box).ToString())
                        box.Controls.OfType(Of Button)().First(Function(b) b.Text = buttons(said.Count - 1)).PerformClick()
                    Next
                End Sub
            timer.Start()
            job()
        End Using
        Return said
    End Function
End Module
