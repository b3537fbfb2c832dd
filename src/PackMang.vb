Public Class PackMang

    ''' <summary>
    ''' Downloads the package's .exe from the repository to the Desktop, where Form1's NoIdeaCLI looks for it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" OrElse TextBox2.Text = "" Then
            MsgBox("Type the repository address and the package name.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim saved = FileIO.SpecialDirectories.Desktop & "\" & TextBox2.Text & ".exe"
                My.Computer.FileSystem.CreateDirectory(FileIO.SpecialDirectories.Desktop)
                My.Computer.Network.DownloadFile(TextBox1.Text.TrimEnd("/"c) & "/" & TextBox2.Text & ".exe", saved)
                MsgBox(TextBox2.Text & " installed to " & saved, MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox("Can't install " & TextBox2.Text & ": " & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
End Class
