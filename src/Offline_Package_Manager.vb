Public Class Offline_Package_Manager

    Private Sub Offline_Package_Manager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each found As String In My.Computer.FileSystem.GetFiles("c:\cgui\aps")
            ListBox1.Items.Add(IO.Path.GetFileName(found))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedItem Is Nothing Then
            MsgBox("Choose a package to remove.", MsgBoxStyle.Exclamation)
        ElseIf MsgBox("Remove " & ListBox1.SelectedItem & "?", vbYesNo, Me.Text) = vbYes Then
            My.Computer.FileSystem.DeleteFile(IO.Path.Combine("c:\cgui\aps", ListBox1.SelectedItem))
            ListBox1.Items.Remove(ListBox1.SelectedItem)
        End If
    End Sub
End Class
