<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Add new movies to your list. Ctrl+Shift+N")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Add new", New System.Windows.Forms.TreeNode() {TreeNode1})
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Save your new movies or edited movies. Ctrl+S")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Save", New System.Windows.Forms.TreeNode() {TreeNode3})
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Export your data base as text to print and share.")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Export As (*txt)", New System.Windows.Forms.TreeNode() {TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Delete the movies that you don't have from the list. Shift+Del")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Delete", New System.Windows.Forms.TreeNode() {TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Close the window. Alt+F4")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Exit", New System.Windows.Forms.TreeNode() {TreeNode9})
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("File", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode4, TreeNode6, TreeNode8, TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You can add new and edituseing all the options in Editing mode movies.")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("New", New System.Windows.Forms.TreeNode() {TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You can search and browser useing all the options in Search mode movies.")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Search", New System.Windows.Forms.TreeNode() {TreeNode14})
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Full", New System.Windows.Forms.TreeNode() {TreeNode13, TreeNode15})
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Insert the name of your new movie.")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Name textbox", New System.Windows.Forms.TreeNode() {TreeNode17})
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Insert the year of your new movie.")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Year textbox", New System.Windows.Forms.TreeNode() {TreeNode19})
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Insert the leangth of your new movie.")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Time textbox", New System.Windows.Forms.TreeNode() {TreeNode21})
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Select the Quality of your new movie.")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Quality combobox", New System.Windows.Forms.TreeNode() {TreeNode23})
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tike the box if you have seen the movie.")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Watched checkbox", New System.Windows.Forms.TreeNode() {TreeNode25})
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Choose if you like or love the movie.")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Like or Love combobox", New System.Windows.Forms.TreeNode() {TreeNode27})
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Insert the IMDb Rating of your new movie.")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IMDb Rating textbox", New System.Windows.Forms.TreeNode() {TreeNode29})
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Insert the Rotten Tomatoes of your new movie.")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rotten Tomatoes combobox", New System.Windows.Forms.TreeNode() {TreeNode31})
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Edit", New System.Windows.Forms.TreeNode() {TreeNode18, TreeNode20, TreeNode22, TreeNode24, TreeNode26, TreeNode28, TreeNode30, TreeNode32})
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You have to chenge the Search combo box to Name and you can search for your movie.")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Name", New System.Windows.Forms.TreeNode() {TreeNode34})
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You have to chenge the Search combo box to Year and you can search for your movie.")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Year", New System.Windows.Forms.TreeNode() {TreeNode36})
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You have to chenge the Search combo box to Time and you can search for your movie.")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Time", New System.Windows.Forms.TreeNode() {TreeNode38})
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You have to chenge the Search combo box to Quality and you can Choose from the cambo box.")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Quality", New System.Windows.Forms.TreeNode() {TreeNode40})
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You have to chenge the Search combo box to Watched and you can check for Watched or unchecked for not watched.")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Watched", New System.Windows.Forms.TreeNode() {TreeNode42})
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You have to chenge the Search combo box to Like or Love and you can Choose from the cambo box.")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Like or Love", New System.Windows.Forms.TreeNode() {TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You have to chenge the Search combo box to IMDb Rating and you can search for your movie.")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IMDb Rating", New System.Windows.Forms.TreeNode() {TreeNode46})
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("You have to chenge the Search combo box to Rotten Tomatoes and you can search for your movie.")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rotten Tomatoes", New System.Windows.Forms.TreeNode() {TreeNode48})
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Search", New System.Windows.Forms.TreeNode() {TreeNode35, TreeNode37, TreeNode39, TreeNode41, TreeNode43, TreeNode45, TreeNode47, TreeNode49})
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("View", New System.Windows.Forms.TreeNode() {TreeNode16, TreeNode33, TreeNode50})
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Find how to use the Movie SK. F1")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("View Help", New System.Windows.Forms.TreeNode() {TreeNode52})
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Find out things about Movie SK. Ctrl+A")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("About Movie SK", New System.Windows.Forms.TreeNode() {TreeNode54})
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", New System.Windows.Forms.TreeNode() {TreeNode53, TreeNode55})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Help))
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.ShowNodeToolTips = True
        TreeNode1.Name = "Add newD"
        TreeNode1.Text = "Add new movies to your list. Ctrl+Shift+N"
        TreeNode1.ToolTipText = "Add new movies to your list. Ctrl+Shift+N"
        TreeNode2.Name = "Add new"
        TreeNode2.Text = "Add new"
        TreeNode2.ToolTipText = "Add new movies to your list. Ctrl+Shift+N"
        TreeNode3.Name = "SaveD"
        TreeNode3.Text = "Save your new movies or edited movies. Ctrl+S"
        TreeNode3.ToolTipText = "Save your new movies or edited movies. Ctrl+S"
        TreeNode4.Name = "Save"
        TreeNode4.Text = "Save"
        TreeNode4.ToolTipText = "Save your new movies or edited movies. Ctrl+S"
        TreeNode5.Name = "Export As (*txt)D"
        TreeNode5.Text = "Export your data base as text to print and share."
        TreeNode5.ToolTipText = "Export your data base as text to print and share."
        TreeNode6.Name = "Export As (*txt)"
        TreeNode6.Text = "Export As (*txt)"
        TreeNode6.ToolTipText = "Export your data base as text to print and share."
        TreeNode7.Name = "DeleteD"
        TreeNode7.Text = "Delete the movies that you don't have from the list. Shift+Del"
        TreeNode7.ToolTipText = "Delete the movies that you don't have from the list. Shift+Del"
        TreeNode8.Name = "Delete"
        TreeNode8.Text = "Delete"
        TreeNode8.ToolTipText = "Delete the movies that you don't have from the list. Shift+Del"
        TreeNode9.Name = "ExitD"
        TreeNode9.Text = "Close the window. Alt+F4"
        TreeNode9.ToolTipText = "Close the window. Alt+F4"
        TreeNode10.Name = "Exit"
        TreeNode10.Text = "Exit"
        TreeNode10.ToolTipText = "Close the window. Alt+F4"
        TreeNode11.Name = "File"
        TreeNode11.Text = "File"
        TreeNode12.Name = "NewD"
        TreeNode12.Text = "You can add new and edituseing all the options in Editing mode movies."
        TreeNode12.ToolTipText = "You can add new and edituseing all the options in Editing mode movies."
        TreeNode13.Name = "New"
        TreeNode13.Text = "New"
        TreeNode13.ToolTipText = "You can add new and edituseing all the options in Editing mode movies."
        TreeNode14.Name = "SearchD"
        TreeNode14.Text = "You can search and browser useing all the options in Search mode movies."
        TreeNode14.ToolTipText = "You can search and browser useing all the options in Search mode movies."
        TreeNode15.Name = "Search"
        TreeNode15.Text = "Search"
        TreeNode15.ToolTipText = "You can search and browser useing all the options in Search mode movies."
        TreeNode16.Name = "Full"
        TreeNode16.Text = "Full"
        TreeNode16.ToolTipText = "In Full mode view all search, edit and add new options. Ctrl+F"
        TreeNode17.Name = "Name textboxD"
        TreeNode17.Text = "Insert the name of your new movie."
        TreeNode17.ToolTipText = "Insert the name of your new movie."
        TreeNode18.Name = "Name textbox"
        TreeNode18.Text = "Name textbox"
        TreeNode18.ToolTipText = "Insert the name of your new movie."
        TreeNode19.Name = "Year textboxD"
        TreeNode19.Text = "Insert the year of your new movie."
        TreeNode19.ToolTipText = "Insert the year of your new movie."
        TreeNode20.Name = "Year textbox"
        TreeNode20.Text = "Year textbox"
        TreeNode20.ToolTipText = "Insert the year of your new movie."
        TreeNode21.Name = "Time textboxD"
        TreeNode21.Text = "Insert the leangth of your new movie."
        TreeNode21.ToolTipText = "Insert the leangth of your new movie."
        TreeNode22.Name = "Time textbox"
        TreeNode22.Text = "Time textbox"
        TreeNode22.ToolTipText = "Insert the leangth of your new movie."
        TreeNode23.Name = "Quality comboboxD"
        TreeNode23.Text = "Select the Quality of your new movie."
        TreeNode23.ToolTipText = "Select the Quality of your new movie."
        TreeNode24.Name = "Quality combobox"
        TreeNode24.Text = "Quality combobox"
        TreeNode24.ToolTipText = "Select the Quality of your new movie."
        TreeNode25.Name = "Watched checkboxD"
        TreeNode25.Text = "Tike the box if you have seen the movie."
        TreeNode25.ToolTipText = "Tike the box if you have seen the movie."
        TreeNode26.Name = "Watched checkbox"
        TreeNode26.Text = "Watched checkbox"
        TreeNode26.ToolTipText = "Tike the box if you have seen the movie."
        TreeNode27.Name = "Like or Love comboboxD"
        TreeNode27.Text = "Choose if you like or love the movie."
        TreeNode27.ToolTipText = "Choose if you like or love the movie."
        TreeNode28.Name = "Like or Love combobox"
        TreeNode28.Text = "Like or Love combobox"
        TreeNode28.ToolTipText = "Choose if you like or love the movie."
        TreeNode29.Name = "IMDb Rating textboxD"
        TreeNode29.Text = "Insert the IMDb Rating of your new movie."
        TreeNode29.ToolTipText = "Insert the IMDb Rating of your new movie."
        TreeNode30.Name = "IMDb Rating textbox"
        TreeNode30.Text = "IMDb Rating textbox"
        TreeNode30.ToolTipText = "Insert the IMDb Rating of your new movie."
        TreeNode31.Name = "Rotten Tomatoes comboboxD"
        TreeNode31.Text = "Insert the Rotten Tomatoes of your new movie."
        TreeNode31.ToolTipText = "Insert the Rotten Tomatoes of your new movie."
        TreeNode32.Name = "Rotten Tomatoes combobox"
        TreeNode32.Text = "Rotten Tomatoes combobox"
        TreeNode32.ToolTipText = "Insert the Rotten Tomatoes of your new movie."
        TreeNode33.Name = "Edit"
        TreeNode33.Text = "Edit"
        TreeNode33.ToolTipText = "In Edit mode it is easier to edit and add new. Ctrl+E"
        TreeNode34.Name = "NameD"
        TreeNode34.Text = "You have to chenge the Search combo box to Name and you can search for your mo" &
    "vie."
        TreeNode34.ToolTipText = "You have to chenge the Search combo box to Name and you can search for your mo" &
    "vie."
        TreeNode35.Name = "Name"
        TreeNode35.Text = "Name"
        TreeNode35.ToolTipText = "You have to chenge the Search combo box to Name and you can search for your mo" &
    "vie."
        TreeNode36.Name = "YearD"
        TreeNode36.Text = "You have to chenge the Search combo box to Year and you can search for your mov" &
    "ie."
        TreeNode36.ToolTipText = "You have to chenge the Search combo box to Year and you can search for your mov" &
    "ie."
        TreeNode37.Name = "Year"
        TreeNode37.Text = "Year"
        TreeNode37.ToolTipText = "You have to chenge the Search combo box to Year and you can search for your mov" &
    "ie."
        TreeNode38.Name = "TimeD"
        TreeNode38.Text = "You have to chenge the Search combo box to Time and you can search for your mov" &
    "ie."
        TreeNode38.ToolTipText = "You have to chenge the Search combo box to Time and you can search for your mov" &
    "ie."
        TreeNode39.Name = "Time"
        TreeNode39.Text = "Time"
        TreeNode39.ToolTipText = "You have to chenge the Search combo box to Time and you can search for your mov" &
    "ie."
        TreeNode40.Name = "QualityD"
        TreeNode40.Text = "You have to chenge the Search combo box to Quality and you can Choose from the c" &
    "ambo box."
        TreeNode40.ToolTipText = "You have to chenge the Search combo box to Quality and you can Choose from the c" &
    "ambo box."
        TreeNode41.Name = "Quality"
        TreeNode41.Text = "Quality"
        TreeNode41.ToolTipText = "You have to chenge the Search combo box to Quality and you can Choose from the c" &
    "ambo box."
        TreeNode42.Name = "WatchedD"
        TreeNode42.Text = "You have to chenge the Search combo box to Watched and you can check for Watched " &
    "or unchecked for not watched."
        TreeNode42.ToolTipText = "You have to chenge the Search combo box to Watched and you can check for Watched " &
    "or unchecked for not watched."
        TreeNode43.Name = "Watched"
        TreeNode43.Text = "Watched"
        TreeNode43.ToolTipText = "You have to chenge the Search combo box to Watched and you can check for Watched " &
    "or unchecked for not watched."
        TreeNode44.Name = "Like or LoveD"
        TreeNode44.Text = "You have to chenge the Search combo box to Like or Love and you can Choose from " &
    "the cambo box."
        TreeNode44.ToolTipText = "You have to chenge the Search combo box to Like or Love and you can Choose from " &
    "the cambo box."
        TreeNode45.Name = "Like or Love"
        TreeNode45.Text = "Like or Love"
        TreeNode45.ToolTipText = "You have to chenge the Search combo box to Like or Love and you can Choose from " &
    "the cambo box."
        TreeNode46.Name = "IMDb RatingD"
        TreeNode46.Text = "You have to chenge the Search combo box to IMDb Rating and you can search for yo" &
    "ur movie."
        TreeNode46.ToolTipText = "You have to chenge the Search combo box to IMDb Rating and you can search for yo" &
    "ur movie."
        TreeNode47.Name = "IMDb Rating"
        TreeNode47.Text = "IMDb Rating"
        TreeNode47.ToolTipText = "You have to chenge the Search combo box to IMDb Rating and you can search for yo" &
    "ur movie."
        TreeNode48.Name = "Rotten TomatoesD"
        TreeNode48.Text = "You have to chenge the Search combo box to Rotten Tomatoes and you can search fo" &
    "r your movie."
        TreeNode48.ToolTipText = "You have to chenge the Search combo box to Rotten Tomatoes and you can search fo" &
    "r your movie."
        TreeNode49.Name = "Rotten Tomatoes"
        TreeNode49.Text = "Rotten Tomatoes"
        TreeNode49.ToolTipText = "You have to chenge the Search combo box to Rotten Tomatoes and you can search fo" &
    "r your movie."
        TreeNode50.Name = "Search"
        TreeNode50.Text = "Search"
        TreeNode50.ToolTipText = "In Search mode it is easier to search and view from the list of Movies. Ctrl+R"
        TreeNode51.Name = "View"
        TreeNode51.Text = "View"
        TreeNode51.ToolTipText = "You can chenge the view to Full, Edit and Search"
        TreeNode52.Name = "View HelpD"
        TreeNode52.Text = "Find how to use the Movie SK. F1"
        TreeNode52.ToolTipText = "Find how to use the Movie SK. F1"
        TreeNode53.Name = "View Help"
        TreeNode53.Text = "View Help"
        TreeNode53.ToolTipText = "Find out how to use the Movie SK. F1"
        TreeNode54.Name = "About Movie SKD"
        TreeNode54.Text = "Find out things about Movie SK. Ctrl+A"
        TreeNode54.ToolTipText = "Find out things about Movie SK. Ctrl+A"
        TreeNode55.Name = "About Movie SK "
        TreeNode55.Text = "About Movie SK"
        TreeNode55.ToolTipText = "Find out things about Movie SK. Ctrl+A"
        TreeNode56.Name = "Help"
        TreeNode56.Text = "Help"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode51, TreeNode56})
        Me.TreeView1.Size = New System.Drawing.Size(501, 281)
        Me.TreeView1.TabIndex = 0
        '
        'Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ClientSize = New System.Drawing.Size(501, 281)
        Me.Controls.Add(Me.TreeView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Help"
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TreeView1 As TreeView
End Class
