Public Class ActivateProcess

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Type the name of a process.", MsgBoxStyle.Exclamation)
        Else
            ' The same sequence as Form1's dock buttons.
            Dim runme As New taskzchooseact
            runme.Tag = TextBox1.Text
            runme.Show()
            runme.PictureBox4_Click(e, Nothing)
            runme.Button1.PerformClick()
        End If
    End Sub
End Class
