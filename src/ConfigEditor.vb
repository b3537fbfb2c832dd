Public Class ConfigEditor

    Private Sub ConfigEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each found As String In My.Computer.FileSystem.GetFiles("c:\cgui\inf")
            ListBox1.Items.Add(IO.Path.GetFileName(found))
        Next
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        TextBox1.Text = My.Computer.FileSystem.ReadAllText(IO.Path.Combine("c:\cgui\inf", ListBox1.SelectedItem))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedItem Is Nothing Then
            MsgBox("Choose a file to save.", MsgBoxStyle.Exclamation)
        Else
            My.Computer.FileSystem.WriteAllText(IO.Path.Combine("c:\cgui\inf", ListBox1.SelectedItem), TextBox1.Text, False)
        End If
    End Sub
End Class
