Public Class EvtVwr

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The logs that Form1 writes in the working folder.
        If My.Computer.FileSystem.FileExists(ListBox1.SelectedItem) Then
            TextBox1.Text = My.Computer.FileSystem.ReadAllText(ListBox1.SelectedItem)
        Else
            TextBox1.Text = ListBox1.SelectedItem & " is missing."
        End If
    End Sub
End Class
