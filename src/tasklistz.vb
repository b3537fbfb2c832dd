Public Class tasklistz

    Private Sub tasklistz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.PerformClick()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ListView1.Items.Clear()
        For Each running In Process.GetProcesses().OrderBy(Function(p) p.ProcessName)
            ListView1.Items.Add(running.ProcessName).SubItems.Add(running.Id.ToString())
        Next
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        If ListView1.SelectedItems.Count > 0 Then
            Dim chooser As New taskzchooseact
            chooser.Tag = ListView1.SelectedItems(0).Text
            chooser.Show()
        End If
    End Sub
End Class
