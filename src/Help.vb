''' <summary>
''' Wires node selection in TreeView1 to a handler whose empty body changes no state.
''' </summary>
Public Class Help
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect

    End Sub
End Class
