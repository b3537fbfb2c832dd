' Runs each test as the program runs: Form1 made through My.Forms, as the start makes it, on a UI
' thread of its own (so every default instance is new) in a fresh temporary working folder.
Public Module UI
    Private ReadOnly SystemPath As String = Environment.GetEnvironmentVariable("PATH")
    Private ReadOnly Children As New List(Of Process)

    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
                    Environment.SetEnvironmentVariable("WMI_PRODUCT_NAME_FILE", IO.Path.GetFullPath("model.txt"))
                    Environment.SetEnvironmentVariable("PATH", IO.Path.GetFullPath("bin") & IO.Path.PathSeparator & SystemPath)
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each w In Application.OpenForms.Cast(Of Form).ToArray()
                        w.Close()
                    Next
                    For Each running In Children.Where(Function(p) Not p.HasExited)
                        running.Kill()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(60000) Then Throw New TimeoutException("A window was left waiting for an answer.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Public Function Start() As Form1
        Start = Global.CoreGUI.My.MyProject.Forms.Form1
        Start.Show()
    End Function

    Public Sub Tick(bar As Form1, handler As String)
        GetType(Form1).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {bar, EventArgs.Empty})
    End Sub

    ' Raises a control's event as a user's action would, e.g. Raise(list, "DoubleClick").
    Public Sub Raise(control As Control, eventName As String)
        GetType(Control).GetMethod("On" & eventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ' Runs action and answers each modal window that opens meanwhile with the next button text;
    ' returns what each window said: a MsgBox's message, else its labels' text.
    Public Function Answer(action As Action, ParamArray buttons() As String) As List(Of String)
        Dim said As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim w = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                If w Is Nothing OrElse said.Count = buttons.Length Then Return
                Dim message = w.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                said.Add(If(message IsNot Nothing, message.GetValue(w), String.Join(" ", w.Controls.OfType(Of Label).Select(Function(l) l.Text))))
                w.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = buttons(said.Count - 1)).PerformClick()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return said
    End Function

    ' Starts a copy of sleep under that name; the test's end kills it.
    Public Function Sleeper(name As String) As Process
        IO.File.Copy("/bin/sleep", name)
        Sleeper = Process.Start(IO.Path.GetFullPath(name), "30")
        Children.Add(Sleeper)
    End Function

    ' Writes a script of that name in the folder (by default "bin", first on PATH); run, it adds
    ' "name arguments" to started.txt.
    Public Sub Script(name As String, Optional folder As String = "bin")
        Dim file = IO.Path.Combine(IO.Directory.CreateDirectory(folder).FullName, name)
        IO.File.WriteAllText(file, "#!/bin/sh" & vbLf & "echo ""$(basename ""$0"") $*"" >> '" & IO.Path.GetFullPath("started.txt") & "'" & vbLf)
        Executable(file)
    End Sub

    ' Mono starts a program with the backslashes of its path turned into slashes: links that path to
    ' the literal one, as both are one path on Windows.
    Public Sub Link(path As String)
        Dim literal = IO.Path.GetFullPath(path)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(literal.Replace("\", "/")))
        Process.Start("ln", "-s """ & literal & """ """ & literal.Replace("\", "/") & """").WaitForExit()
    End Sub

    Public Sub Executable(file As String)
        Process.Start("chmod", "+x """ & file & """").WaitForExit()
    End Sub

    ' Serves the folder "served" on 127.0.0.1 until the test ends; returns its address.
    Public Function Serve() As String
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Children.Add(Process.Start(New ProcessStartInfo("python3", "-m http.server " & port & " --bind 127.0.0.1 --directory served") With {.UseShellExecute = False, .RedirectStandardError = True}))
        For i = 1 To 50
            Try
                Using New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Return "http://127.0.0.1:" & port
    End Function

    ' The lines of started.txt, once it has that many or after five seconds.
    Public Function Started(count As Integer) As String()
        Started = {}
        For i = 1 To 50
            If IO.File.Exists("started.txt") Then Started = IO.File.ReadAllLines("started.txt")
            If Started.Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
    End Function

    Public Sub Model(name As String)
        IO.File.WriteAllText("model.txt", name)
    End Sub
End Module
