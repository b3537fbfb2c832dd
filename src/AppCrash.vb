Public Class AppCrash

    Private Sub AppCrash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Me.Tag & " has stopped working"
        TextBox1.Text = Form1.unsignedAppCrashLog
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
