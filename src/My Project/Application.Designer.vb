Namespace My

    ' The program's start: the template's Sub Main runs MyApplication, and Movie_SK is its main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Movie_SK_v2._0.Movie_SK
        End Sub
    End Class
End Namespace
