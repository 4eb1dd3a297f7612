<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Movie_SK
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NameLabel As System.Windows.Forms.Label
        Dim YearLabel As System.Windows.Forms.Label
        Dim TimeLabel As System.Windows.Forms.Label
        Dim QualityLabel As System.Windows.Forms.Label
        Dim WatchedLabel As System.Windows.Forms.Label
        Dim Like_or_LoveLabel As System.Windows.Forms.Label
        Dim IMDb_RatingLabel As System.Windows.Forms.Label
        Dim Rotten_TomatoesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Movie_SK))
        Me.Movie_SKDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Movie_SKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Movie_SKDataSet = New Movie_SK_v2._0.Movie_SKDataSet()
        Me.NewGroupBox = New System.Windows.Forms.GroupBox()
        Me.TimeMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.YearMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.AddNewButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.Rotten_TomatoesTextBox = New System.Windows.Forms.TextBox()
        Me.IMDb_RatingTextBox = New System.Windows.Forms.TextBox()
        Me.Like_or_LoveComboBox = New System.Windows.Forms.ComboBox()
        Me.WatchedCheckBox = New System.Windows.Forms.CheckBox()
        Me.QualityComboBox = New System.Windows.Forms.ComboBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.SearchGroupBox = New System.Windows.Forms.GroupBox()
        Me.SearchCheckBox = New System.Windows.Forms.CheckBox()
        Me.SearchCB1 = New System.Windows.Forms.ComboBox()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.SearchComboBox = New System.Windows.Forms.ComboBox()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportAstTxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NumberOfMoviesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutMovieSKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MovieCounter = New System.Windows.Forms.Timer(Me.components)
        Me.Movie_SKTableAdapter = New Movie_SK_v2._0.Movie_SKDataSetTableAdapters.Movie_SKTableAdapter()
        Me.TableAdapterManager = New Movie_SK_v2._0.Movie_SKDataSetTableAdapters.TableAdapterManager()
        Me.MovieSKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaveFileDialogExport = New System.Windows.Forms.SaveFileDialog()
        NameLabel = New System.Windows.Forms.Label()
        YearLabel = New System.Windows.Forms.Label()
        TimeLabel = New System.Windows.Forms.Label()
        QualityLabel = New System.Windows.Forms.Label()
        WatchedLabel = New System.Windows.Forms.Label()
        Like_or_LoveLabel = New System.Windows.Forms.Label()
        IMDb_RatingLabel = New System.Windows.Forms.Label()
        Rotten_TomatoesLabel = New System.Windows.Forms.Label()
        CType(Me.Movie_SKDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Movie_SKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Movie_SKDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NewGroupBox.SuspendLayout()
        Me.SearchGroupBox.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        CType(Me.MovieSKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(6, 22)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(42, 13)
        NameLabel.TabIndex = 0
        NameLabel.Text = "*Name:"
        '
        'YearLabel
        '
        YearLabel.AutoSize = True
        YearLabel.Location = New System.Drawing.Point(6, 68)
        YearLabel.Name = "YearLabel"
        YearLabel.Size = New System.Drawing.Size(36, 13)
        YearLabel.TabIndex = 2
        YearLabel.Text = "*Year:"
        '
        'TimeLabel
        '
        TimeLabel.AutoSize = True
        TimeLabel.Location = New System.Drawing.Point(6, 94)
        TimeLabel.Name = "TimeLabel"
        TimeLabel.Size = New System.Drawing.Size(37, 13)
        TimeLabel.TabIndex = 4
        TimeLabel.Text = "*Time:"
        '
        'QualityLabel
        '
        QualityLabel.AutoSize = True
        QualityLabel.Location = New System.Drawing.Point(6, 120)
        QualityLabel.Name = "QualityLabel"
        QualityLabel.Size = New System.Drawing.Size(46, 13)
        QualityLabel.TabIndex = 6
        QualityLabel.Text = "*Quality:"
        '
        'WatchedLabel
        '
        WatchedLabel.AutoSize = True
        WatchedLabel.Location = New System.Drawing.Point(6, 149)
        WatchedLabel.Name = "WatchedLabel"
        WatchedLabel.Size = New System.Drawing.Size(54, 13)
        WatchedLabel.TabIndex = 8
        WatchedLabel.Text = "Watched:"
        '
        'Like_or_LoveLabel
        '
        Like_or_LoveLabel.AutoSize = True
        Like_or_LoveLabel.Location = New System.Drawing.Point(6, 177)
        Like_or_LoveLabel.Name = "Like_or_LoveLabel"
        Like_or_LoveLabel.Size = New System.Drawing.Size(69, 13)
        Like_or_LoveLabel.TabIndex = 10
        Like_or_LoveLabel.Text = "Like or Love:"
        '
        'IMDb_RatingLabel
        '
        IMDb_RatingLabel.AutoSize = True
        IMDb_RatingLabel.Location = New System.Drawing.Point(6, 204)
        IMDb_RatingLabel.Name = "IMDb_RatingLabel"
        IMDb_RatingLabel.Size = New System.Drawing.Size(70, 13)
        IMDb_RatingLabel.TabIndex = 12
        IMDb_RatingLabel.Text = "IMDb Rating:"
        '
        'Rotten_TomatoesLabel
        '
        Rotten_TomatoesLabel.AutoSize = True
        Rotten_TomatoesLabel.Location = New System.Drawing.Point(6, 230)
        Rotten_TomatoesLabel.Name = "Rotten_TomatoesLabel"
        Rotten_TomatoesLabel.Size = New System.Drawing.Size(92, 13)
        Rotten_TomatoesLabel.TabIndex = 14
        Rotten_TomatoesLabel.Text = "Rotten Tomatoes:"
        '
        'Movie_SKDataGridView
        '
        Me.Movie_SKDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ' Mono's DataGridView dies in its own new-row line (OnUserAddedRow) when the form's Load adds
        ' a record and sorts, so the grid has no new-row line; the New panel adds the movies.
        Me.Movie_SKDataGridView.AllowUserToAddRows = False
        Me.Movie_SKDataGridView.AutoGenerateColumns = False
        Me.Movie_SKDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Movie_SKDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.Movie_SKDataGridView.DataSource = Me.Movie_SKBindingSource
        Me.Movie_SKDataGridView.Location = New System.Drawing.Point(6, 49)
        Me.Movie_SKDataGridView.Name = "Movie_SKDataGridView"
        Me.Movie_SKDataGridView.Size = New System.Drawing.Size(615, 235)
        Me.Movie_SKDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 250
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 35
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Time"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Quality"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Quality"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Watched"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Watched"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 20
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Like or Love"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Like or Love"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "IMDb Rating"
        Me.DataGridViewTextBoxColumn6.HeaderText = "IMDb Rating"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Rotten Tomatoes"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Rotten Tomatoes"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'Movie_SKBindingSource
        '
        Me.Movie_SKBindingSource.DataMember = "Movie SK"
        Me.Movie_SKBindingSource.DataSource = Me.Movie_SKDataSet
        '
        'Movie_SKDataSet
        '
        Me.Movie_SKDataSet.DataSetName = "Movie_SKDataSet"
        Me.Movie_SKDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NewGroupBox
        '
        Me.NewGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NewGroupBox.Controls.Add(Me.TimeMaskedTextBox)
        Me.NewGroupBox.Controls.Add(Me.YearMaskedTextBox)
        Me.NewGroupBox.Controls.Add(Me.SaveButton)
        Me.NewGroupBox.Controls.Add(Me.AddNewButton)
        Me.NewGroupBox.Controls.Add(Me.DeleteButton)
        Me.NewGroupBox.Controls.Add(Rotten_TomatoesLabel)
        Me.NewGroupBox.Controls.Add(Me.Rotten_TomatoesTextBox)
        Me.NewGroupBox.Controls.Add(IMDb_RatingLabel)
        Me.NewGroupBox.Controls.Add(Me.IMDb_RatingTextBox)
        Me.NewGroupBox.Controls.Add(Like_or_LoveLabel)
        Me.NewGroupBox.Controls.Add(Me.Like_or_LoveComboBox)
        Me.NewGroupBox.Controls.Add(WatchedLabel)
        Me.NewGroupBox.Controls.Add(Me.WatchedCheckBox)
        Me.NewGroupBox.Controls.Add(QualityLabel)
        Me.NewGroupBox.Controls.Add(Me.QualityComboBox)
        Me.NewGroupBox.Controls.Add(TimeLabel)
        Me.NewGroupBox.Controls.Add(YearLabel)
        Me.NewGroupBox.Controls.Add(NameLabel)
        Me.NewGroupBox.Controls.Add(Me.NameTextBox)
        Me.NewGroupBox.Location = New System.Drawing.Point(12, 27)
        Me.NewGroupBox.Name = "NewGroupBox"
        Me.NewGroupBox.Size = New System.Drawing.Size(362, 290)
        Me.NewGroupBox.TabIndex = 2
        Me.NewGroupBox.TabStop = False
        Me.NewGroupBox.Text = "New"
        '
        'TimeMaskedTextBox
        '
        Me.TimeMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Movie_SKBindingSource, "Time", True))
        Me.TimeMaskedTextBox.Location = New System.Drawing.Point(120, 91)
        Me.TimeMaskedTextBox.Mask = "0:00:00"
        Me.TimeMaskedTextBox.Name = "TimeMaskedTextBox"
        Me.TimeMaskedTextBox.Size = New System.Drawing.Size(75, 20)
        Me.TimeMaskedTextBox.TabIndex = 3
        '
        'YearMaskedTextBox
        '
        Me.YearMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Movie_SKBindingSource, "Year", True))
        Me.YearMaskedTextBox.Location = New System.Drawing.Point(120, 65)
        Me.YearMaskedTextBox.Mask = "0000"
        Me.YearMaskedTextBox.Name = "YearMaskedTextBox"
        Me.YearMaskedTextBox.Size = New System.Drawing.Size(75, 20)
        Me.YearMaskedTextBox.TabIndex = 2
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(281, 259)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 9
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'AddNewButton
        '
        Me.AddNewButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddNewButton.Location = New System.Drawing.Point(200, 259)
        Me.AddNewButton.Name = "AddNewButton"
        Me.AddNewButton.Size = New System.Drawing.Size(75, 23)
        Me.AddNewButton.TabIndex = 10
        Me.AddNewButton.Text = "Add New"
        Me.AddNewButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.Location = New System.Drawing.Point(120, 259)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(75, 23)
        Me.DeleteButton.TabIndex = 16
        Me.DeleteButton.TabStop = False
        Me.DeleteButton.Text = "Delete"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'Rotten_TomatoesTextBox
        '
        Me.Rotten_TomatoesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Movie_SKBindingSource, "Rotten Tomatoes", True))
        Me.Rotten_TomatoesTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Rotten_TomatoesTextBox.Location = New System.Drawing.Point(120, 227)
        Me.Rotten_TomatoesTextBox.Name = "Rotten_TomatoesTextBox"
        Me.Rotten_TomatoesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rotten_TomatoesTextBox.TabIndex = 8
        Me.Rotten_TomatoesTextBox.Text = "Rotten Tomatoes"
        '
        'IMDb_RatingTextBox
        '
        Me.IMDb_RatingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Movie_SKBindingSource, "IMDb Rating", True))
        Me.IMDb_RatingTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IMDb_RatingTextBox.Location = New System.Drawing.Point(120, 201)
        Me.IMDb_RatingTextBox.Name = "IMDb_RatingTextBox"
        Me.IMDb_RatingTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IMDb_RatingTextBox.TabIndex = 7
        Me.IMDb_RatingTextBox.Text = "IMDb Rating"
        '
        'Like_or_LoveComboBox
        '
        Me.Like_or_LoveComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Movie_SKBindingSource, "Like or Love", True))
        Me.Like_or_LoveComboBox.FormattingEnabled = True
        Me.Like_or_LoveComboBox.Items.AddRange(New Object() {"Like", "Love"})
        Me.Like_or_LoveComboBox.Location = New System.Drawing.Point(120, 174)
        Me.Like_or_LoveComboBox.Name = "Like_or_LoveComboBox"
        Me.Like_or_LoveComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Like_or_LoveComboBox.TabIndex = 6
        '
        'WatchedCheckBox
        '
        ' Checked rather than CheckState: Mono's Binding cannot turn the Boolean column into a
        ' CheckState, and the window then lists no movies.
        Me.WatchedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Movie_SKBindingSource, "Watched", True))
        Me.WatchedCheckBox.Location = New System.Drawing.Point(120, 144)
        Me.WatchedCheckBox.Name = "WatchedCheckBox"
        Me.WatchedCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.WatchedCheckBox.TabIndex = 5
        Me.WatchedCheckBox.UseVisualStyleBackColor = True
        '
        'QualityComboBox
        '
        Me.QualityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Movie_SKBindingSource, "Quality", True))
        Me.QualityComboBox.FormattingEnabled = True
        Me.QualityComboBox.Items.AddRange(New Object() {"1080p", "3D1080p", "720p"})
        Me.QualityComboBox.Location = New System.Drawing.Point(120, 117)
        Me.QualityComboBox.Name = "QualityComboBox"
        Me.QualityComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QualityComboBox.Size = New System.Drawing.Size(100, 21)
        Me.QualityComboBox.TabIndex = 4
        Me.QualityComboBox.Text = "1080p"
        '
        'NameTextBox
        '
        Me.NameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Movie_SKBindingSource, "Name", True))
        Me.NameTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NameTextBox.Location = New System.Drawing.Point(120, 19)
        Me.NameTextBox.Multiline = True
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(236, 40)
        Me.NameTextBox.TabIndex = 1
        Me.NameTextBox.Tag = "Name of the New movie."
        Me.NameTextBox.Text = "Name"
        '
        'SearchGroupBox
        '
        Me.SearchGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchGroupBox.Controls.Add(Me.SearchCheckBox)
        Me.SearchGroupBox.Controls.Add(Me.SearchCB1)
        Me.SearchGroupBox.Controls.Add(Me.SearchTextBox)
        Me.SearchGroupBox.Controls.Add(Me.SearchComboBox)
        Me.SearchGroupBox.Controls.Add(Me.Movie_SKDataGridView)
        Me.SearchGroupBox.Location = New System.Drawing.Point(380, 27)
        Me.SearchGroupBox.Name = "SearchGroupBox"
        Me.SearchGroupBox.Size = New System.Drawing.Size(627, 290)
        Me.SearchGroupBox.TabIndex = 3
        Me.SearchGroupBox.TabStop = False
        Me.SearchGroupBox.Text = "Search"
        '
        'SearchCheckBox
        '
        Me.SearchCheckBox.AutoSize = True
        Me.SearchCheckBox.Location = New System.Drawing.Point(6, 24)
        Me.SearchCheckBox.Name = "SearchCheckBox"
        Me.SearchCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.SearchCheckBox.TabIndex = 4
        Me.SearchCheckBox.Text = "Watched"
        Me.SearchCheckBox.UseVisualStyleBackColor = True
        '
        'SearchCB1
        '
        Me.SearchCB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchCB1.FormattingEnabled = True
        Me.SearchCB1.Location = New System.Drawing.Point(6, 22)
        Me.SearchCB1.Name = "SearchCB1"
        Me.SearchCB1.Size = New System.Drawing.Size(488, 21)
        Me.SearchCB1.TabIndex = 3
        Me.SearchCB1.Visible = False
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchTextBox.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.SearchTextBox.Location = New System.Drawing.Point(6, 22)
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Size = New System.Drawing.Size(488, 20)
        Me.SearchTextBox.TabIndex = 1
        Me.SearchTextBox.Text = "Search"
        '
        'SearchComboBox
        '
        Me.SearchComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchComboBox.FormattingEnabled = True
        Me.SearchComboBox.Items.AddRange(New Object() {"Name", "Year", "Time", "Quality", "Watched", "Like or Love", "IMDb Rating", "Rotten Tomatoes"})
        Me.SearchComboBox.Location = New System.Drawing.Point(500, 22)
        Me.SearchComboBox.Name = "SearchComboBox"
        Me.SearchComboBox.Size = New System.Drawing.Size(121, 21)
        Me.SearchComboBox.TabIndex = 2
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1020, 24)
        Me.MenuStrip.TabIndex = 4
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ExportAstTxtToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'AddNewToolStripMenuItem
        '
        Me.AddNewToolStripMenuItem.Name = "AddNewToolStripMenuItem"
        Me.AddNewToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.AddNewToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.AddNewToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AddNewToolStripMenuItem.Text = "Add New"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ExportAstTxtToolStripMenuItem
        '
        Me.ExportAstTxtToolStripMenuItem.Name = "ExportAstTxtToolStripMenuItem"
        Me.ExportAstTxtToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ExportAstTxtToolStripMenuItem.Text = "Export As (*.txt)"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(195, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullToolStripMenuItem, Me.EditToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator1, Me.NumberOfMoviesToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'FullToolStripMenuItem
        '
        Me.FullToolStripMenuItem.Name = "FullToolStripMenuItem"
        Me.FullToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FullToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.FullToolStripMenuItem.Text = "Full"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SearchToolStripMenuItem.Text = "Search"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(213, 6)
        '
        'NumberOfMoviesToolStripMenuItem
        '
        Me.NumberOfMoviesToolStripMenuItem.Name = "NumberOfMoviesToolStripMenuItem"
        Me.NumberOfMoviesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NumberOfMoviesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.NumberOfMoviesToolStripMenuItem.Text = "Number of Movies"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewHelpToolStripMenuItem, Me.ToolStripSeparator3, Me.AboutMovieSKToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ViewHelpToolStripMenuItem
        '
        Me.ViewHelpToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ViewHelpToolStripMenuItem.Name = "ViewHelpToolStripMenuItem"
        Me.ViewHelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ViewHelpToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ViewHelpToolStripMenuItem.Text = "View Help"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(198, 6)
        '
        'AboutMovieSKToolStripMenuItem
        '
        Me.AboutMovieSKToolStripMenuItem.Name = "AboutMovieSKToolStripMenuItem"
        Me.AboutMovieSKToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AboutMovieSKToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.AboutMovieSKToolStripMenuItem.Text = "About Movie SK"
        '
        'Movie_SKTableAdapter
        '
        Me.Movie_SKTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Movie_SKTableAdapter = Me.Movie_SKTableAdapter
        Me.TableAdapterManager.UpdateOrder = Movie_SK_v2._0.Movie_SKDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MovieSKBindingSource
        '
        Me.MovieSKBindingSource.DataMember = "Movie SK"
        Me.MovieSKBindingSource.DataSource = Me.Movie_SKDataSet
        '
        'Movie_SK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1020, 329)
        Me.Controls.Add(Me.SearchGroupBox)
        Me.Controls.Add(Me.NewGroupBox)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.MinimumSize = New System.Drawing.Size(669, 368)
        Me.Name = "Movie_SK"
        Me.Text = "Movie SK"
        CType(Me.Movie_SKDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Movie_SKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Movie_SKDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewGroupBox.ResumeLayout(False)
        Me.NewGroupBox.PerformLayout()
        Me.SearchGroupBox.ResumeLayout(False)
        Me.SearchGroupBox.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        CType(Me.MovieSKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Movie_SKDataSet As Movie_SK_v2._0.Movie_SKDataSet
    Friend WithEvents Movie_SKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Movie_SKTableAdapter As Movie_SK_v2._0.Movie_SKDataSetTableAdapters.Movie_SKTableAdapter
    Friend WithEvents TableAdapterManager As Movie_SK_v2._0.Movie_SKDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Movie_SKDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents NewGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SearchGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Rotten_TomatoesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IMDb_RatingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Like_or_LoveComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WatchedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QualityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents AddNewButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AddNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumberOfMoviesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MovieCounter As System.Windows.Forms.Timer
    Friend WithEvents SearchCB1 As System.Windows.Forms.ComboBox
    Friend WithEvents SearchCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMovieSKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents YearMaskedTextBox As MaskedTextBox
    Friend WithEvents TimeMaskedTextBox As MaskedTextBox
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents MovieSKBindingSource As BindingSource
    Friend WithEvents ExportAstTxtToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveFileDialogExport As SaveFileDialog
End Class
