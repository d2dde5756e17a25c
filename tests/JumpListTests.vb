''' <summary>
''' Checks that jump lists persist in JumpLists.xml across a new form, reach the taskbar manager
''' when saved, can be switched, created, deleted, backed up and restored, and that help and exit
''' work.
''' </summary>
Public Class JumpListTests
    Inherits FormTest

    <Fact>
    Public Sub SavesListsThatComeBackAfterARestartAndGoToTheTaskbar()
        form.AddGroup("Tools")
        form.AddFile("/tools/app.exe")
        form.AdvTree1.SelectedNode = Nothing
        form.AddURL("http://localhost/")
        form.nudTotalAllowNumber.Value = 5
        Dim taskbar As New StringWriter
        Dim standardOutput = Console.Out
        ' The jump list manager writes the applied list to standard output, so output is captured
        ' here and restored in Finally even if saving throws.
        Console.SetOut(taskbar)
        Try
            form.BISave.RaiseClick()
        Finally
            Console.SetOut(standardOutput)
        End Try
        ' The group becomes a category named Tools holding app, while the top-level URL goes under
        ' Tasks.
        Assert.Matches("\[Tools\]\s+app = /tools/app.exe .*\s+\[Tasks\]\s+http://localhost/ = ", taskbar.ToString())

        Using restarted = StartForm()
            Assert.Equal("Default", restarted.cbiAllJumpList.SelectedItem)
            Assert.Equal({"Tools", "http://localhost/"}, Titles(restarted.AdvTree1.Nodes))
            Assert.Equal({"app", "/tools/app.exe", "", "/tools/app.exe", "0"}, CellTexts(restarted.AdvTree1.Nodes(0).Nodes(0)))
            Assert.Equal(5D, restarted.nudTotalAllowNumber.Value)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosesCreatesAndDeletesLists()
        form.AddURL("http://a/")
        form.SaveJumpList()
        ' An empty name creates no list, so only Default remains.
        form.CreateJumpList("")
        Assert.Equal(1, form.cbiAllJumpList.Items.Count)

        form.CreateJumpList("Work")
        Assert.Empty(form.AdvTree1.Nodes)
        form.nudTotalAllowNumber.Value = 3
        form.AddURL("http://w/")
        form.SaveJumpList()
        form.cbiAllJumpList.SelectedItem = "Default"
        ' Switching lists loads each list's own items and allowable number; Default still has 10,
        ' the number it started with.
        Assert.Equal({"Default", "http://a/", 10D}, {form.lbiJumpListName.Text, form.AdvTree1.Nodes(0).Text, form.nudTotalAllowNumber.Value})
        form.cbiAllJumpList.SelectedItem = "Work"
        Assert.Equal({"Work", "http://w/", 3D}, {form.lbiJumpListName.Text, form.AdvTree1.Nodes(0).Text, form.nudTotalAllowNumber.Value})
        Using restarted = StartForm()
            ' A new form opens on the list chosen last.
            Assert.Equal("Work", restarted.cbiAllJumpList.SelectedItem)
        End Using

        form.CreateJumpList("Unsaved")
        form.DeleteJumpList()
        ' Deleting a list that was never saved just drops it from the choices.
        Assert.Equal({"Default", "Work"}, form.cbiAllJumpList.Items.Cast(Of String)())
        form.cbiAllJumpList.SelectedItem = "Work"
        form.DeleteJumpList()
        Using restarted = StartForm()
            Assert.Equal({"Default"}, restarted.cbiAllJumpList.Items.Cast(Of String)())
            Assert.Equal("http://a/", restarted.AdvTree1.Nodes(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub RestoresABackup()
        Dim folder = Path.Combine(Application.StartupPath, "backup")
        Directory.CreateDirectory(folder)
        Try
            form.AddURL("http://a/")
            form.SaveJumpList()
            form.BackupJumpLists(folder)
            form.RemoveAll()
            form.SaveJumpList()

            form.RestoreJumpLists(Path.Combine(folder, "JumpLists.xml"))
            Assert.Equal({"http://a/"}, Titles(form.AdvTree1.Nodes))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub ShowsHelpAndExits()
        ' PictureBox has no public click method, so the protected Control.OnClick is invoked
        ' through reflection to click the help picture.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.picHelp, {EventArgs.Empty})
        Assert.Contains("Save", form.BalloonTip1.GetToolTip(form.picHelp))
        form.btiExit.RaiseClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
