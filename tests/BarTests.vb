Public Class BarTests
    <Fact>
    Public Sub StartDocksTheBarMakesItsFoldersAndKeepsDefaultsOnABadOptionsFile()
        Run(Sub()
                IO.Directory.CreateDirectory("c:\cgui\inf")
                IO.File.WriteAllText("c:\cgui\inf\f1ops.dll", "not a number")
                Dim bar = Start()
                Dim bounds = Screen.PrimaryScreen.Bounds
                Assert.True(IO.Directory.Exists("c:\cgui\aps") And IO.Directory.Exists("c:\cgui\autostart\"))
                Assert.Equal(New Rectangle(0, bounds.Height - 25, bounds.Width, 25), bar.Bounds)
                Assert.Equal(bounds.Width & "x" & bounds.Height, bar.curscrnres.Text)
                Assert.NotNull(OpenForm(Of rtimer)())
                Assert.Equal(1.0, bar.appopacit)
                Assert.StartsWith("An error occurred whilst loading f1ops.dll.", bar.unsignedAppCrashLog)
                Assert.False(bar.InternetExplorerToolStripMenuItem.Available Or bar.CoreNetToolStripMenuItem.Available)
                Assert.True(bar.disableIE)
                Assert.Null(OpenForm(Of vboxwarning)())
                Assert.Contains("[F1] init done.", IO.File.ReadAllText("F1.txt"))
            End Sub)
    End Sub

    <Fact>
    Public Sub StartWarnsOfAVirtualMachineUnlessTheCheckIsDisabled()
        Run(Sub()
                Model("Virtual Machine")
                Dim bar = Start()
                Assert.Equal("Virtual Machine Warning | Hyper-V", OpenForm(Of vboxwarning)().Text)
                Assert.True(bar.isVM)
            End Sub)
        Run(Sub()
                Model("Virtual Machine")
                IO.File.WriteAllText("c:\cgui\disVM.cgui", "")
                Dim bar = Start()
                Assert.Null(OpenForm(Of vboxwarning)())
                Assert.False(bar.isVM)
            End Sub)
    End Sub

    <Fact>
    Public Sub VirtualMachineToolNamesVMwareWorkstationEvenWhenStartChecksAreDisabled()
        Run(Sub()
                Model("VMware7,1")
                IO.File.WriteAllText("c:\cgui\disVM.cgui", "")
                Dim bar = Start()
                bar.ToolStripMenuItem3.PerformClick()
                Assert.Equal("Virtual Machine Warning | VMware Workstation Virtual Machine", OpenForm(Of vboxwarning)().Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClockNetworkAndRamTicksFillTheirLabels()
        Run(Sub()
                Dim bar = Start()
                Tick(bar, "crtimer_Tick")
                Assert.StartsWith(CStr(Date.Today) & " ", bar.crtm.Text)
                Tick(bar, "freerambar_Tick")
                Dim total = CInt(CInt(CInt(Global.CoreGUI.My.MyProject.Computer.Info.TotalPhysicalMemory / 1024) / 1024) / 1024)
                Assert.Matches("^\d+GB / " & total & "GB RAM in use$", bar.curmemusage.Text)
                Assert.Equal(total, bar.curramusage.Maximum)
                Assert.Null(OpenForm(Of rtimer)())
                bar.curnet.Text = ""
                Tick(bar, "netchecker_Tick")
                If Not Global.CoreGUI.My.MyProject.Computer.Network.IsAvailable Then
                    Assert.Equal("Not Connected", bar.curnet.Text)
                ElseIf bar.curnet.Text = "" Then
                    ' No name service here: the ping throws and only the log tells.
                    Assert.Contains("[ERROR] Crash @", IO.File.ReadAllText("F1.txt"))
                Else
                    Assert.Contains(bar.curnet.Text, {"Internet", "Connected, No Internet"})
                End If
            End Sub)
    End Sub

    <Fact>
    Public Sub DockButtonShowsWhileANoideaProcessRuns()
        Run(Sub()
                Dim bar = Start()
                Dim noidea = Sleeper("noidea")
                Tick(bar, "procCheck_Tick")
                Assert.True(bar.dock_ncli.Available)
                Assert.False(bar.openSM_tray.Available)
                noidea.Kill()
                noidea.WaitForExit()
                Tick(bar, "procCheck_Tick")
                Assert.False(bar.dock_ncli.Available)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResolutionCheckerDocksTheBarAgainWhenTheScreenChanges()
        Run(Sub()
                Dim bar = Start()
                bar.curscreenres = "640x480"
                bar.Bounds = New Rectangle(0, 0, 640, 25)
                Tick(bar, "resChecker_Tick")
                Dim bounds = Screen.PrimaryScreen.Bounds
                Assert.Equal(New Rectangle(0, bounds.Height - 25, bounds.Width, 25), bar.Bounds)
                Assert.Equal(bounds.Width & "x" & bounds.Height, bar.curscreenres)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAndRestartAnsweredNoKeepTheBarRunning()
        Run(Sub()
                Dim bar = Start()
                Dim said = Answer(Sub() bar.ExitToolStripMenuItem.PerformClick(), "Yes", "No")
                Assert.Equal({"Exit CoreGUI Core-GUI", "Are you sure you want to close CoreGUI?"}, said)
                Assert.Equal({"Reload CoreGUI Core-GUI"}, Answer(Sub() bar.ToolStripMenuItem5.PerformClick(), "No"))
                Assert.False(bar.IsDisposed)
                Assert.True(bar.Visible)
                Assert.Null(OpenForm(Of STRES)())
            End Sub)
    End Sub

    <Fact>
    Public Sub AceyAnsweredYesWritesTrue()
        Run(Sub()
                Dim bar = Start()
                Answer(Sub() bar.AceyToolStripMenuItem.PerformClick(), "Yes")
                Assert.Equal("true", IO.File.ReadAllText("c:\cgui\acey.dll"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DevBuildRTimerAndTaskbarItemsOpenTheirWindows()
        Run(Sub()
                Dim bar = Start()
                Tick(bar, "freerambar_Tick")
                bar.DevBuildToolStripMenuItem.PerformClick()
                Assert.Equal("CoreGUI4Linux v1.2.2 dev is a development build.", OpenForm(Of DevBuild)().Label1.Text)
                bar.RtimerToolStripMenuItem.PerformClick()
                Assert.True(OpenForm(Of rtimer)().Visible)
                bar.F1ToolStripMenuItem.PerformClick()
                Assert.True(bar.Visible)
            End Sub)
    End Sub
End Class
