' Runs each test as the program runs: Form1 made through My.Forms, as the start makes it, on a UI
' thread of its own (so every default instance is new) in a fresh temporary working folder.
Public Module UI
    Private ReadOnly SystemPath As String = Environment.GetEnvironmentVariable("PATH")
    Private ReadOnly Sleepers As New List(Of Process)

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
                    For Each running In Sleepers.Where(Function(p) Not p.HasExited)
                        running.Kill()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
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
        Sleepers.Add(Sleeper)
    End Function

    ' Puts a script of that name first on PATH; run, it adds "name arguments" to started.txt.
    Public Sub Script(name As String)
        Dim file = IO.Path.Combine(IO.Directory.CreateDirectory("bin").FullName, name)
        IO.File.WriteAllText(file, "#!/bin/sh" & vbLf & "echo ""$(basename ""$0"") $*"" >> '" & IO.Path.GetFullPath("started.txt") & "'" & vbLf)
        Process.Start("chmod", "+x """ & file & """").WaitForExit()
    End Sub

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
