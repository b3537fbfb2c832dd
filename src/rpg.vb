Public Class rpg

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Type a program or command to run.", MsgBoxStyle.Exclamation)
        Else
            Try
                Process.Start(TextBox1.Text)
            Catch ex As Exception
                MsgBox("Can't run " & TextBox1.Text & ": " & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
End Class
