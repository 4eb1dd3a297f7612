Imports System.Reflection

''' <summary>
''' The main window's jobs, each run as a user runs it, on its own copy of the shipped database.
''' </summary>
Public Class Movie_SKTests

    ''' <summary>
    ''' Fills the four boxes that a save checks. Each value goes through TypeInto, so its binding
    ''' writes it into the current row.
    ''' </summary>
    Private Shared Sub FillNewPanel(window As Movie_SK, name As String, year As String)
        TypeInto(window.NameTextBox, name)
        TypeInto(window.YearMaskedTextBox, year)
        TypeInto(window.TimeMaskedTextBox, "2:00:00")
        TypeInto(window.QualityComboBox, "720p")
    End Sub

    <Fact>
    Public Sub Start_ListsTheMoviesByYearWithABlankRecordCurrent()
        NewDatabase(Alien, Zulu)
        ' The start as the program makes it: MyApplication's main form.
        Dim start As New My.MyApplication()
        ' OnCreateMainForm and MainForm are not public, so reflection reaches them in the same way
        ' the program's startup does.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(start, Nothing)
        Using window As Movie_SK = GetType(My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(start)
            window.Show()
            ' The movies are listed by ascending year, Zulu 1964 before Alien 1979, and the blank
            ' record comes last as an empty name.
            Assert.Equal({"Zulu", "Alien", ""}, ListedNames(window))
            ' Current is a DataRowView, read late-bound here.
            Assert.True(window.Movie_SKBindingSource.Current.IsNew)
        End Using
    End Sub

    <Fact>
    Public Sub AddMovie_TypedIntoTheNewPanelAndSaved_IsStored()
        NewDatabase(Zulu)
        Using window As Movie_SK = OpenMainWindow()
            FillNewPanel(window, "Heat", "1995")
            window.WatchedCheckBox.Checked = True
            ' Setting Checked does not write the binding, so WriteValue pushes the value into the
            ' row.
            window.WatchedCheckBox.DataBindings(0).WriteValue()
            TypeInto(window.Like_or_LoveComboBox, "Like")
            TypeInto(window.IMDb_RatingTextBox, "8.3")
            TypeInto(window.Rotten_TomatoesTextBox, "87%")

            ' An empty list means that no message box was shown.
            Assert.Empty(Answering(AddressOf window.SaveButton.PerformClick, "OK"))
            Assert.Contains("Heat|1995|2:00:00|720p|True|Like|8.3|87%", StoredMovies())
        End Using
    End Sub

    <Fact>
    Public Sub Save_WithARequiredBoxLeftEmpty_SaysSoAndStoresNothing()
        NewDatabase()
        Using window As Movie_SK = OpenMainWindow()
            FillNewPanel(window, "", "1995")

            ' An empty name blocks the save with this message, and nothing is written.
            Assert.Equal({"Check you the input boxes! "}, Answering(AddressOf window.SaveToolStripMenuItem.PerformClick, "OK"))
            Assert.Empty(StoredMovies())
        End Using
    End Sub

    <Fact>
    Public Sub AddNew_MakesABlankRecordCurrent_AndMoviesAddedInTurnAreAllStored()
        NewDatabase()
        Using window As Movie_SK = OpenMainWindow()
            ' Add New on the untouched blank record leaves one blank record, not two.
            window.AddNewButton.PerformClick()
            FillNewPanel(window, "Heat", "1995")
            Assert.Empty(Answering(AddressOf window.SaveButton.PerformClick, "OK"))

            window.AddNewToolStripMenuItem.PerformClick()
            ' Add New after a save gives a blank current record, with empty boxes.
            Assert.True(window.Movie_SKBindingSource.Current.IsNew)
            Assert.Equal("", window.NameTextBox.Text)
            window.AddNewToolStripMenuItem.PerformClick()
            FillNewPanel(window, "Ran", "1985")
            Assert.Empty(Answering(AddressOf window.SaveButton.PerformClick, "OK"))

            ' StoredMovies sorts by name, and each movie was saved with its own click.
            Assert.Equal({"Heat|1995|2:00:00|720p|False|||", "Ran|1985|2:00:00|720p|False|||"}, StoredMovies())
            ' Ran (1985) comes before Heat (1995). After the save, the grid lists no blank record.
            Assert.Equal({"Ran", "Heat"}, ListedNames(window))
        End Using
    End Sub

    <Fact>
    Public Sub EditMovie_PickedInTheGridChangedAndSaved_IsStored()
        NewDatabase(Zulu, Alien)
        Using window As Movie_SK = OpenMainWindow()
            Pick(window, "Zulu")
            Assert.Equal("Zulu", window.NameTextBox.Text)
            ' A new year moves Zulu after Alien; the boxes still edit Zulu.
            TypeInto(window.YearMaskedTextBox, "1999")
            window.WatchedCheckBox.Checked = False
            window.WatchedCheckBox.DataBindings(0).WriteValue()
            TypeInto(window.IMDb_RatingTextBox, "7.8")

            Assert.Empty(Answering(AddressOf window.SaveButton.PerformClick, "OK"))
            ' Alien stays as it was. Zulu gets the new year, Watched False and IMDb 7.8, while its
            ' other values are kept.
            Assert.Equal({"Alien|1979|1:57:00|3D1080p|False||8.5|93%", "Zulu|1999|2:18:00|1080p|False|Love|7.8|95%"}, StoredMovies())
        End Using
    End Sub

    <Fact>
    Public Sub DeleteMovie_TheGridAndTheNewPanelStayOnTheNextMovie_AndSaveRemovesIt()
        ' By year the list is Zulu, Alien, Ran, Heat, so the movie after Alien is Ran.
        NewDatabase(Zulu, Alien, {"Ran", 1985, "2:42:00", "1080p", False, "Like", "8.2", Nothing}, {"Heat", 1995, "2:50:00", "1080p", True, Nothing, "8.3", "87%"})
        Using window As Movie_SK = OpenMainWindow()
            Pick(window, "Alien")
            window.DeleteButton.PerformClick()
            ' Lets the grid and the bindings move to the new current row before the check.
            Application.DoEvents()
            ' Cells(0) is the Name column, so the grid and the New panel both point at Ran.
            Assert.Equal({"Ran", "Ran"}, {window.Movie_SKDataGridView.CurrentRow.Cells(0).Value, window.NameTextBox.Text})

            window.DeleteToolStripMenuItem.PerformClick()
            Assert.Empty(Answering(AddressOf window.SaveButton.PerformClick, "OK"))
            ' Alien and Ran are gone; Heat's missing Like or Love shows as an empty field.
            Assert.Equal({"Heat|1995|2:50:00|1080p|True||8.3|87%", "Zulu|1964|2:18:00|1080p|True|Love|7.7|95%"}, StoredMovies())
        End Using
    End Sub

    <Fact>
    Public Sub Search_ByATextField_ByAListField_ByWatched_AndClearedAgain()
        NewDatabase(Zulu, Alien)
        Using window As Movie_SK = OpenMainWindow()
            window.SearchComboBox.SelectedItem = "Year"
            window.SearchTextBox.Text = "97"
            ' "97" matches only 1979.
            Assert.Equal({"Alien"}, ListedNames(window))

            window.SearchComboBox.SelectedItem = "Like or Love"
            ' A list field shows SearchCB1 in place of the text box.
            Assert.True(window.SearchCB1.Visible)
            window.SearchCB1.SelectedItem = ""
            Assert.Equal({"Alien"}, ListedNames(window))

            window.SearchComboBox.SelectedItem = "Watched"
            window.SearchCheckBox.Checked = True
            ' Only Zulu is watched.
            Assert.Equal({"Zulu"}, ListedNames(window))

            window.SearchComboBox.SelectedItem = "Name"
            window.SearchTextBox.Text = ""
            ' Empty search text lists everything again, with the blank record last, as at start.
            Assert.Equal({"Zulu", "Alien", ""}, ListedNames(window))
            Assert.True(window.Movie_SKBindingSource.Current.IsNew)
        End Using
    End Sub

    <Fact>
    Public Sub Search_EnteredAndLeftEmpty_KeepsTheEditsNotYetSaved()
        NewDatabase(Zulu, Alien)
        Using window As Movie_SK = OpenMainWindow()
            Pick(window, "Zulu")
            window.DeleteButton.PerformClick()
            Pick(window, "Alien")
            TypeInto(window.IMDb_RatingTextBox, "8.6")
            window.AddNewButton.PerformClick()
            ' Three unsaved changes are now pending: Zulu deleted, Alien edited and Heat added.
            FillNewPanel(window, "Heat", "1995")

            window.SearchTextBox.Focus()
            window.NameTextBox.Focus()
            ' Leaving the empty search box puts the "Search" text back.
            Assert.Equal("Search", window.SearchTextBox.Text)
            ' The list still shows the pending edits: Zulu is absent and Heat is present.
            Assert.Equal({"Alien", "Heat", ""}, ListedNames(window))
            Pick(window, "Alien")
            Assert.Empty(Answering(AddressOf window.SaveButton.PerformClick, "OK"))
            ' One save writes all three pending changes.
            Assert.Equal({"Alien|1979|1:57:00|3D1080p|False||8.6|93%", "Heat|1995|2:00:00|720p|False|||"}, StoredMovies())
        End Using
    End Sub

    <Fact>
    Public Sub NumberOfMovies_CountsTheMoviesAndNotTheBlankRecord()
        NewDatabase(Zulu, Alien)
        Using window As Movie_SK = OpenMainWindow()
            ' Lets pending window messages run for about 250 ms before the count is taken.
            For tick As Integer = 1 To 5
                Threading.Thread.Sleep(50)
                Application.DoEvents()
            Next

            ' Two movies are counted, although the grid also shows the blank record.
            Assert.Equal("There are 2 movies in the list.", Answering(AddressOf window.NumberOfMoviesToolStripMenuItem.PerformClick, "OK").Single().Trim())
        End Using
    End Sub

    <Fact>
    Public Sub Export_AppendsTheListedMoviesAsAnAlignedTable()
        NewDatabase(Zulu, Alien)
        Dim file As String = IO.Path.GetTempFileName()
        ' The file already has content, to show that the export adds to it rather than replacing
        ' it.
        IO.File.WriteAllText(file, "earlier export" + vbLf)
        Using window As Movie_SK = OpenMainWindow()
            ' A search lists both movies without a blank record, so the last grid row is a movie.
            window.SearchTextBox.Text = "l"
            window.SaveFileDialogExport.FileName = file
            ' OnFileOk is protected; invoking it raises FileOk as if the file had been chosen,
            ' without showing the dialog.
            GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(window.SaveFileDialogExport, {New ComponentModel.CancelEventArgs()})
        End Using

        Dim separator As String = "----------------------------------------------------------------|-------|---------------|-------|-------|-------|-------|-------|"
        Dim footer As String = "----------------------------------------------------------- Movie SK ------------------------------------------------------------"
        ' The first four lines are the earlier text, then a blank line, the footer line and
        ' another blank line. The two lines after that are skipped.
        Assert.Equal({"earlier export", "", footer, ""}, IO.File.ReadAllLines(file).Take(4))
        ' The name field takes 61 characters with its leading space: " Zulu" is 5 plus 56 spaces,
        ' and " Alien" is 6 plus 55. "3D1080p" fills its column with no padding, and Alien's empty
        ' Like or Love shows as "| " followed by a tab. Each movie row is followed by a separator
        ' line.
        Assert.Equal({" Zulu" + Space(56) + vbTab + "| 1964" + vbTab + "| 2:18:00" + vbTab + "| 1080p" + vbTab + "| True" + vbTab + "| Love" + vbTab + "| 7.7" + vbTab + "| 95%" + vbTab + "|",
                      separator,
                      " Alien" + Space(55) + vbTab + "| 1979" + vbTab + "| 1:57:00" + vbTab + "|3D1080p|" + " False" + vbTab + "| " + vbTab + "| 8.5" + vbTab + "| 93%" + vbTab + "|",
                      separator, "", footer}, IO.File.ReadAllLines(file).Skip(6))
    End Sub

    <Fact>
    Public Sub Views_EditSearchAndFull_ShowTheirPanelsAtTheirSizes()
        NewDatabase()
        Using window As Movie_SK = OpenMainWindow()
            window.EditToolStripMenuItem.PerformClick()
            Assert.Equal({True, False}, {window.NewGroupBox.Visible, window.SearchGroupBox.Visible})
            ' The Edit view shows only the New panel, at 402 by 368.
            Assert.Equal(New Drawing.Size(402, 368), window.Size)
            Assert.Equal(New Drawing.Size(362, 290), window.NewGroupBox.Size)

            window.SearchToolStripMenuItem.PerformClick()
            Assert.Equal({False, True}, {window.NewGroupBox.Visible, window.SearchGroupBox.Visible})
            ' The Search view shows only the search panel, in a window 667 by 412.
            Assert.Equal(New Drawing.Size(667, 412), window.Size)
            Assert.Equal(New Drawing.Rectangle(12, 27, 627, 334), window.SearchGroupBox.Bounds)

            window.FullToolStripMenuItem.PerformClick()
            Assert.Equal({True, True}, {window.NewGroupBox.Visible, window.SearchGroupBox.Visible})
            Assert.Equal(New Drawing.Size(1036, 368), window.Size)
            Assert.Equal(New Drawing.Size(362, 290), window.NewGroupBox.Size)
            ' The Full view shows both panels side by side. The search panel moves to x 380 and
            ' takes the New panel's height of 290.
            Assert.Equal(New Drawing.Rectangle(380, 27, 627, 290), window.SearchGroupBox.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub Exit_CancelKeepsTheWindow_YesClosesWhenTheSaveSucceeds()
        NewDatabase()
        ' No Using block here, because the test expects Exit to dispose the window itself.
        Dim window As Movie_SK = OpenMainWindow()
        TypeInto(window.NameTextBox, "Heat")

        ' Cancel in the exit prompt keeps the window open.
        Answering(AddressOf window.ExitToolStripMenuItem.PerformClick, "Cancel")
        Assert.False(window.IsDisposed)
        ' Yes tries to save. With year, time and quality empty, the check message appears and the
        ' window stays open.
        Assert.Equal("Check you the input boxes! ", Answering(AddressOf window.ExitToolStripMenuItem.PerformClick, "Yes", "OK").Last())
        Assert.False(window.IsDisposed)

        FillNewPanel(window, "Heat", "1995")
        ' With all four required boxes filled, Yes saves the movie and closes the window.
        Answering(AddressOf window.ExitToolStripMenuItem.PerformClick, "Yes")
        Assert.True(window.IsDisposed)
        Assert.Equal({"Heat|1995|2:00:00|720p|False|||"}, StoredMovies())

        ' Nothing typed: the blank record is no movie to save, and Yes closes.
        window = OpenMainWindow()
        ' The first message is the exit question; nothing follows it, so no save was attempted.
        Assert.Empty(Answering(AddressOf window.ExitToolStripMenuItem.PerformClick, "Yes").Skip(1))
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub SaveAndExitYes_FromTheMenu_TakeTheValueStillInTheFocusedBox()
        NewDatabase(Zulu)
        Using window As Movie_SK = OpenMainWindow()
            ' The boxes are typed into and keep the focus: no binding writes them before the menu item.
            Pick(window, "Zulu")
            window.Rotten_TomatoesTextBox.Focus()
            ' Text is set without WriteValue, so only the menu item's own handling can carry the
            ' value into the row.
            window.Rotten_TomatoesTextBox.Text = "100%"
            Assert.Empty(Answering(AddressOf window.SaveToolStripMenuItem.PerformClick, "OK"))
            Assert.Equal({"Zulu|1964|2:18:00|1080p|True|Love|7.7|100%"}, StoredMovies())

            window.AddNewToolStripMenuItem.PerformClick()
            window.NameTextBox.Focus()
            window.NameTextBox.Text = "Alien"
            ' Only a name was typed, so the check message stops the exit.
            Assert.Equal("Check you the input boxes! ", Answering(AddressOf window.ExitToolStripMenuItem.PerformClick, "Yes", "OK").Last())
            Assert.False(window.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ViewHelp_OpensTheHelpWindowWithItsTopicTreeAndTooltips()
        NewDatabase()
        Using window As Movie_SK = OpenMainWindow()
            window.ViewHelpToolStripMenuItem.PerformClick()
            ' The Help window is opened modeless, so after the click it is found among the open
            ' forms.
            Using help As Help = Application.OpenForms.OfType(Of Help)().Single()
                Assert.Equal({"File", "View", "Help"}, help.TreeView1.Nodes.Cast(Of TreeNode)().Select(Function(node) node.Text))
                Assert.True(help.TreeView1.ShowNodeToolTips)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AboutMovieSK_ShowsTheProgramsNameVersionAndTextAndOkClosesIt()
        NewDatabase()
        Using window As Movie_SK = OpenMainWindow()
            window.AboutMovieSKToolStripMenuItem.PerformClick()
            Dim about As AboutBox = Application.OpenForms.OfType(Of AboutBox)().Single()
            ' These values come from the assembly attributes that AboutBox_Load reads.
            Assert.Equal({"Movie SK", "Version 2.0.0.0"}, {about.LabelProductName.Text, about.LabelVersion.Text})
            Assert.Contains("Movie SK", about.LabelCopyright.Text)
            Assert.Contains("list of movies", about.TextBoxDescription.Text)

            about.OKButton.PerformClick()
            ' The About box was shown modeless, so Close disposes it.
            Assert.True(about.IsDisposed)
        End Using
    End Sub
End Class
