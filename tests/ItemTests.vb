''' <summary>
''' Drives the main form's item commands as its buttons would and checks the tree rows, each row's
''' five cells (title, path, parameter, icon location, icon index) and the count label. FormTest
''' gives each test a new form with no saved jump lists, so the tree starts empty.
''' </summary>
Public Class ItemTests
    Inherits FormTest

    <Fact>
    Public Sub AddsEachKindOfItemWithItsColumns()
        form.AddGroup("Tools")
        form.AddFile("/tools/app.exe")
        ' AddGroup left the new group selected, so AddFile went inside it; clearing the selection
        ' makes the next items top-level rows.
        form.AdvTree1.SelectedNode = Nothing
        form.AddFolder("/home/music")
        form.AddURL("http://localhost/")
        form.biAddCommonCommand.SubItems(0).RaiseClick()

        Dim group = form.AdvTree1.Nodes(0)
        Assert.Equal({"Tools", "music", "http://localhost/", "Notepad"}, Titles(form.AdvTree1.Nodes))
        Assert.Equal({"app", "/tools/app.exe", "", "/tools/app.exe", "0"}, CellTexts(group.Nodes(0)))
        Assert.Equal({"music", "/home/music", "", "\shell32.dll", "3"}, CellTexts(form.AdvTree1.Nodes(1)))
        Assert.Equal({"http://localhost/", "http://localhost/", "", "", "0"}, CellTexts(form.AdvTree1.Nodes(2)))
        Assert.Equal({"Notepad", "\notepad.exe", "", "\notepad.exe", "0"}, CellTexts(form.AdvTree1.Nodes(3)))
        Assert.NotNull(group.Nodes(0).Image)
        ' There are five rows but the count is 4, because groups are not counted as items.
        Assert.Equal("Count: 4", form.LIItemNum.Text)
    End Sub

    <Fact>
    Public Sub AddsNothingPastTheAllowableNumberCountingItemsInGroups()
        form.nudTotalAllowNumber.Value = 2
        form.AddGroup("Web")
        form.AddURL("http://a/")
        form.AddURL("http://b/")
        form.AddURL("http://c/")

        ' The third URL is refused because the two URLs already meet the limit of 2, with the
        ' group row not counting, and the balloon over the limit box says so.
        Assert.Equal({"http://a/", "http://b/"}, Titles(form.AdvTree1.Nodes(0).Nodes))
        Assert.Equal("Count: 2", form.LIItemNum.Text)
        Assert.StartsWith("Reached the maximum number", form.BalloonTip1.GetToolTip(form.nudTotalAllowNumber))
    End Sub

    <Fact>
    Public Sub AddsNothingForAnEmptyGroupNameOrUrl()
        form.AddGroup("")
        form.AddURL("")
        Assert.Empty(form.AdvTree1.Nodes)
    End Sub

    <Fact>
    Public Sub MovesAndRemovesTheSelectedNodeAmongItsSiblings()
        form.AddURL("a")
        form.AddURL("b")
        form.AddGroup("G")
        form.AddURL("x")
        form.AddURL("y")
        ' Both x and y went into G; the first Up puts y above x and the second finds y already
        ' first.
        form.biUp.RaiseClick()
        form.biUp.RaiseClick()
        Assert.Equal({"y", "x"}, Titles(form.AdvTree1.Nodes(2).Nodes))

        form.AdvTree1.SelectedNode = form.AdvTree1.Nodes(0)
        ' Up on the first top-level row changes nothing; Down then moves a below b.
        form.biUp.RaiseClick()
        form.biDown.RaiseClick()
        Assert.Equal({"b", "a", "G"}, Titles(form.AdvTree1.Nodes))

        form.biRemove.RaiseClick()
        Assert.Equal({"b", "G"}, Titles(form.AdvTree1.Nodes))
        Assert.Equal("Count: 3", form.LIItemNum.Text)
        form.RemoveAll()
        Assert.Empty(form.AdvTree1.Nodes)
        Assert.Equal("Count: 0", form.LIItemNum.Text)
    End Sub

    <Fact>
    Public Sub EditsTheSelectedItem()
        form.AddFile("/tools/app.exe")
        Dim node = form.AdvTree1.Nodes(0)
        Assert.Equal({"app", "/tools/app.exe", ""}, {form.txbTitle.Text, form.txbPath.Text, form.txbParameter.Text})

        form.txbTitle.Text = "App"
        form.txbParameter.Text = "-x"
        form.ChangePath("/tools/other.exe")
        Assert.Equal({"App", "/tools/other.exe", "-x", "/tools/other.exe", "0"}, CellTexts(node))

        ' After an explicit icon choice, a later path change keeps the icon location at the .ico
        ' file, whereas before it the icon location followed the path.
        form.ChangeIcon("/tools/app.ico", 0)
        form.ChangePath("/tools/third.exe")
        Assert.Equal({"App", "/tools/third.exe", "-x", "/tools/app.ico", "0"}, CellTexts(node))
        Assert.Same(node.Image, form.btnChangeIcon.Image)
    End Sub

End Class
