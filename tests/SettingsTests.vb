Public Class SettingsTests
    <Fact>
    Public Sub OpacitySavedInSettingsAppliesAtTheNextStart()
        Run(Sub()
                Dim bar = Start()
                bar.CoreGUISettingsToolStripMenuItem.PerformClick()
                Dim settings = OpenForm(Of CoreSettings)()
                Assert.Same(settings.TabPage1, settings.TabControl1.SelectedTab)
                settings.NumericUpDown1.Value = 0.5D
                settings.Button1.PerformClick()
                bar.Close()
                Assert.Equal(0.5, Start().Opacity)
            End Sub)
    End Sub

    <Fact>
    Public Sub NetworkAndResolutionOpenTheSettingsOnTheirPages()
        Run(Sub()
                Dim bar = Start()
                bar.NetworkSettingsToolStripMenuItem.PerformClick()
                Dim settings = OpenForm(Of CoreSettings)()
                Assert.Same(settings.TabPage3, settings.TabControl1.SelectedTab)
                Assert.EndsWith("Computer name: " & Environment.MachineName, settings.Label3.Text)
                bar.curscrnres.PerformClick()
                settings = OpenForm(Of CoreSettings)()
                Assert.Same(settings.TabPage2, settings.TabControl1.SelectedTab)
                Assert.Equal(bar.curscrnres.Text, settings.Label2.Text)
                bar.ToolStripMenuItem8.PerformClick()
                Assert.Equal(bar.curscrnres.Text, OpenForm(Of CSv2)().Label2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ConfigurationEditorSavesAnEditedFile()
        Run(Sub()
                Dim bar = Start()
                Dim file = IO.Path.Combine("c:\cgui\inf", "test.cfg")
                IO.File.WriteAllText(file, "a=1")
                bar.ToolStripMenuItem6.PerformClick()
                Dim editor = OpenForm(Of ConfigEditor)()
                editor.ListBox1.SelectedItem = "test.cfg"
                Assert.Equal("a=1", editor.TextBox1.Text)
                editor.TextBox1.Text = "a=2"
                editor.Button1.PerformClick()
                Assert.Equal("a=2", IO.File.ReadAllText(file))
            End Sub)
    End Sub

    <Fact>
    Public Sub EventViewerShowsTheLogsAndSaysWhichAreMissing()
        Run(Sub()
                Dim bar = Start()
                IO.File.Delete("ProcCheck.txt")
                bar.ToolStripMenuItem1.PerformClick()
                Dim viewer = OpenForm(Of EvtVwr)()
                viewer.ListBox1.SelectedItem = "F1.txt"
                Assert.Contains("[F1] init done.", viewer.TextBox1.Text)
                viewer.ListBox1.SelectedItem = "ProcCheck.txt"
                Assert.Equal("ProcCheck.txt is missing.", viewer.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NetworkAdaptersListTheLoopback()
        Run(Sub()
                Start().NetworkAdaptersToolStripMenuItem.PerformClick()
                Assert.Contains(OpenForm(Of NetAdapters)().ListBox1.Items.Cast(Of String), Function(line) line.Contains("127.0.0.1"))
            End Sub)
    End Sub
End Class
