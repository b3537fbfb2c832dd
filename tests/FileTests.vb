Public Class FileTests
    Private ReadOnly Desktop As String = FileIO.SpecialDirectories.Desktop

    <Fact>
    Public Sub FileExplorerBrowsesFoldersAndSaysSoForAMissingPath()
        Run(Sub()
                Dim top = IO.Directory.CreateDirectory("top").FullName
                IO.Directory.CreateDirectory(IO.Path.Combine(top, "sub"))
                IO.File.WriteAllText(IO.Path.Combine(top, "a.txt"), "")
                Dim bar = Start()
                bar.FileExplorerToolStripMenuItem.PerformClick()
                Dim explorer = OpenForm(Of fmgrv2)()
                Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), explorer.TextBox1.Text)
                explorer.TextBox1.Text = top
                explorer.Button1.PerformClick()
                Assert.Equal({"sub", "a.txt"}, explorer.ListBox1.Items.Cast(Of String))
                explorer.ListBox1.SelectedItem = "sub"
                Raise(explorer.ListBox1, "DoubleClick")
                Assert.Equal(IO.Path.Combine(top, "sub"), explorer.TextBox1.Text)
                Assert.Empty(explorer.ListBox1.Items)
                explorer.Button2.PerformClick()
                Assert.Equal(top, explorer.TextBox1.Text)
                explorer.TextBox1.Text = "nowhere"
                Assert.Equal({"nowhere does not exist."}, Answer(Sub() explorer.Button1.PerformClick(), "OK"))
                bar.FmgrToolStripMenuItem.PerformClick()
                Assert.NotNull(OpenForm(Of fmgr)())
            End Sub)
    End Sub

    <Fact>
    Public Sub AppLauncherOpensOnTheAppsFolderAndStartsAnApp()
        Run(Sub()
                Script("app", "c:\cgui\aps")
                Link("c:\cgui\aps")
                Start().ToolStripMenuItem2.PerformClick()
                Dim launcher = OpenForm(Of fmgrAppL)()
                Assert.Equal(IO.Path.GetFullPath("c:\cgui\aps"), launcher.TextBox1.Text)
                launcher.ListBox1.SelectedItem = "app"
                Raise(launcher.ListBox1, "DoubleClick")
                Assert.Equal({"app "}, Started(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadSavesAServedFileOnTheDesktopOrSaysWhyItCannot()
        Run(Sub()
                IO.Directory.CreateDirectory("served")
                IO.File.WriteAllText("served/hello.txt", "hi")
                Dim address = Serve()
                Start().DownloadToolStripMenuItem.PerformClick()
                Dim download = OpenForm(Of DownloadTool)()
                Assert.Equal({"Type the address of a file to download."}, Answer(Sub() download.Button1.PerformClick(), "OK"))
                download.TextBox1.Text = address & "/hello.txt"
                Dim saved = Desktop & "\hello.txt"
                Assert.Equal({"Saved to " & saved}, Answer(Sub() download.Button1.PerformClick(), "OK"))
                Assert.Equal("hi", IO.File.ReadAllText(saved))
                IO.File.Delete(saved)
            End Sub)
    End Sub

    <Fact>
    Public Sub PackageManagerInstallsNoideaForNoIdeaCLIToStart()
        Run(Sub()
                Script("noidea.exe", "served")
                Dim address = Serve()
                Dim bar = Start()
                bar.PackMangToolStripMenuItem.PerformClick()
                Dim manager = OpenForm(Of PackMang)()
                manager.TextBox1.Text = address
                manager.TextBox2.Text = "noidea"
                Dim installed = Desktop & "\noidea.exe"
                Assert.Equal({"noidea installed to " & installed}, Answer(Sub() manager.Button1.PerformClick(), "OK"))
                Executable(installed)
                Link(installed)
                bar.NoIdeaCLIToolStripMenuItem.PerformClick()
                Assert.EndsWith("noidea.exe ", Started(1).Single())
                IO.File.Delete(installed)
                Dim said = Answer(Sub() bar.NoIdeaCLIToolStripMenuItem.PerformClick(), "OK")
                Assert.Equal({"Core versions do not have Internet Explorer installed so Package Manager cannot be loaded. Please use the download tool."}, said)
            End Sub)
    End Sub

    <Fact>
    Public Sub InstallationToolCopiesIntoTheAppsFolderAndTheOfflineManagerRemovesIt()
        Run(Sub()
                IO.File.WriteAllText("pkg.bin", "package")
                Dim bar = Start()
                bar.PackageInstToolStripMenuItem.PerformClick()
                Dim installer = OpenForm(Of PackageInst)()
                installer.TextBox1.Text = "missing.bin"
                Assert.Equal({"The package missing.bin does not exist."}, Answer(Sub() installer.Button1.PerformClick(), "OK"))
                installer.TextBox1.Text = IO.Path.GetFullPath("pkg.bin")
                Assert.Equal({"pkg.bin installed."}, Answer(Sub() installer.Button1.PerformClick(), "OK"))
                Dim installed = IO.Path.Combine("c:\cgui\aps", "pkg.bin")
                Assert.Equal("package", IO.File.ReadAllText(installed))
                bar.OfflinePackageManagerToolStripMenuItem.PerformClick()
                Dim remover = OpenForm(Of Offline_Package_Manager)()
                remover.ListBox1.SelectedItem = "pkg.bin"
                Assert.Equal({"Remove pkg.bin?"}, Answer(Sub() remover.Button1.PerformClick(), "No"))
                Assert.True(IO.File.Exists(installed))
                Answer(Sub() remover.Button1.PerformClick(), "Yes")
                Assert.False(IO.File.Exists(installed))
                Assert.Empty(remover.ListBox1.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenWithStartsAnAppWithTheQuotedFile()
        Run(Sub()
                Script("viewer", "c:\cgui\aps")
                Link("c:\cgui\aps")
                Dim document = IO.Path.GetFullPath("my doc.txt")
                IO.File.WriteAllText(document, "")
                Start().ToolStripMenuItem7.PerformClick()
                Dim openWith = OpenForm(Of OpenWithCGUI)()
                openWith.TextBox1.Text = document
                Assert.Equal({"Choose an app to open the file with."}, Answer(Sub() openWith.Button1.PerformClick(), "OK"))
                openWith.ListBox1.SelectedItem = "viewer"
                openWith.Button1.PerformClick()
                Assert.Equal({"viewer " & document}, Started(1))
            End Sub)
    End Sub
End Class
