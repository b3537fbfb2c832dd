<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.crtimer = New System.Windows.Forms.Timer(Me.components)
        Me.netchecker = New System.Windows.Forms.Timer(Me.components)
        Me.freerambar = New System.Windows.Forms.Timer(Me.components)
        Me.procCheck = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.crtm = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.curnet = New System.Windows.Forms.ToolStripLabel()
        Me.curscrnres = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.curramusage = New System.Windows.Forms.ToolStripProgressBar()
        Me.curmemusage = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FileExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreNetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChromeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirefoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkAdaptersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreGUIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AceyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.F1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FmgrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TasklistzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackMangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackageInstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfflinePackageManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevBuildToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RtimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevAppHostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KprocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SprocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskzchooseactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RpgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreGUISettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MetroSettingsmssettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TermianlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoIdeaCLIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.openSM_tray = New System.Windows.Forms.ToolStripButton()
        Me.dock_ncli = New System.Windows.Forms.ToolStripButton()
        Me.resChecker = New System.Windows.Forms.Timer(Me.components)
        Me.LuiHandler = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'crtimer
        '
        Me.crtimer.Interval = 1000
        '
        'netchecker
        '
        Me.netchecker.Enabled = True
        Me.netchecker.Interval = 50000
        '
        'freerambar
        '
        Me.freerambar.Enabled = True
        Me.freerambar.Interval = 1000
        '
        'procCheck
        '
        Me.procCheck.Enabled = True
        Me.procCheck.Interval = 2000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources._25
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.crtm, Me.ToolStripSeparator1, Me.curnet, Me.curscrnres, Me.ToolStripSeparator6, Me.curramusage, Me.curmemusage, Me.ToolStripSeparator2, Me.ToolStripDropDownButton1, Me.ToolStripSeparator5, Me.openSM_tray, Me.dock_ncli})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1167, 27)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "COREGUI"
        '
        'crtm
        '
        Me.crtm.Name = "crtm"
        Me.crtm.Size = New System.Drawing.Size(49, 24)
        Me.crtm.Text = "00:00:00"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'curnet
        '
        Me.curnet.Image = My.Resources.Resources.NoNetworkAdapter
        Me.curnet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.curnet.Name = "curnet"
        Me.curnet.Size = New System.Drawing.Size(91, 24)
        Me.curnet.Text = "No Internet"
        '
        'curscrnres
        '
        Me.curscrnres.Name = "curscrnres"
        Me.curscrnres.Size = New System.Drawing.Size(60, 24)
        Me.curscrnres.Text = "1920x1080"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 27)
        '
        'curramusage
        '
        Me.curramusage.Name = "curramusage"
        Me.curramusage.Size = New System.Drawing.Size(100, 24)
        '
        'curmemusage
        '
        Me.curmemusage.Name = "curmemusage"
        Me.curmemusage.Size = New System.Drawing.Size(39, 24)
        Me.curmemusage.Text = "0/0GB"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileExplorerToolStripMenuItem, Me.RunProgramToolStripMenuItem, Me.TaskManagerToolStripMenuItem, Me.InternetToolStripMenuItem, Me.NetworkToolStripMenuItem, Me.SystemToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.TermianlToolStripMenuItem, Me.ToolStripMenuItem5, Me.ExitToolStripMenuItem, Me.PowerToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(47, 24)
        Me.ToolStripDropDownButton1.Text = "Apps"
        '
        'FileExplorerToolStripMenuItem
        '
        Me.FileExplorerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FileExplorerToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.FileExplorerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FileExplorerToolStripMenuItem.Image = My.Resources.Resources.dirq
        Me.FileExplorerToolStripMenuItem.Name = "FileExplorerToolStripMenuItem"
        Me.FileExplorerToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.FileExplorerToolStripMenuItem.Text = "File Explorer"
        '
        'RunProgramToolStripMenuItem
        '
        Me.RunProgramToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.RunProgramToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.RunProgramToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RunProgramToolStripMenuItem.Image = My.Resources.Resources.x3850x5
        Me.RunProgramToolStripMenuItem.Name = "RunProgramToolStripMenuItem"
        Me.RunProgramToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.RunProgramToolStripMenuItem.Text = "Run Program"
        '
        'TaskManagerToolStripMenuItem
        '
        Me.TaskManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TaskManagerToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TaskManagerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TaskManagerToolStripMenuItem.Image = My.Resources.Resources.taskmgr
        Me.TaskManagerToolStripMenuItem.Name = "TaskManagerToolStripMenuItem"
        Me.TaskManagerToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.TaskManagerToolStripMenuItem.Text = "Task Manager"
        '
        'InternetToolStripMenuItem
        '
        Me.InternetToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.InternetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreNetToolStripMenuItem, Me.InternetExplorerToolStripMenuItem, Me.ChromeToolStripMenuItem, Me.FirefoxToolStripMenuItem})
        Me.InternetToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.InternetToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.InternetToolStripMenuItem.Image = My.Resources.Resources.inst01
        Me.InternetToolStripMenuItem.Name = "InternetToolStripMenuItem"
        Me.InternetToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.InternetToolStripMenuItem.Text = "Internet"
        '
        'CoreNetToolStripMenuItem
        '
        Me.CoreNetToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreNetToolStripMenuItem.Enabled = False
        Me.CoreNetToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreNetToolStripMenuItem.Name = "CoreNetToolStripMenuItem"
        Me.CoreNetToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.CoreNetToolStripMenuItem.Text = "CoreNet"
        '
        'InternetExplorerToolStripMenuItem
        '
        Me.InternetExplorerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.InternetExplorerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.InternetExplorerToolStripMenuItem.Name = "InternetExplorerToolStripMenuItem"
        Me.InternetExplorerToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.InternetExplorerToolStripMenuItem.Text = "Internet Explorer"
        '
        'ChromeToolStripMenuItem
        '
        Me.ChromeToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ChromeToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ChromeToolStripMenuItem.Name = "ChromeToolStripMenuItem"
        Me.ChromeToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.ChromeToolStripMenuItem.Text = "Chrome"
        '
        'FirefoxToolStripMenuItem
        '
        Me.FirefoxToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FirefoxToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FirefoxToolStripMenuItem.Name = "FirefoxToolStripMenuItem"
        Me.FirefoxToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.FirefoxToolStripMenuItem.Text = "Firefox"
        '
        'NetworkToolStripMenuItem
        '
        Me.NetworkToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownloadToolStripMenuItem, Me.NetworkSettingsToolStripMenuItem, Me.NetworkAdaptersToolStripMenuItem, Me.OpenSMToolStripMenuItem})
        Me.NetworkToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.NetworkToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NetworkToolStripMenuItem.Image = My.Resources.Resources.networkConnection
        Me.NetworkToolStripMenuItem.Name = "NetworkToolStripMenuItem"
        Me.NetworkToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.NetworkToolStripMenuItem.Text = "Network"
        '
        'DownloadToolStripMenuItem
        '
        Me.DownloadToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DownloadToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DownloadToolStripMenuItem.Image = My.Resources.Resources.backupicon
        Me.DownloadToolStripMenuItem.Name = "DownloadToolStripMenuItem"
        Me.DownloadToolStripMenuItem.Size = New System.Drawing.Size(194, 24)
        Me.DownloadToolStripMenuItem.Text = "Download"
        '
        'NetworkSettingsToolStripMenuItem
        '
        Me.NetworkSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NetworkSettingsToolStripMenuItem.Image = My.Resources.Resources.GoodNetworkConnection
        Me.NetworkSettingsToolStripMenuItem.Name = "NetworkSettingsToolStripMenuItem"
        Me.NetworkSettingsToolStripMenuItem.Size = New System.Drawing.Size(194, 24)
        Me.NetworkSettingsToolStripMenuItem.Text = "Network Settings"
        '
        'NetworkAdaptersToolStripMenuItem
        '
        Me.NetworkAdaptersToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkAdaptersToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NetworkAdaptersToolStripMenuItem.Image = My.Resources.Resources.netman
        Me.NetworkAdaptersToolStripMenuItem.Name = "NetworkAdaptersToolStripMenuItem"
        Me.NetworkAdaptersToolStripMenuItem.Size = New System.Drawing.Size(194, 24)
        Me.NetworkAdaptersToolStripMenuItem.Text = "Network Adapters"
        '
        'OpenSMToolStripMenuItem
        '
        Me.OpenSMToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.OpenSMToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OpenSMToolStripMenuItem.Image = My.Resources.Resources._40gcard
        Me.OpenSMToolStripMenuItem.Name = "OpenSMToolStripMenuItem"
        Me.OpenSMToolStripMenuItem.Size = New System.Drawing.Size(194, 24)
        Me.OpenSMToolStripMenuItem.Text = "OpenSM"
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUIToolStripMenuItem})
        Me.SystemToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.SystemToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SystemToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.SystemToolStripMenuItem.Text = "Core-GUI Dev"
        '
        'CoreGUIToolStripMenuItem
        '
        Me.CoreGUIToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AceyToolStripMenuItem, Me.ActivateProcessToolStripMenuItem, Me.CoreSettingsToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripMenuItem6, Me.DownloadToolToolStripMenuItem, Me.F1ToolStripMenuItem, Me.FmgrToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem2, Me.ToolStripMenuItem9, Me.TasklistzToolStripMenuItem, Me.PackMangToolStripMenuItem, Me.PackageInstToolStripMenuItem, Me.OfflinePackageManagerToolStripMenuItem, Me.ToolStripMenuItem3, Me.DevBuildToolStripMenuItem, Me.RtimerToolStripMenuItem, Me.DevAppHostToolStripMenuItem, Me.KprocToolStripMenuItem, Me.SprocToolStripMenuItem, Me.TaskzchooseactToolStripMenuItem, Me.RpgToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem7})
        Me.CoreGUIToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUIToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.CoreGUIToolStripMenuItem.Name = "CoreGUIToolStripMenuItem"
        Me.CoreGUIToolStripMenuItem.Size = New System.Drawing.Size(132, 24)
        Me.CoreGUIToolStripMenuItem.Text = "CoreGUI"
        '
        'AceyToolStripMenuItem
        '
        Me.AceyToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.AceyToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AceyToolStripMenuItem.Name = "AceyToolStripMenuItem"
        Me.AceyToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.AceyToolStripMenuItem.Text = "Acey NT Authority Power Management"
        '
        'ActivateProcessToolStripMenuItem
        '
        Me.ActivateProcessToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ActivateProcessToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ActivateProcessToolStripMenuItem.Name = "ActivateProcessToolStripMenuItem"
        Me.ActivateProcessToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.ActivateProcessToolStripMenuItem.Text = "ActivateProcess"
        '
        'CoreSettingsToolStripMenuItem
        '
        Me.CoreSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreSettingsToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.CoreSettingsToolStripMenuItem.Name = "CoreSettingsToolStripMenuItem"
        Me.CoreSettingsToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.CoreSettingsToolStripMenuItem.Text = "CoreSettings"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem8.Text = "CoreSettings V2"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem6.Text = "Configuration Editor"
        '
        'DownloadToolToolStripMenuItem
        '
        Me.DownloadToolToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DownloadToolToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DownloadToolToolStripMenuItem.Image = My.Resources.Resources.backupicon
        Me.DownloadToolToolStripMenuItem.Name = "DownloadToolToolStripMenuItem"
        Me.DownloadToolToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.DownloadToolToolStripMenuItem.Text = "Download-Tool"
        '
        'F1ToolStripMenuItem
        '
        Me.F1ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.F1ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.F1ToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.F1ToolStripMenuItem.Name = "F1ToolStripMenuItem"
        Me.F1ToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.F1ToolStripMenuItem.Text = "F1-Taskbar"
        '
        'FmgrToolStripMenuItem
        '
        Me.FmgrToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FmgrToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FmgrToolStripMenuItem.Image = My.Resources.Resources.dirq
        Me.FmgrToolStripMenuItem.Name = "FmgrToolStripMenuItem"
        Me.FmgrToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.FmgrToolStripMenuItem.Text = "File Manager V1"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.fmgrv2
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem4.Text = "File Manager V2"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.deleteup
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem2.Text = "File Manager based Application Launcher Utility"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem9.Image = My.Resources.Resources.taskmgr
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem9.Text = "Task Manager V3-Dev-UnRel"
        '
        'TasklistzToolStripMenuItem
        '
        Me.TasklistzToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TasklistzToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TasklistzToolStripMenuItem.Image = My.Resources.Resources.taskmgr
        Me.TasklistzToolStripMenuItem.Name = "TasklistzToolStripMenuItem"
        Me.TasklistzToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.TasklistzToolStripMenuItem.Text = "Task Manager"
        '
        'PackMangToolStripMenuItem
        '
        Me.PackMangToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PackMangToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PackMangToolStripMenuItem.Image = My.Resources.Resources.packmangr
        Me.PackMangToolStripMenuItem.Name = "PackMangToolStripMenuItem"
        Me.PackMangToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.PackMangToolStripMenuItem.Text = "Online Package Manager"
        '
        'PackageInstToolStripMenuItem
        '
        Me.PackageInstToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PackageInstToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PackageInstToolStripMenuItem.Image = My.Resources.Resources.packmangrinst
        Me.PackageInstToolStripMenuItem.Name = "PackageInstToolStripMenuItem"
        Me.PackageInstToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.PackageInstToolStripMenuItem.Text = "Package Installation Tool"
        '
        'OfflinePackageManagerToolStripMenuItem
        '
        Me.OfflinePackageManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.OfflinePackageManagerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OfflinePackageManagerToolStripMenuItem.Image = My.Resources.Resources.packmangr
        Me.OfflinePackageManagerToolStripMenuItem.Name = "OfflinePackageManagerToolStripMenuItem"
        Me.OfflinePackageManagerToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.OfflinePackageManagerToolStripMenuItem.Text = "Offline Package Manager"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.pet300redone
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem3.Text = "Virtual Machine Detection Tool (32 bit)"
        '
        'DevBuildToolStripMenuItem
        '
        Me.DevBuildToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DevBuildToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DevBuildToolStripMenuItem.Name = "DevBuildToolStripMenuItem"
        Me.DevBuildToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.DevBuildToolStripMenuItem.Text = "DevBuild"
        '
        'RtimerToolStripMenuItem
        '
        Me.RtimerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.RtimerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RtimerToolStripMenuItem.Image = My.Resources.Resources.LocalNetworkConnection
        Me.RtimerToolStripMenuItem.Name = "RtimerToolStripMenuItem"
        Me.RtimerToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.RtimerToolStripMenuItem.Text = "RTimer"
        '
        'DevAppHostToolStripMenuItem
        '
        Me.DevAppHostToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DevAppHostToolStripMenuItem.Enabled = False
        Me.DevAppHostToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DevAppHostToolStripMenuItem.Image = My.Resources.Resources.devapphostgif
        Me.DevAppHostToolStripMenuItem.Name = "DevAppHostToolStripMenuItem"
        Me.DevAppHostToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.DevAppHostToolStripMenuItem.Text = "DevAppHost"
        '
        'KprocToolStripMenuItem
        '
        Me.KprocToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.KprocToolStripMenuItem.Enabled = False
        Me.KprocToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.KprocToolStripMenuItem.Name = "KprocToolStripMenuItem"
        Me.KprocToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.KprocToolStripMenuItem.Text = "kproc"
        '
        'SprocToolStripMenuItem
        '
        Me.SprocToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SprocToolStripMenuItem.Enabled = False
        Me.SprocToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SprocToolStripMenuItem.Name = "SprocToolStripMenuItem"
        Me.SprocToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.SprocToolStripMenuItem.Text = "sproc"
        '
        'TaskzchooseactToolStripMenuItem
        '
        Me.TaskzchooseactToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TaskzchooseactToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TaskzchooseactToolStripMenuItem.Image = My.Resources.Resources.noentry
        Me.TaskzchooseactToolStripMenuItem.Name = "TaskzchooseactToolStripMenuItem"
        Me.TaskzchooseactToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.TaskzchooseactToolStripMenuItem.Text = "TaskZ Choose Action"
        '
        'RpgToolStripMenuItem
        '
        Me.RpgToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.RpgToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RpgToolStripMenuItem.Name = "RpgToolStripMenuItem"
        Me.RpgToolStripMenuItem.Size = New System.Drawing.Size(389, 24)
        Me.RpgToolStripMenuItem.Text = "rpg"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.settings
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem1.Text = "Event Viewer"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(389, 24)
        Me.ToolStripMenuItem7.Text = "Open With Runtime Application"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUISettingsToolStripMenuItem, Me.MetroSettingsmssettingsToolStripMenuItem, Me.ControlPanelToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SettingsToolStripMenuItem.Image = My.Resources.Resources.controlpanelico
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'CoreGUISettingsToolStripMenuItem
        '
        Me.CoreGUISettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUISettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUISettingsToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.CoreGUISettingsToolStripMenuItem.Name = "CoreGUISettingsToolStripMenuItem"
        Me.CoreGUISettingsToolStripMenuItem.Size = New System.Drawing.Size(263, 24)
        Me.CoreGUISettingsToolStripMenuItem.Text = "CoreGUI Settings"
        '
        'MetroSettingsmssettingsToolStripMenuItem
        '
        Me.MetroSettingsmssettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MetroSettingsmssettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MetroSettingsmssettingsToolStripMenuItem.Image = My.Resources.Resources.gear24
        Me.MetroSettingsmssettingsToolStripMenuItem.Name = "MetroSettingsmssettingsToolStripMenuItem"
        Me.MetroSettingsmssettingsToolStripMenuItem.Size = New System.Drawing.Size(263, 24)
        Me.MetroSettingsmssettingsToolStripMenuItem.Text = "Metro Settings (ms-settings)"
        '
        'ControlPanelToolStripMenuItem
        '
        Me.ControlPanelToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ControlPanelToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ControlPanelToolStripMenuItem.Image = My.Resources.Resources.controlpanelico
        Me.ControlPanelToolStripMenuItem.Name = "ControlPanelToolStripMenuItem"
        Me.ControlPanelToolStripMenuItem.Size = New System.Drawing.Size(263, 24)
        Me.ControlPanelToolStripMenuItem.Text = "Control Panel"
        '
        'TermianlToolStripMenuItem
        '
        Me.TermianlToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TermianlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdToolStripMenuItem, Me.NoIdeaCLIToolStripMenuItem})
        Me.TermianlToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TermianlToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TermianlToolStripMenuItem.Image = My.Resources.Resources.cmd
        Me.TermianlToolStripMenuItem.Name = "TermianlToolStripMenuItem"
        Me.TermianlToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.TermianlToolStripMenuItem.Text = "Terminal"
        '
        'CmdToolStripMenuItem
        '
        Me.CmdToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CmdToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CmdToolStripMenuItem.Image = My.Resources.Resources.cmd
        Me.CmdToolStripMenuItem.Name = "CmdToolStripMenuItem"
        Me.CmdToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.CmdToolStripMenuItem.Text = "Command Prompt"
        '
        'NoIdeaCLIToolStripMenuItem
        '
        Me.NoIdeaCLIToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NoIdeaCLIToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NoIdeaCLIToolStripMenuItem.Image = My.Resources.Resources.noidea
        Me.NoIdeaCLIToolStripMenuItem.Name = "NoIdeaCLIToolStripMenuItem"
        Me.NoIdeaCLIToolStripMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.NoIdeaCLIToolStripMenuItem.Text = "NoIdeaCLI"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripMenuItem5.Image = My.Resources.Resources.coreguiicon
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(167, 24)
        Me.ToolStripMenuItem5.Text = "Restart CoreGUI"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.power
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'PowerToolStripMenuItem
        '
        Me.PowerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PowerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PowerToolStripMenuItem.Image = My.Resources.Resources.power
        Me.PowerToolStripMenuItem.Name = "PowerToolStripMenuItem"
        Me.PowerToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.PowerToolStripMenuItem.Text = "Power"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 27)
        '
        'openSM_tray
        '
        Me.openSM_tray.Image = My.Resources.Resources._40gcard
        Me.openSM_tray.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.openSM_tray.Name = "openSM_tray"
        Me.openSM_tray.Size = New System.Drawing.Size(73, 24)
        Me.openSM_tray.Text = "OpenSM"
        Me.openSM_tray.Visible = False
        '
        'dock_ncli
        '
        Me.dock_ncli.Image = My.Resources.Resources.noidea
        Me.dock_ncli.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.dock_ncli.Name = "dock_ncli"
        Me.dock_ncli.Size = New System.Drawing.Size(82, 24)
        Me.dock_ncli.Text = "NoIdeaCLI"
        Me.dock_ncli.Visible = False
        '
        'resChecker
        '
        Me.resChecker.Interval = 2000
        '
        'LuiHandler
        '
        Me.LuiHandler.Interval = 1000
        Me.LuiHandler.Tag = "0"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1167, 33)
        Me.Controls.Add(Me.ToolStrip1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Opacity = 0.85R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Core-GUI"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents crtm As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents curnet As System.Windows.Forms.ToolStripLabel
    Friend WithEvents curscrnres As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoreGUISettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetroSettingsmssettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TermianlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoIdeaCLIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents crtimer As System.Windows.Forms.Timer
    Friend WithEvents SystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoreGUIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackMangToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackageInstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoreNetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetExplorerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChromeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirefoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileExplorerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents netchecker As System.Windows.Forms.Timer
    Friend WithEvents RunProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflinePackageManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents curramusage As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents freerambar As System.Windows.Forms.Timer
    Friend WithEvents curmemusage As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TaskManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DevBuildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RtimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DevAppHostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoreSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateProcessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KprocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SprocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskzchooseactToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FmgrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RpgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TasklistzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dock_ncli As System.Windows.Forms.ToolStripButton
    Friend WithEvents procCheck As System.Windows.Forms.Timer
    Friend WithEvents NetworkSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkAdaptersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents openSM_tray As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents resChecker As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LuiHandler As System.Windows.Forms.Timer
    Friend WithEvents AceyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
End Class
