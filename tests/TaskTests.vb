''' <summary>
''' Drives the program's task and launcher windows end to end, with each test inside Run so it gets
''' a fresh UI thread, working folder and PATH. Sleeper supplies real processes: copies of sleep
''' under a chosen name. Programs that the windows start are Scripts that log to started.txt, which
''' Started reads back. Answer catches modal messages, clicks the given button and returns what each
''' window said.
''' </summary>
Public Class TaskTests
    <Fact>
    Public Sub TaskManagerListsAProcessAndItsChosenActionEndsIt()
        Run(Sub()
                ' This copy of sleep runs under this name, so the task list shows it by that name
                ' and its Id can be checked against the row's second column.
                Dim target = Sleeper("cguitarget")
                Dim bar = Start()
                bar.TaskManagerToolStripMenuItem.PerformClick()
                Dim list = OpenForm(Of tasklistz)()
                Dim row = list.ListView1.Items.Cast(Of ListViewItem).Single(Function(item) item.Text = "cguitarget")
                Assert.Equal(target.Id.ToString(), row.SubItems(1).Text)
                row.Selected = True
                Raise(list.ListView1, "DoubleClick")
                Dim chooser = OpenForm(Of taskzchooseact)()
                Assert.Equal("cguitarget", chooser.Label1.Text)
                ' With no action chosen yet, Button1 only brings up this one message, which Answer
                ' dismisses with OK.
                Assert.Equal({"Choose End task or Switch to first."}, Answer(Sub() chooser.Button1.PerformClick(), "OK"))
                ' Clicking the picture chooses an action that, carried out by the next Button1
                ' click, must end the process within five seconds.
                Raise(chooser.PictureBox1, "Click")
                chooser.Button1.PerformClick()
                Assert.True(target.WaitForExit(5000))
                bar.ToolStripMenuItem9.PerformClick()
                Assert.NotEmpty(OpenForm(Of taskzlistv3)().ListView1.Items)
                bar.TaskzchooseactToolStripMenuItem.PerformClick()
                ' When the chooser is opened from the menu instead of from a list row, it has no
                ' process and says so.
                Assert.Equal({"No process was given."}, Answer(Sub() OpenForm(Of taskzchooseact)().Button1.PerformClick(), "OK"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DockButtonsSwitchToTheirProcessOrSaySoWhenItHasEnded()
        Run(Sub()
                Dim noidea = Sleeper("noidea")
                Dim opensm = Sleeper("opensm")
                Dim bar = Start()
                ' The handler is invoked through reflection, so its check runs once at this point
                ' instead of on the timer's schedule.
                Tick(bar, "procCheck_Tick")
                ' An empty list means the button showed no message; the checks below show it
                ' neither ended the process nor opened the chooser.
                Assert.Empty(Answer(Sub() bar.dock_ncli.PerformClick(), "OK"))
                Assert.False(noidea.HasExited)
                Assert.Null(OpenForm(Of taskzchooseact)())
                opensm.Kill()
                opensm.WaitForExit()
                ' Once opensm has exited, its tray button reports by name that it is not running.
                Assert.Equal({"No process named opensm is running."}, Answer(Sub() bar.openSM_tray.PerformClick(), "OK"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ActivateProcessSwitchesToARunningNameAndAsksForAnEmptyOne()
        Run(Sub()
                Dim noidea = Sleeper("noidea")
                Start().ActivateProcessToolStripMenuItem.PerformClick()
                Dim activate = OpenForm(Of ActivateProcess)()
                ' An empty box gives this one message.
                Assert.Equal({"Type the name of a process."}, Answer(Sub() activate.Button1.PerformClick(), "OK"))
                activate.TextBox1.Text = "noidea"
                ' A running name opens no window, and the process still runs afterward.
                Assert.Empty(Answer(Sub() activate.Button1.PerformClick(), "OK"))
                Assert.False(noidea.HasExited)
            End Sub)
    End Sub

    <Fact>
    Public Sub RunProgramStartsAProgramOrSaysWhyItCannot()
        Run(Sub()
                Script("writer")
                Start().RunProgramToolStripMenuItem.PerformClick()
                Dim runner = OpenForm(Of rpg)()
                runner.TextBox1.Text = "writer"
                runner.Button1.PerformClick()
                ' The script logs its basename, a space and then its arguments, so a run with no
                ' arguments yields the trailing space.
                Assert.Equal({"writer "}, Started(1))
                runner.TextBox1.Text = "no-such-program"
                ' Only the message's start is checked.
                Assert.StartsWith("Can't run no-such-program: ", Answer(Sub() runner.Button1.PerformClick(), "OK").Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub PowerButtonsRunShutdown()
        Run(Sub()
                Script("shutdown")
                Start().PowerToolStripMenuItem.PerformClick()
                Dim power = OpenForm(Of powerz)()
                power.Button1.PerformClick()
                power.Button2.PerformClick()
                power.Button3.PerformClick()
                ' The lines are sorted before comparing because three separate processes append to
                ' started.txt and their lines may land in any order.
                Assert.Equal({"shutdown /l", "shutdown /r /t 0", "shutdown /s /t 0"}, Started(3).OrderBy(Function(line) line))
            End Sub)
    End Sub

    <Fact>
    Public Sub LaunchersStartTheirProgramsFromThePath()
        Run(Sub()
                Dim names = {"control", "ms-settings:", "cmd", "chrome", "iexplore", "opensm"}
                For Each name In names
                    Script(name)
                Next
                Dim bar = Start()
                For Each item In {bar.ControlPanelToolStripMenuItem, bar.MetroSettingsmssettingsToolStripMenuItem, bar.CmdToolStripMenuItem, bar.ChromeToolStripMenuItem, bar.InternetExplorerToolStripMenuItem, bar.OpenSMToolStripMenuItem}
                    item.PerformClick()
                Next
                ' Each line is trimmed because scripts run without arguments log a trailing space,
                ' and the lists are sorted because the launches may finish in any order.
                Assert.Equal(names.OrderBy(Function(n) n), Started(names.Length).Select(Function(line) line.Trim()).OrderBy(Function(n) n))
                ' No firefox script is written, and this launcher answers with this message.
                Assert.Equal({"Can't start Firefox. Perhaps its not installed?"}, Answer(Sub() bar.FirefoxToolStripMenuItem.PerformClick(), "OK"))
            End Sub)
        ' A second Run starts from a fresh folder, so started.txt begins empty and the first
        ' part's processes are gone.
        Run(Sub()
                Script("opensm")
                Sleeper("opensm")
                Dim said = Answer(Sub() Start().OpenSMToolStripMenuItem.PerformClick(), "OK")
                Assert.Equal({"OpenSM is already running. Please use task manager if it has crashed."}, said)
                ' Started polls for five seconds, so an empty result shows the menu item did not
                ' start the script again.
                Assert.Empty(Started(1))
            End Sub)
    End Sub
End Class
