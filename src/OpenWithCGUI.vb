Public Class OpenWithCGUI

    Private Sub OpenWithCGUI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each found As String In My.Computer.FileSystem.GetFiles("c:\cgui\aps")
            ListBox1.Items.Add(IO.Path.GetFileName(found))
        Next
    End Sub

    ''' <summary>
    ''' Starts the chosen app of c:\cgui\aps with the file, quoted, as its argument.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not My.Computer.FileSystem.FileExists(TextBox1.Text) Then
            MsgBox("The file " & TextBox1.Text & " does not exist.", MsgBoxStyle.Exclamation)
        ElseIf ListBox1.SelectedItem Is Nothing Then
            MsgBox("Choose an app to open the file with.", MsgBoxStyle.Exclamation)
        Else
            Try
                Process.Start(IO.Path.GetFullPath(IO.Path.Combine("c:\cgui\aps", ListBox1.SelectedItem)), """" & TextBox1.Text & """")
            Catch ex As Exception
                MsgBox("Can't start " & ListBox1.SelectedItem & ": " & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
End Class
