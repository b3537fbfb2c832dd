Public Class powerz

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Shutdown("/s /t 0")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Shutdown("/r /t 0")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Shutdown("/l")
    End Sub

    ''' <summary>
    ''' Runs Windows' shutdown program with the given arguments.
    ''' </summary>
    Private Sub Shutdown(ByVal arguments As String)
        Try
            Process.Start("shutdown", arguments)
        Catch ex As Exception
            MsgBox("Can't run shutdown: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
