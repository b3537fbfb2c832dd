Public Class confrestzdrp
    Public AppNM As String
    Public apptp As String

    Private Sub confrestzdrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = apptp
        Label2.Text = AppNM
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        STRES.RS = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        STRES.RS = False
        Me.Close()
    End Sub
End Class
