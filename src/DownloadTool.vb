Public Class DownloadTool

    ''' <summary>
    ''' Downloads the address in the box to the Desktop under the address's file name.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Type the address of a file to download.", MsgBoxStyle.Exclamation)
        Else
            Try
                ' The same path shape as Form1's NoIdeaCLI, which looks for noidea.exe there.
                Dim saved = FileIO.SpecialDirectories.Desktop & "\" & IO.Path.GetFileName(New Uri(TextBox1.Text).LocalPath)
                My.Computer.FileSystem.CreateDirectory(FileIO.SpecialDirectories.Desktop)
                My.Computer.Network.DownloadFile(TextBox1.Text, saved)
                MsgBox("Saved to " & saved, MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox("Can't download " & TextBox1.Text & ": " & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
End Class
