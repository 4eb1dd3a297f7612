Public Class Movie_SK
    Dim Count As Integer

    Private Sub Movie_SK_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Movie_SKTableAdapter.Fill(Me.Movie_SKDataSet.Movie_SK)
        For Each box As Control In NewGroupBox.Controls
            For Each boxBinding As Binding In box.DataBindings
                AddHandler boxBinding.Parse, AddressOf EmptyBox_Parse
            Next
        Next

        ' After loading, a blank record is added so the form opens ready for a new entry.
        Me.Movie_SKBindingSource.AddNew()
        MovieCounter.Start()

        SearchComboBox.SelectedItem = "Name"
        ' Column 1 is the Year column, so the list is shown oldest first.
        Movie_SKDataGridView.Sort(Movie_SKDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    ' Mono's CurrencyManager follows neither the record that AddNew adds nor a record that the sort
    ' by year moves, so the position is set here and the New panel shows the record it edits. When
    ' an added record is committed, Mono's grid adds a second, unbound row for it; its rows are
    ' rebuilt once the commit is over.
    Private Sub Movie_SKBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles Movie_SKBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            If Not Movie_SKBindingSource(e.NewIndex).IsNew Then BeginInvoke(New MethodInvoker(Sub() Movie_SKBindingSource.ResetBindings(False)))
            Movie_SKBindingSource.Position = e.NewIndex
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemMoved AndAlso e.OldIndex = Movie_SKBindingSource.Position Then
            Movie_SKBindingSource.Position = e.NewIndex
        End If
    End Sub

    ' A blank record that AddNew made and the user never filled is dropped when it is left (Add New,
    ' Exit, another row picked in the grid) instead of being committed, where its empty required
    ' columns would make every Save fail. The grid's MouseDown comes before the grid moves.
    Private Sub DropBlankRecord()
        Dim record As DataRowView = Movie_SKBindingSource.Current
        If record IsNot Nothing AndAlso record.IsNew AndAlso record.Row.ItemArray.Skip(1).All(Function(value) IsDBNull(value) OrElse False.Equals(value)) Then Movie_SKBindingSource.CancelEdit()
    End Sub

    Private Sub Movie_SKDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles Movie_SKDataGridView.MouseDown
        If Movie_SKDataGridView.HitTest(e.X, e.Y).RowIndex <> Movie_SKBindingSource.Position Then DropBlankRecord()
    End Sub

    ' Mono's Binding writes an empty box as "" (the Time box as " :  :") and cannot leave an empty
    ' Year box; an empty box is no value, so the required columns refuse it on Save.
    Private Sub EmptyBox_Parse(sender As Object, e As ConvertEventArgs)
        If e.Value.ToString.Trim(" "c, ":"c) = "" Then e.Value = DBNull.Value
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        ' Before the row goes, Mono's grid sets the position to the next row's index, which then
        ' holds the movie after that one; putting it back keeps the New panel on the grid's movie.
        Dim position As Integer = Movie_SKBindingSource.Position
        Me.Movie_SKBindingSource.RemoveCurrent()
        Movie_SKBindingSource.Position = position
    End Sub

    Private Sub AddNewButton_Click(sender As Object, e As EventArgs) Handles AddNewButton.Click
        DropBlankRecord()
        Me.Movie_SKBindingSource.AddNew()
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            ' EndEdit commits the value still being typed into the bound controls; without it
            ' Update does not send that edit.
            Movie_SKBindingSource.EndEdit()
            Movie_SKTableAdapter.Update(Movie_SKDataSet.Movie_SK)
        Catch ex As Exception
            MessageBox.Show("Check you the input boxes! ")
        End Try
    End Sub

    Private Sub AddNewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewToolStripMenuItem.Click
        DropBlankRecord()
        Me.Movie_SKBindingSource.AddNew()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            ' A menu item takes no focus, and Mono's EndEdit reads no bound box (its Validate does
            ' nothing): ValidateChildren makes every box write its value, the focused one too.
            Me.ValidateChildren()
            Movie_SKBindingSource.EndEdit()
            Movie_SKTableAdapter.Update(Movie_SKDataSet.Movie_SK)
        Catch ex As Exception
            MessageBox.Show("Check you the input boxes! ")
        End Try
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        Dim position As Integer = Movie_SKBindingSource.Position
        Me.Movie_SKBindingSource.RemoveCurrent()
        Movie_SKBindingSource.Position = position
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' The result is checked against Yes and No, and Cancel leaves the form open.
        Dim result As MsgBoxResult = MsgBox("Do you want to Save your work?                                                                ", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "Movie SK")
        If result = MsgBoxResult.Yes Then

            ' The form closes only when the save succeeded, so that the user can check the boxes.
            Try
                ' As in Save, every box is written first, so that a typed record is not taken as blank.
                Me.ValidateChildren()
                DropBlankRecord()
                Movie_SKBindingSource.EndEdit()
                Movie_SKTableAdapter.Update(Movie_SKDataSet.Movie_SK)
                Me.Close()
            Catch ex As Exception
                MessageBox.Show("Check you the input boxes! ")
            End Try
        ElseIf result = MsgBoxResult.No Then
            Me.Close()
        Else
            'nothing.
        End If
    End Sub

    Private Sub MovieCounter_Tick(sender As Object, e As EventArgs) Handles MovieCounter.Tick
        ' Count is read only when the timer ticks. The table's rows are counted: the blank record
        ' that AddNew adds is in the list but is no movie until it is committed.
        Count = Movie_SKDataSet.Movie_SK.Select().Length
    End Sub

    Private Sub NumberOfMoviesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumberOfMoviesToolStripMenuItem.Click
        MsgBox("There are " + Count.ToString + " movies in the list.                            ", MsgBoxStyle.Information, "Number of Movies")
    End Sub

    Private Sub SearchTextBox_Enter(sender As Object, e As EventArgs) Handles SearchTextBox.Enter
        If SearchTextBox.Text = "Search" Or SearchTextBox.Text = "" Then
            SearchTextBox.Clear()
            SearchTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Else
            ' nothing..
        End If

    End Sub
    Private Sub SearchTextBox_Leave(sender As Object, e As EventArgs) Handles SearchTextBox.Leave
        If SearchTextBox.Text = "" Or SearchTextBox.Text = "Search" Then
            Dim edits As DataTable = Me.Movie_SKDataSet.Movie_SK.GetChanges()
            ' Setting the text fires TextChanged with the placeholder word, so the Fill below has
            ' to come after it to show the full list again.
            SearchTextBox.Text = "Search"
            SearchTextBox.ForeColor = System.Drawing.SystemColors.WindowFrame

            ' ClearBeforeFill is set, so every Fill and every search query replaces the table
            ' contents; the edits that have not been saved, kept aside above, go back into the full list.
            Me.Movie_SKTableAdapter.Fill(Me.Movie_SKDataSet.Movie_SK)
            If edits IsNot Nothing Then Me.Movie_SKDataSet.Movie_SK.Merge(edits)
            Me.Movie_SKBindingSource.AddNew()
            Movie_SKDataGridView.Sort(Movie_SKDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        Else
            ' nothing..
        End If

    End Sub

    Private Sub SearchTextBox_TextChanged(sender As Object, e As EventArgs) Handles SearchTextBox.TextChanged
        ' A record typed into the New panel is committed, as Add New does, so that it is kept aside
        ' with the other edits not yet saved for the full list below.
        DropBlankRecord()
        Movie_SKBindingSource.EndEdit()
        Dim edits As DataTable = Me.Movie_SKDataSet.Movie_SK.GetChanges()

        If SearchComboBox.SelectedItem = "Name" Then


            Try
                Me.Movie_SKTableAdapter.Name(Me.Movie_SKDataSet.Movie_SK, SearchTextBox.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        ElseIf SearchComboBox.SelectedItem = "Year" Then

            Try
                Me.Movie_SKTableAdapter.Year(Me.Movie_SKDataSet.Movie_SK, SearchTextBox.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        ElseIf SearchComboBox.SelectedItem = "Time" Then

            Try
                Me.Movie_SKTableAdapter.Time(Me.Movie_SKDataSet.Movie_SK, SearchTextBox.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        ElseIf SearchComboBox.SelectedItem = "IMDb Rating" Then

            Try
                Me.Movie_SKTableAdapter.IMDb_Rating(Me.Movie_SKDataSet.Movie_SK, SearchTextBox.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        ElseIf SearchComboBox.SelectedItem = "Rotten Tomatoes" Then

            Try
                Me.Movie_SKTableAdapter.Rotten_Tomatoes(Me.Movie_SKDataSet.Movie_SK, SearchTextBox.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If

        ' Clearing the search box brings back the full list, a blank record and the sort by year,
        ' the same as at load, with the edits not yet saved (entering the box clears it).
        If SearchTextBox.Text = "" Then
            Me.Movie_SKTableAdapter.Fill(Me.Movie_SKDataSet.Movie_SK)
            If edits IsNot Nothing Then Me.Movie_SKDataSet.Movie_SK.Merge(edits)
            Me.Movie_SKBindingSource.AddNew()
            Movie_SKDataGridView.Sort(Movie_SKDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        End If

    End Sub

    Private Sub SearchComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SearchComboBox.SelectedIndexChanged
        If SearchComboBox.SelectedItem = "Watched" Then
            SearchTextBox.Visible = False
            SearchCB1.Visible = False
            SearchCheckBox.Visible = True

        ElseIf SearchComboBox.SelectedItem = "Quality" Then
            SearchTextBox.Visible = False
            SearchCB1.Visible = True
            SearchCheckBox.Visible = False
            ' The list is cleared first so that switching between Quality and Like or Love does
            ' not pile up items. The empty item lets the user pick a blank value.
            SearchCB1.Items.Clear()
            SearchCB1.Items.AddRange(New String() {"1080p", "3D1080p", "720p", ""})

        ElseIf SearchComboBox.SelectedItem = "Like or Love" Then
            SearchTextBox.Visible = False
            SearchCB1.Visible = True
            SearchCheckBox.Visible = False
            SearchCB1.Items.Clear()
            SearchCB1.Items.AddRange(New String() {"Like", "Love", ""})

        Else
            SearchTextBox.Visible = True
            SearchCB1.Visible = False
            SearchCheckBox.Visible = False

        End If
    End Sub

    Private Sub SearchCB1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SearchCB1.SelectedIndexChanged

        If SearchComboBox.SelectedItem = "Quality" Then
            Try
                Me.Movie_SKTableAdapter.Quality(Me.Movie_SKDataSet.Movie_SK, SearchCB1.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try


        ElseIf SearchComboBox.SelectedItem = "Like or Love" Then
            Try
                Me.Movie_SKTableAdapter.Like_or_Love(Me.Movie_SKDataSet.Movie_SK, SearchCB1.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

    Private Sub SearchCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles SearchCheckBox.CheckedChanged
        Dim watched As Boolean

        If SearchCheckBox.Checked = True Then
            watched = True
        Else : watched = False
        End If

        Try
            Me.Movie_SKTableAdapter.Watched(Me.Movie_SKDataSet.Movie_SK, watched)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub FullToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FullToolStripMenuItem.Click
        Me.Size = New System.Drawing.Size(1036, 368)
        Me.MinimumSize = New System.Drawing.Size(669, 368)

        NewGroupBox.Size = New System.Drawing.Size(362, 290)
        NewGroupBox.Size = New System.Drawing.Size(362, Me.Size.Height - 78)

        ' With the form at 1036 x 368, the search box comes to 627 x 290, the same as its designer
        ' size.
        SearchGroupBox.Size = New System.Drawing.Size(Me.Size.Width - 409, Me.Size.Height - 78)

        SearchGroupBox.Location = New System.Drawing.Point(380, 27)

        NewGroupBox.Visible = True
        SearchGroupBox.Visible = True

        NewGroupBox.Anchor = AnchorStyles.Top + AnchorStyles.Bottom + AnchorStyles.Left

    End Sub

    Private Sub SearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SearchToolStripMenuItem.Click
        Me.Size = New System.Drawing.Size(667, 412)
        Me.MinimumSize = New System.Drawing.Size(667, 204)

        ' At 667 x 412 this gives 627 x 334.
        SearchGroupBox.Size = New System.Drawing.Size(Me.Size.Width - 40, Me.Size.Height - 78)
        SearchGroupBox.Location = New System.Drawing.Point(12, 27)


        NewGroupBox.Visible = False
        SearchGroupBox.Visible = True
    End Sub

    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditToolStripMenuItem.Click
        Me.MinimumSize = New System.Drawing.Size(402, 368)
        ' The box is sized from the current form size before the form shrinks. Because it is
        ' anchored on all four sides, it shrinks with the form to 362 x 290 at 402 x 368.
        NewGroupBox.Size = New System.Drawing.Size(Me.Size.Width - 40, Me.Size.Height - 78)

        SearchGroupBox.Location = New System.Drawing.Point(380, 27)

        NewGroupBox.Visible = True
        SearchGroupBox.Visible = False

        NewGroupBox.Anchor = AnchorStyles.Top + AnchorStyles.Bottom + AnchorStyles.Left + AnchorStyles.Right

        Me.Size = New System.Drawing.Size(402, 368)

    End Sub

    Private Sub AboutMovieSKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutMovieSKToolStripMenuItem.Click
        AboutBox.Show()
    End Sub

    Private Sub ViewHelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewHelpToolStripMenuItem.Click
        Help.Show()
    End Sub

    Private Sub ExportAstTxtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportAstTxtToolStripMenuItem.Click

        ' The default name uses hour, day, month and two-digit year, so two exports in the same
        ' hour suggest the same file, and the second one appends to it.
        Dim dateandtime As String = DateTime.Now.ToString("HH.dd.MM.yy")
        SaveFileDialogExport.FileName = "Movie SK " + dateandtime
        SaveFileDialogExport.Filter = "txt files (*.txt)|*.txt"
        SaveFileDialogExport.FilterIndex = 2
        SaveFileDialogExport.RestoreDirectory = True

        SaveFileDialogExport.ShowDialog()


    End Sub

    ''' <summary>
    ''' Opening the file with append set to True means choosing an existing file adds a new block to
    ''' its end rather than replacing it.
    ''' </summary>
    Private Sub SaveFileDialogExport_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialogExport.FileOk
        Dim sw As New System.IO.StreamWriter(SaveFileDialogExport.FileName, True)

        sw.WriteLine("")
        sw.WriteLine("----------------------------------------------------------- Movie SK ------------------------------------------------------------")
        sw.WriteLine("")
        sw.WriteLine(" Name" + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + "| Year" + vbTab + "| Time" + vbTab + vbTab + "|Quality|Watched|Like or|" + " IMDb" + vbTab + "|Rotten" + vbTab + "|" + vbCrLf + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + "  Love" + vbTab + " Rating " + " Tomatoes")

        Try
            ' The grid has no new-row line (see AllowUserToAddRows), so the loop goes to the last row;
            ' the blank record that AddNew adds has no name and is left out below.
            For i As Integer = 0 To Movie_SKDataGridView.Rows.Count - 1


                For j As Integer = 0 To Movie_SKDataGridView.Columns.Count - 1


                    Dim n As Integer = 0
                    Dim str As String
                    ' Only the Name cell decides whether a row is written, so a row with an empty
                    ' name produces no cells and no separator line.
                    str = Movie_SKDataGridView.Item(0, i).Value.ToString
                    Dim len As Integer = str.Length

                    If (str <> "") Then

                        ' Names shorter than 60 characters are padded to 60, so "Alien" (5) gets
                        ' 55 trailing spaces and the "|" columns line up.
                        If j = 0 And len < 60 Then
                            n = (60 - len)
                        End If

                        ' "3D1080p" is 7 characters, so a leading space and a tab would push it
                        ' past the 8-wide column; it is written bare so its "|" lands where the
                        ' others do.
                        If (Movie_SKDataGridView.Rows(i).Cells(j).Value.ToString = "3D1080p") Then

                            sw.Write(Movie_SKDataGridView.Rows(i).Cells(j).Value.ToString + "|")

                        Else

                            sw.Write(Space(1) + Movie_SKDataGridView.Rows(i).Cells(j).Value.ToString + Space(n) + vbTab + "|")

                        End If
                    Else : 'Do nothing..
                    End If

                Next
                ' executed only for not empty lines, test it before you change the code in this event.
                If Movie_SKDataGridView.Item(0, i).Value.ToString <> "" Then

                    sw.WriteLine("")
                    sw.WriteLine("----------------------------------------------------------------|-------|---------------|-------|-------|-------|-------|-------|")
                Else : ' doing nothing .. 
                End If

            Next

        Catch ex As Exception
            ' On an error the message is also written into the file, and the footer below is still
            ' written before the file is closed.
            MessageBox.Show("Data Exported Error!" + vbCrLf + ex.Message)
            sw.WriteLine("")
            sw.WriteLine("###############-----" + ex.Message + "-----###############")
        End Try

        sw.WriteLine("")
        sw.WriteLine("----------------------------------------------------------- Movie SK ------------------------------------------------------------")
        sw.Close()
    End Sub

End Class
