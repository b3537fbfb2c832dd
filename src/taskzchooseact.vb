Public Class taskzchooseact
    Private action As String = ""

    Private Sub taskzchooseact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Me.Tag
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        action = "End task"
    End Sub

    Public Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        action = "Switch to"
    End Sub

    ''' <summary>
    ''' Carries out the chosen action on every process named in Tag.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.Tag Is Nothing OrElse Me.Tag.ToString() = "" Then
            MsgBox("No process was given.", MsgBoxStyle.Exclamation)
        ElseIf action = "" Then
            MsgBox("Choose End task or Switch to first.", MsgBoxStyle.Exclamation)
        Else
            Dim found = Process.GetProcessesByName(Me.Tag)
            If found.Count = 0 Then
                MsgBox("No process named " & Me.Tag & " is running.", MsgBoxStyle.Exclamation)
            Else
                If action = "End task" Then
                    For Each running In found
                        running.Kill()
                    Next
                Else
                    AppActivate(found(0).Id)
                End If
                Me.Close()
            End If
        End If
    End Sub
End Class
