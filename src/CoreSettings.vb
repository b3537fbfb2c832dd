Public Class CoreSettings

    Private Sub CoreSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
        If My.Computer.Network.IsAvailable Then
            Label3.Text = "Network available"
        Else
            Label3.Text = "No network available"
        End If
        Label3.Text &= Environment.NewLine & "Computer name: " & My.Computer.Name
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form1 Load reads this value into appopacit at the next start.
        My.Computer.FileSystem.WriteAllText("c:\cgui\inf\f1ops.dll", NumericUpDown1.Value.ToString(), False)
    End Sub
End Class
