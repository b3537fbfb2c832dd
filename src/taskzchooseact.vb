Public Class taskzchooseact

    Public Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
