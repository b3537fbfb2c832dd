' Drives a full-width, 25-pixel bar pinned to the bottom of the primary screen, whose menus open
' the program's other windows and start external tools. Loading takes one of two paths. When the
' executable is itself the system logon UI file, it writes the c:\cgui\acey.dll marker, starts
' c:\cgui\logonui.exe unless a CoreGUI process exists, stops the bar's timers and hides. Otherwise
' it lays out the bar, reads its opacity from c:\cgui\inf\f1ops.dll, probes the network, starts
' the autostart wallpaper program and checks for a virtual machine. Timer handlers then keep the
' clock, network label, RAM bar, dock icons and screen layout current, while progress and errors
' are appended to F1.txt and the Terminalis log.
Imports System.Runtime.InteropServices
Imports System.Net
Imports System.Environment
Imports System.Management
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
    ''' <summary>
    ''' Of these two, only appver is read here: unsignedCrash searches it for "dev unsigned", so
    ''' with the value "v1.2.2 dev" the crash window never opens.
    ''' </summary>
    Public appname = "CoreGUI4Linux"
    Public appver = "v1.2.2 dev"
    ''' <summary>
    ''' When True, the normal load path also shows the DevBuild window.
    ''' </summary>
    Public isdevbuild = False
    ''' <summary>
    ''' Set during load from the presence of iexplore.exe, and read by the package manager menu to
    ''' refuse the PackMang fallback.
    ''' </summary>
    Public disableIE As Boolean = False
    ''' <summary>
    ''' Opacity for the bar, from 0 to 1. It stays at 1 when f1ops.dll can't be read or converted.
    ''' </summary>
    Public appopacit As Double = 1
    Public curres As String = ""
    ''' <summary>
    ''' Last seen primary screen size as "WIDTHxHEIGHT" text, such as "1920x1080". resChecker
    ''' compares the live size against it to spot a resolution change.
    ''' </summary>
    Public curscreenres As String
    Declare Function ShowWindow Lib "user32" (ByVal hWnd As Integer, ByVal nCmdShow As Integer) As Integer
    ''' <summary>
    ''' Opens a non-modal AppCrash window tagged with UnsignedAppCrashTag, but only when appver
    ''' contains "dev unsigned"; in any other build the call does nothing. Callers also store their
    ''' error text in unsignedAppCrashLog.
    ''' </summary>
    Sub unsignedCrash()
        If appver.ToString().Contains("dev unsigned") Then

            Dim dialog As AppCrash
            dialog = New AppCrash
            dialog.Tag = UnsignedAppCrashTag

            dialog.Show()
        Else

        End If
    End Sub
    Public UnsignedAppCrashTag As String = "F1 runtime Application"
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    ''' <summary>
    ''' Only ever set to True, by the load-time model check, when the WMI model matches one of the
    ''' VM patterns.
    ''' </summary>
    Public isVM As Boolean = False
    ''' <summary>
    ''' Both paths first log and make sure c:\cgui\inf exists, and only then does the logon-UI test
    ''' pick a branch. resChecker is started at the very end of the normal path, after curscreenres
    ''' has been filled, so its first comparison has a value to compare against.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' F1.txt is a relative path, so it is created in the process's current directory. Each
        ' call appends one line, and TimeOfDay renders as the time only.
        My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] F1 init....", True)

        My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Verifying directories...", True)


        ' This folder holds f1ops.dll, which the normal path reads further down.
        If My.Computer.FileSystem.DirectoryExists("c:\cgui\inf") Then
            Terminalis.TextBox1.AppendText(Environment.NewLine & "[" & TimeOfDay & "][F1] INF found...")
        Else
            Terminalis.TextBox1.AppendText(Environment.NewLine & "[" & TimeOfDay & "][F1] INF not found. creating now...")
            Try
                Terminalis.TextBox1.AppendText(Environment.NewLine & "[" & TimeOfDay & "][F1] CD...")
                My.Computer.FileSystem.CreateDirectory("c:\cgui\inf")
                Terminalis.TextBox1.AppendText(Environment.NewLine & "[" & TimeOfDay & "][F1] Created success!")
            Catch ex As Exception
                ' Load carries on after the failure; the later f1ops.dll read then fails too and
                ' reports its own error.
                Terminalis.TextBox1.AppendText(Environment.NewLine & "[" & TimeOfDay & "][F1] failed. " & ex.Message)
                unsignedCrash()
                unsignedAppCrashLog = ex.Message

            End Try
        End If

        My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] checking for LUI...", True)
        ' Lowercasing lets the path match however Windows cased it, so this branch runs only when
        ' this executable is the system logon UI file.
        If Application.ExecutablePath.ToLower() = "c:\windows\system32\logonui.exe" Then
            ' Near-zero opacity keeps the bar from flashing on the logon screen before Me.Hide
            ' runs below.
            Opacity = 0.01

            Try
                ' Writes the same "true" marker as the Acey menu item. Any failure is ignored so
                ' the logon path never stops here.
                My.Computer.FileSystem.WriteAllText("c:\cgui\acey.dll", "true", False)
            Catch ex As Exception
            End Try

            Dim cgui() As Process
            ' The name is matched without ".exe". An existing CoreGUI process means the logon
            ' helper is not started a second time.
            cgui = Process.GetProcessesByName("CoreGUI")
            If cgui.Count > 0 Then
                'do nothing
            Else
                Try
                    Process.Start("c:\cgui\logonui.exe")
                Catch ex As Exception
                    unsignedCrash()
                    unsignedAppCrashLog = ex.Message
                End Try
            End If
            ' While hidden, the clock, network, RAM, process and resolution timers are stopped so
            ' none of their work runs. LuiHandler then calls Hide once more after its tick count
            ' is reached.
            Me.Hide()
            crtimer.Stop()
            netchecker.Stop()
            procCheck.Stop()
            freerambar.Stop()
            resChecker.Stop()
            LuiHandler.Start()


        Else
            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] No LUI, waiting for RTIMER...", True)


            ' rtimer stays on screen until the first freerambar tick closes it.
            rtimer.Show()

            Debug.WriteLine("[" & My.Application.Info.AssemblyName & "] [F1] ")


            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Updating Location...", True)
            ' Places the bar on the bottom edge and stretches the ToolStrip to match. On a
            ' 1920x1080 screen this gives location (0, 1055) and size 1920x25.
            Location = New System.Drawing.Point(0, My.Computer.Screen.Bounds.Height - 25)
            Size = New System.Drawing.Size(My.Computer.Screen.Bounds.Width, 25)
            ToolStrip1.Size = Me.Size
            Me.TopMost = True


            Me.BringToFront()
            crtimer.Start()
            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Getting screen info...", True)
            ' curscrnres shows the size to the user, while curscreenres keeps the same text for
            ' resChecker's comparison.
            curscrnres.Text = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
            curscreenres = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height

            '''''''''''''''''F1LoadOps'''''''''''''
            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Check F1OPS", True)
            Try
                ' The text read from the file is converted implicitly to Double, so a file
                ' containing "0.85" gives 85% opacity. Empty or non-numeric text throws a
                ' conversion error, which lands in the Catch and leaves Opacity unchanged.
                appopacit = My.Computer.FileSystem.ReadAllText("c:\cgui\inf\f1ops.dll")
                Opacity = appopacit
            Catch ex As Exception
                My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] F1OPS FAILED!", True)

                Terminalis.TextBox1.AppendText(Environment.NewLine & "[" & TimeOfDay & "][F1] Failed! " & ex.Message)
                unsignedAppCrashLog = "An error occurred whilst loading f1ops.dll." & Environment.NewLine & "Please check your CoreGUI Settings configuration is correct. Some values have been reset to default."
                unsignedCrash()
            End Try
            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] IE CHECK", True)

            Dim directorypath As String = "C:\Program Files\Internet Explorer"
            ' A missing iexplore.exe hides both IE-dependent menu items and sets disableIE, which
            ' later blocks the PackMang fallback in the package manager menu.
            If (My.Computer.FileSystem.FileExists(directorypath & "\iexplore.exe")) Then
                disableIE = False
            Else
                disableIE = True
                CoreNetToolStripMenuItem.Visible = False
                InternetExplorerToolStripMenuItem.Visible = False
            End If

            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] devbuild check..", True)

            If isdevbuild = True Then
                DevBuild.Show()

            End If

            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] embedded NetTest running...", True)

            Try
                ' Runs the same three-state probe as netchecker_Tick, so the label is filled
                ' before the first timer tick. With no network up it shows "Not Connected", a ping
                ' reply gives "Internet", and a failed ping gives "Connected, No Internet". If
                ' Ping throws, the error is logged and the label keeps its previous text.
                If My.Computer.Network.IsAvailable Then

                    If My.Computer.Network.Ping("www.google.com") Then
                        curnet.Text = "Internet"
                        curnet.Image = My.Resources.GoodNetworkConnection
                    Else
                        curnet.Text = "Connected, No Internet"
                        curnet.Image = My.Resources.LocalNetworkConnection
                    End If

                Else
                    curnet.Text = "Not Connected"
                    curnet.Image = My.Resources.NoNetworkAdapter
                End If
            Catch ex As Exception
                My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] [ERROR] Crash @ " & ex.Message, True)

            End Try

            '''''apps'''

            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] APS CHECK.", True)
            ' Creates c:\cgui\aps when it is missing; a failure to create it is silently ignored.
            If My.Computer.FileSystem.DirectoryExists("c:\cgui\aps") Then

            Else
                Try
                    My.Computer.FileSystem.CreateDirectory("c:\cgui\aps")
                Catch ex As Exception

                End Try
            End If
            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] init done.", True)
            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] preparing autostart apps...", True)
            If My.Computer.FileSystem.DirectoryExists("c:\cgui\autostart\") Then
                My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Autostart loading...", True)

                ' Every file in the folder is visited, but only the exact path
                ' c:\cgui\autostart\cguiwp32.exe is ever started, and only when no cguiwp32
                ' process is already running. Any other file is just logged.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
    "c:\cgui\autostart\")
                    My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Autostart detection...", True)

                    ' The Try sits inside the loop, so an exception for one file still lets the
                    ' remaining files be processed.
                    Try
                        If foundFile = "c:\cgui\autostart\cguiwp32.exe" Then
                            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] CGUIWP32 detection...", True)

                            Dim proc1 = Process.GetProcessesByName("cguiwp32")
                            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Detect if running...", True)

                            If proc1.Count > 0 Then
                                My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Already up, DNS", True)

                                'do nothing ^_^
                            Else
                                My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Not present, starting.", True)

                                Process.Start(foundFile)
                            End If
                        Else
                            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] not cguiwp32", True)

                        End If
                    Catch ex As Exception
                        My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] [ERROR] Crash @ " & ex.Message, True)

                        unsignedCrash()
                        unsignedAppCrashLog = ex.Message

                    End Try
                Next
                My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Create autostart dir...", True)
            Else
                Try
                    ' A missing folder is only created here. Nothing is started until a later load
                    ' finds files in it.
                    My.Computer.FileSystem.CreateDirectory("c:\cgui\autostart\")
                    My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] done!", True)
                Catch ex As Exception
                    My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] [ERROR] Crash @ " & ex.Message, True)

                    unsignedCrash()
                    unsignedAppCrashLog = ex.Message
                End Try

            End If
            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] VM Check...", True)

            ' If the file c:\cgui\disVM.cgui exists, the VM check is skipped entirely and isVM
            ' stays False.
            Try
                'check VM
                If My.Computer.FileSystem.FileExists("c:\cgui\disVM.cgui") Then
                    'VM checks are disabled.

                Else
                    My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Creating CS object...", True)

                    Dim model As String
                    My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] polling WMI", True)

                    SettingsStarter.setlog.AppendText(Environment.NewLine & "[>] Checking W32CS...")
                    Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(
                    "SELECT * FROM Win32_ComputerSystem")
                    My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] Almost there...", True)

                    ' With several WMI rows, model keeps the last one. With no rows it stays
                    ' Nothing, and the Contains call below then throws into the Catch that logs
                    ' the error.
                    For Each queryObj As ManagementObject In searcher.[Get]()
                        model = queryObj("model").ToString()
                    Next
                    My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] checking model...", True)

                    ' Patterns are tested from most to least specific. "VMware7,1" must come
                    ' before plain "VMware" so that a Workstation model such as "VMware7,1" gets "
                    ' | VMware Workstation Virtual Machine" added to the warning title rather than
                    ' the generic VMware label.
                    If model.Contains("Virtual Machine") Then
                        Dim vbox As New vboxwarning
                        vbox.Text = vbox.Text & " | Hyper-V"
                        vbox.TopMost = True
                        vbox.Show()
                        isVM = True
                    Else
                        If model.Contains("VMware7,1") Then
                            Dim vbox As New vboxwarning
                            vbox.Text = vbox.Text & " | VMware Workstation Virtual Machine"
                            vbox.TopMost = True
                            vbox.Show()
                            isVM = True
                        Else
                            If model.Contains("VMware") Then
                                Dim vbox As New vboxwarning
                                vbox.Text = vbox.Text & " | VMware Virtual Machine"
                                vbox.TopMost = True
                                vbox.Show()
                                isVM = True
                            Else
                                'normal
                            End If
                        End If
                    End If

                End If

            Catch ex As Exception
                My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] [ERROR] Crash @ " & ex.Message, True)

            End Try
            Terminalis.TextBox1.AppendText(Environment.NewLine & "[" & TimeOfDay & "][F1] Starting ResChecker...")

            ' Started only on this path, so the logon branch never runs the resolution check.
            resChecker.Start()

        End If

    End Sub

    ''' <summary>
    ''' Exit needs two confirmations. The modal confrestzdrp dialog runs while STRES is open, and
    ''' afterwards STRES.RS is read rather than the dialog's return value. Only when RS is True does
    ''' a Yes/No/Cancel box appear, and only Yes exits; STRES is closed on every path.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        STRES.Show()

        Dim dialog As confrestzdrp
        dialog = New confrestzdrp

        dialog.AppNM = Me.Text
        dialog.apptp = "Exit CoreGUI"
        dialog.ShowDialog()

        If STRES.RS = False Then
            'not confirmed, keep running
        Else

            If STRES.RS = True Then

                Dim answer As Integer
                answer = MsgBox("Are you sure you want to close CoreGUI?", vbYesNoCancel)
                If answer = vbYes Then
                    Application.Exit()
                Else
                End If
            Else
            End If

        End If
        STRES.Close()

    End Sub

    Private Sub ControlPanelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControlPanelToolStripMenuItem.Click
        Try
            ' The shell resolves "control" here and the "ms-settings:" URI below. Failures are
            ' swallowed so the bar keeps running.
            Process.Start("control")

        Catch ex As Exception
        End Try

    End Sub

    Private Sub MetroSettingsmssettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MetroSettingsmssettingsToolStripMenuItem.Click
        Try
            Process.Start("ms-settings:")

        Catch ex As Exception
        End Try
    End Sub

    Private Sub crtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crtimer.Tick

        ' Date.Today has a zero time part and TimeOfDay carries no real date part, so as text they
        ' give only the date and only the time, joined by a space.
        crtm.Text = Date.Today & " " & TimeOfDay
    End Sub

    ''' <summary>
    ''' Looks for noidea.exe first on the desktop, then in c:\core2coregui. Only when neither file
    ''' exists does it fall back to PackMang, which needs Internet Explorer, so with disableIE set
    ''' that fallback becomes an error message.
    ''' </summary>
    Private Sub NoIdeaCLIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoIdeaCLIToolStripMenuItem.Click
        If My.Computer.FileSystem.FileExists(SpecialDirectories.Desktop & "\" & "noidea.exe") Then
            Try
                Process.Start(SpecialDirectories.Desktop & "\" & "noidea.exe")
            Catch ex As Exception
                unsignedCrash()
                unsignedAppCrashLog = ex.Message
            End Try



        Else
            If My.Computer.FileSystem.FileExists("c:\core2coregui\noidea.exe") Then
                Try
                    Process.Start("c:\core2coregui\noidea.exe")
                Catch ex As Exception
                    unsignedCrash()
                    unsignedAppCrashLog = ex.Message
                End Try
            Else
                If disableIE = True Then
                    MsgBox("Core versions do not have Internet Explorer installed so Package Manager cannot be loaded. Please use the download tool.", MsgBoxStyle.Critical)
                Else


                    PackMang.Show()
                    PackMang.BringToFront()

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes the desktop copy of noidea.exe, ignoring any failure such as the file being absent,
    ''' then shows the default PackMang window.
    ''' </summary>
    Private Sub ReinstallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            My.Computer.FileSystem.DeleteFile(SpecialDirectories.Desktop & "\" & "noidea.exe")
        Catch ex As Exception

        End Try
        PackMang.Show()


    End Sub

    Private Sub PackageInstToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PackageInstToolStripMenuItem.Click
        PackageInst.Show()
    End Sub

    Private Sub FirefoxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirefoxToolStripMenuItem.Click
        Try
            ' A bare program name is resolved by the shell. If the browser isn't installed or
            ' registered, Process.Start throws and the message box appears instead.
            Process.Start("firefox")
        Catch ex As Exception
            MsgBox("Can't start Firefox. Perhaps its not installed?")
        End Try
    End Sub

    Private Sub ChromeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChromeToolStripMenuItem.Click
        Try
            Process.Start("chrome")
        Catch ex As Exception
            MsgBox("Can't start Chrome. Perhaps its not installed?")
        End Try
    End Sub

    Private Sub InternetExplorerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetExplorerToolStripMenuItem.Click
        Try
            Process.Start("iexplore")
        Catch ex As Exception
            MsgBox("Can't start Internet Explorer. Perhaps its not installed?")
        End Try
    End Sub

    Private Sub CoreGUISettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoreGUISettingsToolStripMenuItem.Click
        ' New CoreSettings gives a separate window on each click. Handlers that call Show on the
        ' class name, such as CoreSettingsToolStripMenuItem_Click, reuse the single default
        ' instance instead.
        Dim guiconfdlg As New CoreSettings
        guiconfdlg.Show()
    End Sub

    Private Sub F1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F1ToolStripMenuItem.Click
        Me.BringToFront()
    End Sub

    Private Sub PackMangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PackMangToolStripMenuItem.Click
        Dim pm As New PackMang
        pm.Show()
    End Sub

    Private Sub CmdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdToolStripMenuItem.Click
        ' This is the one launcher with no Try, so a failure to start cmd propagates out of the
        ' click handler.
        Process.Start("cmd")
    End Sub

    ''' <summary>
    ''' Repeats the load-time network probe on every tick. My.Computer.Network.Ping is synchronous,
    ''' so the UI thread waits for each reply or timeout.
    ''' </summary>
    Private Sub netchecker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles netchecker.Tick
        Try
            If My.Computer.Network.IsAvailable Then

                If My.Computer.Network.Ping("www.google.com") Then
                    curnet.Text = "Internet"
                    curnet.Image = My.Resources.GoodNetworkConnection
                Else
                    curnet.Text = "Connected, No Internet"
                    curnet.Image = My.Resources.LocalNetworkConnection
                End If

            Else
                curnet.Text = "Not Connected"
                curnet.Image = My.Resources.NoNetworkAdapter
            End If
        Catch ex As Exception
            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] [ERROR] Crash @ " & ex.Message, True)

        End Try
    End Sub

    Private Sub RunProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunProgramToolStripMenuItem.Click
        Dim runprog As New rpg
        runprog.Show()
        runprog.BringToFront()
    End Sub

    Private Sub DownloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadToolStripMenuItem.Click

        DownloadTool.Show()
    End Sub

    Private Sub OfflinePackageManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfflinePackageManagerToolStripMenuItem.Click
        Offline_Package_Manager.Show()
    End Sub

    Private Sub FileExplorerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileExplorerToolStripMenuItem.Click
        Dim fex As New fmgrv2
        fex.Show()
        fex.BringToFront()
    End Sub

    Private Sub freerambar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freerambar.Tick
        Try
            My.Computer.FileSystem.WriteAllText("FreeRamBar.txt", Environment.NewLine & " [" & TimeOfDay & "][frb] Running now...", True)
            ' Each division by 1024 yields a Double that is rounded back into an Integer, and
            ' three steps turn bytes into whole gigabytes. For example, 17,179,869,184 bytes
            ' becomes 16,777,216, then 16,384, then 16 GB.
            Dim physmem As Integer = My.Computer.Info.TotalPhysicalMemory / 1024
            physmem = physmem / 1024
            Dim availmem As Integer = My.Computer.Info.AvailablePhysicalMemory / 1024
            availmem = availmem / 1024
            'PhysicalMemory
            physmem = physmem / 1024
            ' Both figures are rounded to whole gigabytes, so the bar moves in 1 GB steps. With 16
            ' GB total and 6,012,954,214 bytes free, availmem goes 5,872,026 → 5,734 → 6, and the
            ' bar shows 10 of 16 GB in use.
            availmem = availmem / 1024
            curramusage.Maximum = physmem
            ' Available memory never exceeds total memory, and rounding keeps that order, so the
            ' value stays between 0 and Maximum as the progress bar requires.
            curramusage.Value = physmem - availmem
            Try
                curmemusage.Text = (physmem - availmem) & "GB / " & physmem & "GB RAM in use"
            Catch ex As Exception
            End Try

            ' Closes the rtimer window shown during load on the first tick that finds it still
            ' visible.
            If rtimer.Visible = True Then
                rtimer.Close()
            Else
                'do nothing
            End If
        Catch ex As Exception
            My.Computer.FileSystem.WriteAllText("F1.txt", Environment.NewLine & " [" & TimeOfDay & "][F1] [ERROR] Crash @ " & ex.Message, True)

        End Try
        My.Computer.FileSystem.WriteAllText("FreeRamBar.txt", Environment.NewLine & " [" & TimeOfDay & "][frb] Running now...done!", True)
    End Sub

    Private Sub TaskManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskManagerToolStripMenuItem.Click
        tasklistz.Show()
    End Sub

    Private Sub DevBuildToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DevBuildToolStripMenuItem.Click
        DevBuild.Show()
    End Sub

    Private Sub RtimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RtimerToolStripMenuItem.Click
        rtimer.Show()
    End Sub

    Private Sub DevAppHostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DevAppHostToolStripMenuItem.Click
        DevAppHost.Show()
    End Sub

    Private Sub DownloadToolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadToolToolStripMenuItem.Click
        DownloadTool.Show()
    End Sub

    Private Sub CoreSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoreSettingsToolStripMenuItem.Click
        CoreSettings.Show()
    End Sub

    Private Sub ActivateProcessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateProcessToolStripMenuItem.Click
        ActivateProcess.Show()
    End Sub

    Private Sub KprocToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KprocToolStripMenuItem.Click
        kproc.Show()
    End Sub

    Private Sub SprocToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SprocToolStripMenuItem.Click
        sproc.Show()
    End Sub

    Private Sub TaskzchooseactToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskzchooseactToolStripMenuItem.Click
        taskzchooseact.Show()
    End Sub

    Private Sub FmgrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FmgrToolStripMenuItem.Click
        fmgr.Show()
    End Sub

    Private Sub RpgToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RpgToolStripMenuItem.Click
        rpg.Show()
    End Sub

    Private Sub TasklistzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TasklistzToolStripMenuItem.Click
        tasklistz.Show()
    End Sub

    ''' <summary>
    ''' Opens a new taskzchooseact tagged "noidea", with the Tag set before anything else runs. It
    ''' then drives the window in code: PictureBox4_Click is called with e in the sender slot and
    ''' Nothing as the event arguments, followed by a simulated click on Button1.
    ''' </summary>
    Private Sub dock_ncli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dock_ncli.Click
        Dim runme As New taskzchooseact
        runme.Tag = "noidea"
        runme.Show()
        runme.PictureBox4_Click(e, Nothing)
        runme.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' Shows each dock icon only while a process of that name is running: dock_ncli for noidea and
    ''' openSM_tray for opensm. Each tick also appends two lines to ProcCheck.txt in the current
    ''' directory.
    ''' </summary>
    Private Sub procCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles procCheck.Tick
        My.Computer.FileSystem.WriteAllText("ProcCheck.txt", Environment.NewLine & " [" & TimeOfDay & "][ProcCheck] Running now...", True)
        Dim proc1 = Process.GetProcessesByName("noidea")
        If proc1.Count > 0 Then
            dock_ncli.Visible = True
        Else
            dock_ncli.Visible = False
        End If

        Dim proc2 = Process.GetProcessesByName("opensm")
        If proc2.Count > 0 Then
            openSM_tray.Visible = True
        Else
            openSM_tray.Visible = False
        End If
        My.Computer.FileSystem.WriteAllText("ProcCheck.txt", Environment.NewLine & " [" & TimeOfDay & "][ProcCheck] Running now...done!", True)
    End Sub


    Private Sub NetworkAdaptersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetworkAdaptersToolStripMenuItem.Click
        Dim netmanui As New NetAdapters
        netmanui.Show()

    End Sub

    Private Sub NetworkSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetworkSettingsToolStripMenuItem.Click
        Dim netman As New CoreSettings
        ' The tab is chosen before Show, so the new settings window opens directly on TabPage3.
        netman.TabControl1.SelectedTab = netman.TabPage3
        netman.Show()
    End Sub

    Private Sub PowerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerToolStripMenuItem.Click
        powerz.Show()
    End Sub

    Private Sub OpenSMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSMToolStripMenuItem.Click
        ' Refuses to start a second OpenSM while a process of that name exists. A start failure
        ' gets a critical message titled with the bar's text.
        Dim proc2 = Process.GetProcessesByName("opensm")
        If proc2.Count > 0 Then
            MsgBox("OpenSM is already running. Please use task manager if it has crashed.", MsgBoxStyle.Information)
        Else
            Try
                Process.Start("opensm")
            Catch ex As Exception
                MsgBox("Can't start OpenSM. Maybe the driver isn't installed or a card isn't present?", MsgBoxStyle.Critical, Me.Text)
            End Try
        End If
    End Sub

    Private Sub openSM_tray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openSM_tray.Click
        Dim runme As New taskzchooseact
        ' Same sequence as dock_ncli_Click, but the new taskzchooseact is tagged "opensm".
        runme.Tag = "opensm"
        runme.Show()
        runme.PictureBox4_Click(e, Nothing)
        runme.Button1.PerformClick()

    End Sub

    Private Sub curnet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curnet.Click
        Dim netman As New CoreSettings
        netman.TabControl1.SelectedTab = netman.TabPage3
        netman.Show()
    End Sub

    Private Sub curscrnres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curscrnres.Click
        Dim scrnset As New CoreSettings
        ' Opens a fresh CoreSettings window directly on TabPage2.
        scrnset.TabControl1.SelectedTab = scrnset.TabPage2
        scrnset.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        fmgrv2.Show()
    End Sub

    ''' <summary>
    ''' Comparing the "WxH" text catches any change in the primary screen size, and a change repeats
    ''' the load-time layout. For example, going from 1920x1080 to 1280x720 moves the bar to (0,
    ''' 695) at 1280x25 and updates both size texts. Every tick also appends a line to the
    ''' Terminalis log.
    ''' </summary>
    Private Sub resChecker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resChecker.Tick
        Terminalis.TextBox1.AppendText(Environment.NewLine & "[" & TimeOfDay & "][F1] ResChecker starting now...")
        If (My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height) = curscreenres Then
            'Same-Same, no updates needed.

        Else
            'New screeen reso?!
            curscreenres = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
            Debug.WriteLine("[" & My.Application.Info.AssemblyName & "] [F1] ")


            Location = New System.Drawing.Point(0, My.Computer.Screen.Bounds.Height - 25)
            Size = New System.Drawing.Size(My.Computer.Screen.Bounds.Width, 25)
            ToolStrip1.Size = Me.Size
            Me.TopMost = True


            Me.BringToFront()
            crtimer.Start()

            curscrnres.Text = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim evtv As New EvtVwr
        evtv.Show()
    End Sub

    ''' <summary>
    ''' Counts ticks in the Tag object using late-bound arithmetic. Starting from 0, the first two
    ''' ticks increment it, and on the third, when Tag equals 2, the timer stops itself and hides
    ''' the bar.
    ''' </summary>
    Private Sub LuiHandler_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LuiHandler.Tick
        If LuiHandler.Tag = 2 Then
            LuiHandler.Stop()


            Me.Hide()
        Else
            LuiHandler.Tag = LuiHandler.Tag + 1
        End If
    End Sub

    ''' <summary>
    ''' Only Yes writes the marker, overwriting c:\cgui\acey.dll with "true". The write has no
    ''' exception handling.
    ''' </summary>
    Private Sub AceyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AceyToolStripMenuItem.Click
        Dim answer As Integer
        answer = MsgBox("Are you sure you want to enable ACEY?" & Environment.NewLine & "This is highly NOT recommended if you don't know what you are doing!", vbYesNoCancel, "Acey")
        If answer = vbYes Then
            My.Computer.FileSystem.WriteAllText("c:\cgui\acey.dll", "true", False)
        Else
            'Do nothing.
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim fmgraa As New fmgrAppL
        fmgraa.Show()
    End Sub

    ''' <summary>
    ''' Runs the same model check as load, on demand. Unlike the load check, it disposes the
    ''' searcher and results through Using, ignores c:\cgui\disVM.cgui and leaves isVM unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        Dim model As String
        SettingsStarter.setlog.AppendText(Environment.NewLine & "[>] Checking W32CS...")
        Using searcher As ManagementObjectSearcher = New ManagementObjectSearcher(
        "SELECT * FROM Win32_ComputerSystem"), results As ManagementObjectCollection = searcher.[Get]()

            For Each queryObj As ManagementObject In results
                model = queryObj("model").ToString()
            Next
        End Using

        If model.Contains("Virtual Machine") Then
            Dim vbox As New vboxwarning
            vbox.Text = vbox.Text & " | Hyper-V"
            vbox.TopMost = True
            vbox.Show()

        Else
            If model.Contains("VMware7,1") Then
                Dim vbox As New vboxwarning
                vbox.Text = vbox.Text & " | VMware Workstation Virtual Machine"
                vbox.TopMost = True
                vbox.Show()

            Else
                If model.Contains("VMware") Then
                    Dim vbox As New vboxwarning
                    vbox.Text = vbox.Text & " | VMware Virtual Machine"
                    vbox.TopMost = True
                    vbox.Show()

                Else
                    'normal
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Uses the same two-step confirmation as Exit, read from STRES.RS after the modal dialog
    ''' returns. When RS is True, Application.Restart closes and relaunches the program, and any
    ''' exception it throws is swallowed.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        STRES.Show()

        Dim dialog As confrestzdrp
        dialog = New confrestzdrp

        dialog.AppNM = Me.Text
        dialog.apptp = "Reload CoreGUI"
        dialog.ShowDialog()

        If STRES.RS = False Then
            'not confirmed, keep running
        Else

            If STRES.RS = True Then

                Try
                    Application.Restart()
                Catch ex As Exception

                End Try
            Else
            End If

        End If
        STRES.Close()

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Dim cfged As New ConfigEditor
        cfged.Show()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        OpenWithCGUI.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Dim cfadv As New CSv2
        cfadv.Show()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Dim tskzz As New taskzlistv3
        tskzz.Show()
    End Sub
End Class
