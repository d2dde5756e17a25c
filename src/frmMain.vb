' Edits named jump lists as a two-level tree of items and groups, keeps every list in one XML file
' beside the program, and hands the selected list to the Windows taskbar. On load, the add
' commands get their drop-down entries and the saved lists fill the list selector. Choosing a list
' rebuilds AdvTree1 from the file, so the file, not the tree, is what persists when the user moves
' between lists. The add, edit, move and remove commands change the tree through selectedNode, the
' shared target of every edit, and recount items against the allowable number. Saving writes the
' tree back as XML, replacing any list of the same name, then clears and rebuilds the taskbar's
' tasks and categories from the tree.
Imports Windows7.DesktopIntegration
Imports DevComponents.DotNetBar
Imports System.Windows.Forms
Imports System.IO
Imports System.Security.Permissions
Imports System.Drawing
Imports Microsoft.Win32
Imports System.Media
Imports System.Runtime.InteropServices
Imports DevComponents.AdvTree
Imports W7MPCL
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txbTitle As System.Windows.Forms.TextBox
    Friend WithEvents GBEdit As System.Windows.Forms.GroupBox
    Friend WithEvents txbPath As System.Windows.Forms.TextBox
    Friend WithEvents txbParameter As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnChangeIcon As System.Windows.Forms.Button
    Friend WithEvents btnEditFindPath As System.Windows.Forms.Button
    Friend WithEvents nudTotalAllowNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents BarStatus As DevComponents.DotNetBar.Bar
    Friend WithEvents LIItemNum As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LIAllowableNum As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents BISave As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanEdit As System.Windows.Forms.Panel
    Friend WithEvents lbiJumpListName As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ControlContainerItem3 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents PanList As System.Windows.Forms.Panel
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents cbiAllJumpList As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents btiCreateAnotherJumpList As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiDeleteJumpList As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiBackup As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiRestore As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiExit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents itpCommand As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents biAddGroup As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddURL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddStartMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddSysFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddSystemCommand As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddCommonCommand As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biUp As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biDown As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biRemove As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biRemoveAll As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AdvTree1 As DevComponents.AdvTree.AdvTree
    Friend WithEvents CHTitle As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents CHPath As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents CHParameter As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents CHIconLocation As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents CHIconIndex As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle2 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ColumnHeader2 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents biAddLibraryFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents picHelp As System.Windows.Forms.PictureBox
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip

    ''' <summary>
    ''' Created in frmMain_Load with the product name. SaveJumpList is the only code here that uses
    ''' it.
    ''' </summary>
    Dim jumpListMgr As Windows7.DesktopIntegration.JumpListManager
    ''' <summary>
    ''' The node every edit acts on. AdvTree1_AfterNodeSelect keeps it in step with the tree's
    ''' selection, and the TextChanged handlers skip their work while it is Nothing.
    ''' </summary>
    Dim selectedNode As DevComponents.AdvTree.Node
    ''' <summary>
    ''' The node most recently added by AddItem or AddGroup, which is selected right after it is
    ''' inserted.
    ''' </summary>
    Dim lastNode As DevComponents.AdvTree.Node
    ''' <summary>
    ''' Name of the list shown in the tree. SaveJumpList and DeleteJumpList use it as the key of
    ''' that list's JumpList element in the file.
    ''' </summary>
    Dim jumpListSelectedName As String
    ''' <summary>
    ''' Number of items in the tree, with a group's children counted and the groups themselves left
    ''' out. AddItem checks it against the allowable number, so ShowItemCount must run after every
    ''' change to the tree's items.
    ''' </summary>
    Dim itemCount As Integer

    ''' <summary>
    ''' Fixed icons taken from shell32.dll in the system directory, at the indexes given as they
    ''' stand. They are the plain image for items that name no icon, the image of group nodes, and
    ''' the edit button's image while a group is selected.
    ''' </summary>
    Dim DefaultItemIcon As Bitmap = MyClsIcon.ExtractIconsByDPI(System.Environment.SystemDirectory & "\shell32.dll", 0).ToBitmap()
    Dim GroupIcon As Bitmap = MyClsIcon.ExtractIconsByDPI(System.Environment.SystemDirectory & "\shell32.dll", 3).ToBitmap()
    Dim GroupButtonIcon As Bitmap = MyClsIcon.ExtractIconsByDPI(System.Environment.SystemDirectory & "\shell32.dll", 110).ToBitmap()
    Dim StartMenu2Port As String = Application.StartupPath & "\" & System.IO.Path.GetFileNameWithoutExtension(Application.ExecutablePath) & "-Jump_List_Quick_Launcher.lnk"

    ''' <summary>
    ''' Shown in a balloon on nudTotalAllowNumber when AddItem refuses an item.
    ''' </summary>
    Private Const stConMaxAllownum As String = "Reached the maximum number, you can increase the maximum allowable number!"
    '已到达可允许的最大数目，你可以增大“最大允许数”！
    Private Const stConStatusItemCount As String = "Count: "

    ''' <summary>
    ''' True while the list on show has no saved JumpList element. ShowJumpList sets it,
    ''' SaveJumpList clears it, and DeleteJumpList uses it to skip touching the file.
    ''' </summary>
    Dim IsCreateNew As Boolean = False
    ''' <summary>
    ''' Holds the path an item had just before ChangePath replaced it. ChangePath then compares it
    ''' with the icon location.
    ''' </summary>
    Dim txbPathBeforeEdit As String
    ''' <summary>
    ''' Takes the part of the title after its first '-' and drops "Portable". For example, a title
    ''' of "Name-2.1Portable" gives "2.1". The title must contain a '-', or indexing the split
    ''' fails.
    ''' </summary>
    Dim VersionNum As String = My.Application.Info.Title.Split("-"c)(1).Replace("Portable", "")
    ''' <summary>
    ''' Every jump list is kept in this one file beside the program.
    ''' </summary>
    Dim JumpListFile As String = Application.StartupPath & "\JumpLists.xml"

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' VersionNum is worked out when the form's fields are set up, so it is ready here.
        Me.Text = "Jump List Quick Launcher " & VersionNum
        jumpListMgr = New JumpListManager(Application.ProductName)
        Dim sysDir As String = System.Environment.SystemDirectory & "\"
        Dim shell32 As String = sysDir & "shell32.dll|"
        Dim imageres As String = sysDir & "imageres.dll|"
        ' Each entry runs together title, path, parameter, icon location and icon index, separated
        ' by '|'. The shell32 and imageres prefixes already end in '|', so appending an index
        ' completes the last two fields. The identifiers and icon indexes are used exactly as
        ' written.
        AddMenuEntries(biAddSysFolder, "Computer|explorer.exe|::{20D04FE0-3AEA-1069-A2D8-08002B30309D}|" & shell32 & "15",
                       "Control Panel|explorer.exe|::{21EC2020-3AEA-1069-A2DD-08002B30309D}|" & shell32 & "21",
                       "Network|explorer.exe|::{F02C1A0D-BE21-4350-88B0-7367FC96EF3C}|" & shell32 & "17",
                       "Recycle Bin|explorer.exe|::{645FF040-5081-101B-9F08-00AA002F954E}|" & shell32 & "31")
        AddMenuEntries(biAddLibraryFolder, "Documents|explorer.exe|shell:DocumentsLibrary|" & imageres & "112",
                       "Music|explorer.exe|shell:MusicLibrary|" & imageres & "108",
                       "Pictures|explorer.exe|shell:PicturesLibrary|" & imageres & "113",
                       "Videos|explorer.exe|shell:VideosLibrary|" & imageres & "189")
        AddMenuEntries(biAddSystemCommand, "Shut down|" & sysDir & "shutdown.exe|/s /t 0|" & shell32 & "27",
                       "Restart|" & sysDir & "shutdown.exe|/r /t 0|" & shell32 & "238",
                       "Log off|" & sysDir & "shutdown.exe|/l|" & shell32 & "44",
                       "Lock|" & sysDir & "rundll32.exe|user32.dll,LockWorkStation|" & shell32 & "47")
        ' An empty field between "||" gives these items no parameter. Each one takes icon index 0
        ' from its own executable.
        AddMenuEntries(biAddCommonCommand, "Notepad|" & sysDir & "notepad.exe||" & sysDir & "notepad.exe|0",
                       "Calculator|" & sysDir & "calc.exe||" & sysDir & "calc.exe|0",
                       "Paint|" & sysDir & "mspaint.exe||" & sysDir & "mspaint.exe|0",
                       "Command Prompt|" & sysDir & "cmd.exe||" & sysDir & "cmd.exe|0")
        ' Editing stays off until a tree node is selected, because AdvTree1_AfterNodeSelect is
        ' what enables it.
        GBEdit.Enabled = False
        ' Runs last, so the add menus already exist when the first list is shown.
        ShowJumpLists()
    End Sub

    ''' <summary>
    ''' Fills a command's drop-down. Each entry is "title|path|parameter|icon location|icon index"
    ''' and adds that item when it is clicked.
    ''' </summary>
    Private Sub AddMenuEntries(ByVal command As ButtonItem, ByVal ParamArray entries() As String)
        ' The whole entry string goes into Tag, and MenuEntry_Click splits it again. None of the
        ' five fields may contain '|', or the split would shift every later field.
        For Each entry In entries
            ' Only the first field becomes the menu text, for example "Notepad".
            Dim menuItem As New ButtonItem With {.Text = entry.Split("|"c)(0), .Tag = entry}
            AddHandler menuItem.Click, AddressOf MenuEntry_Click
            command.SubItems.Add(menuItem)
        Next
    End Sub

    ''' <summary>
    ''' A Notepad entry like "…\notepad.exe||…\notepad.exe|0" splits into five fields: title, path,
    ''' an empty parameter, icon location and "0". The last field is converted to the Integer icon
    ''' index when AddItem is called.
    ''' </summary>
    Private Sub MenuEntry_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim fields() As String = CStr(CType(sender, ButtonItem).Tag).Split("|"c)
        AddItem(fields(0), fields(1), fields(2), fields(3), fields(4))
    End Sub

    ''' <summary>
    ''' Reads every saved jump list; with none saved yet, an empty document.
    ''' </summary>
    Private Function ReadJumpLists() As XElement
        ' The file is read again on every call rather than cached. So after a save, delete or
        ' restore, callers always see what is on disk.
        If File.Exists(JumpListFile) Then Return XElement.Load(JumpListFile)
        ' An empty root, so callers find no JumpList elements. It is not written to disk here.
        Return <JumpLists/>
    End Function

    ''' <summary>
    ''' Fills cbiAllJumpList with the saved lists and shows the one that was selected when they were
    ''' saved. With none saved, an empty list is started.
    ''' </summary>
    Private Sub ShowJumpLists()
        Dim lists As XElement = ReadJumpLists()
        ' The names keep the order of the JumpList elements in the file.
        Dim names As List(Of String) = (From list In lists.<JumpList> Select list.@Name).ToList()
        ' With nothing saved, a single "Default" entry is offered. It stays unsaved, so
        ' ShowJumpList treats it as new.
        If names.Count = 0 Then names.Add("Default")
        cbiAllJumpList.Items.Clear()
        cbiAllJumpList.Items.AddRange(names.ToArray())
        ' The root's Selected attribute names the list saved last. If it is missing or names a
        ' deleted list, IndexOf gives -1 and Math.Max picks index 0. For example, with lists
        ' {"Work","Home"} and Selected="Home", index 1 is shown.
        cbiAllJumpList.SelectedIndex = Math.Max(0, names.IndexOf(lists.@Selected))
    End Sub

    Private Sub cbiAllJumpList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiAllJumpList.SelectedIndexChanged
        ' Selecting a list drops the tree's current contents. Edits that were not saved are lost,
        ' because ShowJumpList rebuilds from the file.
        If cbiAllJumpList.SelectedItem IsNot Nothing Then ShowJumpList(cbiAllJumpList.SelectedItem)
    End Sub

    ''' <summary>
    ''' Shows a list's items in the tree, its name and its allowable number. A list that was never
    ''' saved starts empty.
    ''' </summary>
    Private Sub ShowJumpList(ByVal name As String)
        ' The first JumpList element whose Name matches, or Nothing when the list was never saved.
        Dim list As XElement = ReadJumpLists().<JumpList>.FirstOrDefault(Function(saved) saved.@Name = name)
        jumpListSelectedName = name
        lbiJumpListName.Text = name
        IsCreateNew = list Is Nothing
        AdvTree1.Nodes.Clear()
        ' A new list starts with an allowable number of 10. A saved one takes the AllowNumber it
        ' was saved with.
        nudTotalAllowNumber.Value = If(IsCreateNew, 10, CDec(list.@AllowNumber))
        If Not IsCreateNew Then
            ' Top-level elements are groups or items. Only Item children of a group are read,
            ' which matches the two levels ToXml writes.
            For Each element In list.Elements()
                Dim node As Node = ToNode(element)
                For Each child In element.<Item>
                    node.Nodes.Add(ToNode(child))
                Next
                AdvTree1.Nodes.Add(node)
            Next
        End If
        ShowItemCount()
    End Sub

    Private Function ToNode(ByVal element As XElement) As Node
        ' The element name alone decides the kind of node. Any element other than Group is read as
        ' an item.
        If element.Name.LocalName = "Group" Then Return NewGroup(element.@Title)
        Return NewNode(element.@Title, element.@Path, element.@Parameter, element.@IconLocation, element.@IconIndex)
    End Function

    Private Function ToXml(ByVal node As Node) As XElement
        ' A non-Nothing Tag marks a group, which is written with its children nested inside it.
        ' Every other node is written as a self-contained Item.
        If node.Tag IsNot Nothing Then Return <Group Title=<%= node.Text %>><%= From child In node.Nodes Select ToXml(child) %></Group>
        ' Cells 1 to 4 hold path, parameter, icon location and icon index, in the order NewNode
        ' adds them.
        Return <Item Title=<%= node.Text %> Path=<%= node.Cells(1).Text %> Parameter=<%= node.Cells(2).Text %>
                   IconLocation=<%= node.Cells(3).Text %> IconIndex=<%= node.Cells(4).Text %>/>
    End Function

    Private Function ToShellLink(ByVal node As Node, ByVal category As String) As ShellLink
        ' The same cell layout that ToXml uses. The category is Nothing for top-level tasks and
        ' the group's title for grouped items.
        Return New ShellLink With {.Title = node.Text, .Path = node.Cells(1).Text, .Arguments = node.Cells(2).Text,
                                   .IconLocation = node.Cells(3).Text, .IconIndex = node.Cells(4).Text, .Category = category}
    End Function

    ''' <summary>
    ''' A tree node with the item's title, and its path, parameter, icon location and icon index in
    ''' the other columns. Its image is the item's icon, or a plain one when it names no icon.
    ''' </summary>
    Private Function NewNode(ByVal title As String, ByVal path As String, ByVal parameter As String, ByVal iconLocation As String, ByVal iconIndex As String) As Node
        Dim node As New Node(title)
        ' The four added cells follow the node's own title cell, so they land at indexes 1 to 4,
        ' which the rest of the form reads.
        For Each cellText In New String() {path, parameter, iconLocation, iconIndex}
            node.Cells.Add(New Cell(cellText))
        Next
        ' An empty icon location takes the shared plain icon. Otherwise the icon is extracted from
        ' that file at the given index, which is converted from its string form.
        node.Image = If(iconLocation = "", DefaultItemIcon, MyClsIcon.ExtractIconsByDPI(iconLocation, iconIndex).ToBitmap())
        Return node
    End Function

    ''' <summary>
    ''' A group becomes a category of the jump list; its Tag marks it.
    ''' </summary>
    Private Function NewGroup(ByVal title As String) As Node
        ' A group carries empty path, parameter and icon cells, so ToXml, the tree columns and the
        ' editors find the same five-column shape on every node.
        Dim group As Node = NewNode(title, "", "", "", "")
        ' Only groups get a Tag. Every other method uses this to tell groups from items.
        group.Tag = "Group"
        group.Image = GroupIcon
        Return group
    End Function

    ''' <summary>
    ''' Counts the items, those in groups included (a group itself is no item), into itemCount and
    ''' LIItemNum.
    ''' </summary>
    Private Sub ShowItemCount()
        itemCount = 0
        For Each node As Node In AdvTree1.Nodes
            ' A top-level item counts 1 and a group counts its children. For example, two
            ' top-level items plus a group of three give a count of 5, and an empty group adds 0.
            itemCount += If(node.Tag Is Nothing, 1, node.Nodes.Count)
        Next
        LIItemNum.Text = stConStatusItemCount & itemCount
    End Sub

    ''' <summary>
    ''' Adds an item to the selected group, or to the group of the selected item, else at the top
    ''' level. Past the allowable number nothing is added and stConMaxAllownum is shown instead.
    ''' </summary>
    Private Sub AddItem(ByVal title As String, ByVal path As String, ByVal parameter As String, ByVal iconLocation As String, ByVal iconIndex As Integer)
        ' The check runs before anything is built. With an allowable number of 10 and itemCount
        ' already at 10, the balloon is shown and the tree is left unchanged.
        If itemCount >= nudTotalAllowNumber.Value Then
            BalloonTip1.SetBalloonText(nudTotalAllowNumber, stConMaxAllownum)
            BalloonTip1.ShowBalloon(nudTotalAllowNumber)
            Return
        End If
        Dim group As Node = selectedNode
        ' A selected item inside a group points to that group. A top-level item has no parent, so
        ' it stays as group and its Nothing Tag later sends the new item to the top level.
        If group IsNot Nothing AndAlso group.Parent IsNot Nothing Then group = group.Parent
        lastNode = NewNode(title, path, parameter, iconLocation, iconIndex)
        ' Items go only into groups or the top level, never under another item, so the tree keeps
        ' at most two levels.
        If group IsNot Nothing AndAlso group.Tag IsNot Nothing Then group.Nodes.Add(lastNode) Else AdvTree1.Nodes.Add(lastNode)
        ' The count is refreshed before selecting the new node, so the next AddItem sees it.
        ShowItemCount()
        AdvTree1.SelectedNode = lastNode
    End Sub

    Private Sub biAddGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles biAddGroup.Click
        AddGroup(InputBox("Name of the new group:", biAddGroup.Text))
    End Sub

    Friend Sub AddGroup(ByVal title As String)
        ' Cancelling the InputBox returns an empty string, which adds nothing.
        If title = "" Then Return
        lastNode = NewGroup(title)
        ' Groups are added only at the top level and are not counted as items, so there is no
        ' limit check and no recount.
        AdvTree1.Nodes.Add(lastNode)
        AdvTree1.SelectedNode = lastNode
    End Sub

    Private Sub biAddFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles biAddFile.Click, biAddStartMenu.Click
        ' One handler serves both buttons. The Start-menu button limits the dialog to shortcuts
        ' and opens it in the user's Programs folder.
        OpenFileDialog1.Filter = If(sender Is biAddStartMenu, "Shortcuts (*.lnk)|*.lnk", "All files (*.*)|*.*")
        OpenFileDialog1.InitialDirectory = If(sender Is biAddStartMenu, Environment.GetFolderPath(Environment.SpecialFolder.Programs), "")
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then AddFile(OpenFileDialog1.FileName)
    End Sub

    Friend Sub AddFile(ByVal fileName As String)
        ' The title is the file name without extension, and the icon comes from the file itself at
        ' index 0. For example, "C:\Tools\app.exe" gives the title "app".
        AddItem(Path.GetFileNameWithoutExtension(fileName), fileName, "", fileName, 0)
    End Sub

    Private Sub biAddFolder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles biAddFolder.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then AddFolder(FolderBrowserDialog1.SelectedPath)
    End Sub

    Friend Sub AddFolder(ByVal folder As String)
        ' The title is the last folder name, for example "Data" for "C:\Data". The icon comes from
        ' shell32.dll at index 3, the same index GroupIcon uses.
        AddItem(Path.GetFileName(folder), folder, "", System.Environment.SystemDirectory & "\shell32.dll", 3)
    End Sub

    Private Sub biAddURL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles biAddURL.Click
        AddURL(InputBox("URL:", biAddURL.Text))
    End Sub

    Friend Sub AddURL(ByVal url As String)
        If url = "" Then Return
        ' A URL is both title and path. With no icon location, it shows the plain item icon.
        AddItem(url, url, "", "", 0)
    End Sub

    Private Sub biUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles biUp.Click, biDown.Click
        ' One handler for both buttons. Up moves the node one place earlier and Down one place
        ' later.
        MoveSelectedNode(If(sender Is biUp, -1, 1))
    End Sub

    ''' <summary>
    ''' Moves the selected node up (-1) or down (1) among its siblings.
    ''' </summary>
    Private Sub MoveSelectedNode(ByVal offset As Integer)
        If selectedNode Is Nothing Then Return
        Dim node As Node = selectedNode
        ' A node moves only among its own siblings, so an item never leaves its group this way.
        Dim siblings As NodeCollection = If(node.Parent Is Nothing, AdvTree1.Nodes, node.Parent.Nodes)
        Dim index As Integer = node.Index + offset
        ' A move past either end does nothing. For example, Up on index 0 gives -1 and returns.
        If index < 0 OrElse index >= siblings.Count Then Return
        siblings.Remove(node)
        ' After Remove, the list is one shorter, so inserting at the computed index puts the node
        ' exactly one place over. For example, Down on index 1 of three goes to index 2, the end.
        siblings.Insert(index, node)
        ' Reselecting runs AdvTree1_AfterNodeSelect again, so selectedNode and the editors still
        ' point at the moved node.
        AdvTree1.SelectedNode = node
    End Sub

    Private Sub biRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles biRemove.Click
        If selectedNode Is Nothing Then Return
        ' Removing a group removes its items with it, and the recount reflects that.
        selectedNode.Remove()
        ShowItemCount()
    End Sub

    Private Sub biRemoveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles biRemoveAll.Click
        If MsgBox("Remove all items of this jump list?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then RemoveAll()
    End Sub

    Friend Sub RemoveAll()
        ' Only the tree is cleared. The saved file changes on the next save.
        AdvTree1.Nodes.Clear()
        ShowItemCount()
    End Sub

    Private Sub AdvTree1_AfterNodeSelect(ByVal sender As Object, ByVal e As AdvTreeNodeEventArgs) Handles AdvTree1.AfterNodeSelect
        ' selectedNode is cleared before the editors are filled, so their TextChanged handlers do
        ' not write the new node's text into the node selected before. It is set again on the last
        ' line.
        selectedNode = Nothing
        GBEdit.Enabled = e.Node IsNot Nothing
        If e.Node Is Nothing Then Return
        txbTitle.Text = e.Node.Text
        txbPath.Text = e.Node.Cells(1).Text
        txbParameter.Text = e.Node.Cells(2).Text
        ' A group shows the fixed group button icon rather than its tree image.
        btnChangeIcon.Image = If(e.Node.Tag Is Nothing, e.Node.Image, GroupButtonIcon)
        selectedNode = e.Node
    End Sub

    Private Sub txbTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txbTitle.TextChanged
        ' Typing in the editor renames the node in the tree directly. The file changes only on
        ' save.
        If selectedNode IsNot Nothing Then selectedNode.Text = txbTitle.Text
    End Sub

    Private Sub txbParameter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txbParameter.TextChanged
        If selectedNode IsNot Nothing Then selectedNode.Cells(2).Text = txbParameter.Text
    End Sub

    Private Sub btnEditFindPath_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditFindPath.Click
        OpenFileDialog1.Filter = "All files (*.*)|*.*"
        OpenFileDialog1.FileName = ""
        ' AndAlso keeps the dialog from opening when nothing is selected or a group is selected,
        ' since groups have no path.
        If selectedNode IsNot Nothing AndAlso selectedNode.Tag Is Nothing AndAlso OpenFileDialog1.ShowDialog() = DialogResult.OK Then ChangePath(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Gives the selected item a new path. An icon that was taken from the old path is taken from
    ''' the new one.
    ''' </summary>
    Friend Sub ChangePath(ByVal fileName As String)
        ' The old path is kept only to compare it with the icon location below.
        txbPathBeforeEdit = txbPath.Text
        txbPath.Text = fileName
        selectedNode.Cells(1).Text = fileName
        ' Only an icon that was taken from the old path follows the new file, at index 0. A custom
        ' icon from elsewhere is left alone.
        If selectedNode.Cells(3).Text = txbPathBeforeEdit Then ChangeIcon(fileName, 0)
    End Sub

    Private Sub btnChangeIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChangeIcon.Click
        OpenFileDialog1.Filter = "Icons (*.ico;*.exe;*.dll)|*.ico;*.exe;*.dll|All files (*.*)|*.*"
        OpenFileDialog1.FileName = ""
        ' Groups never get a custom icon, because the dialog opens only for items.
        If selectedNode IsNot Nothing AndAlso selectedNode.Tag Is Nothing AndAlso OpenFileDialog1.ShowDialog() = DialogResult.OK Then ChangeIcon(OpenFileDialog1.FileName, 0)
    End Sub

    Friend Sub ChangeIcon(ByVal iconLocation As String, ByVal iconIndex As Integer)
        selectedNode.Cells(3).Text = iconLocation
        selectedNode.Cells(4).Text = iconIndex
        ' The new image is shown in the tree and on the button at once. The stored location and
        ' index are what ToXml and ToShellLink use later.
        selectedNode.Image = MyClsIcon.ExtractIconsByDPI(iconLocation, iconIndex).ToBitmap()
        btnChangeIcon.Image = selectedNode.Image
    End Sub

    Private Sub btiCreateAnotherJumpList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btiCreateAnotherJumpList.Click
        CreateJumpList(InputBox("Name of the new jump list:", btiCreateAnotherJumpList.Text))
    End Sub

    ''' <summary>
    ''' Starts an empty list under a new name; it is kept once it is saved.
    ''' </summary>
    Friend Sub CreateJumpList(ByVal name As String)
        If name = "" Then Return
        ' A name already in the selector is not added twice. It is just selected.
        If Not cbiAllJumpList.Items.Contains(name) Then cbiAllJumpList.Items.Add(name)
        ' Selecting raises SelectedIndexChanged, so ShowJumpList loads the list. An unsaved name
        ' starts empty, with an allowable number of 10.
        cbiAllJumpList.SelectedItem = name
    End Sub

    Private Sub btiDeleteJumpList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btiDeleteJumpList.Click
        If MsgBox("Delete the jump list """ & jumpListSelectedName & """?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then DeleteJumpList()
    End Sub

    ''' <summary>
    ''' Deletes the selected list; one that was never saved only leaves cbiAllJumpList.
    ''' </summary>
    Friend Sub DeleteJumpList()
        ' A list that was never saved has nothing in the file to remove. Reloading below then
        ' leaves it out of the selector.
        If Not IsCreateNew Then
            Dim lists As XElement = ReadJumpLists()
            lists.<JumpList>.Where(Function(list) list.@Name = jumpListSelectedName).Remove()
            lists.Save(JumpListFile)
        End If
        ' Reloading from the file picks the list named by Selected, or the first one, or "Default"
        ' when none remain.
        ShowJumpLists()
    End Sub

    Private Sub BISave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BISave.Click
        SaveJumpList()
    End Sub

    ''' <summary>
    ''' Keeps the selected list, with its items and allowable number, beside the other saved lists,
    ''' and hands it to the taskbar: groups become categories, top-level items tasks.
    ''' </summary>
    Friend Sub SaveJumpList()
        Dim lists As XElement = ReadJumpLists()
        ' Only the top-level nodes are passed to ToXml, which nests each group's items itself.
        Dim list As XElement = <JumpList Name=<%= jumpListSelectedName %> AllowNumber=<%= nudTotalAllowNumber.Value %>>
                                   <%= From node In AdvTree1.Nodes Select ToXml(node) %>
                               </JumpList>
        Dim saved As XElement = lists.<JumpList>.FirstOrDefault(Function(other) other.@Name = jumpListSelectedName)
        ' A list saved earlier keeps its place in the file. A new one is added at the end.
        If saved Is Nothing Then lists.Add(list) Else saved.ReplaceWith(list)
        ' Remembered so ShowJumpLists shows this list the next time it runs.
        lists.@Selected = jumpListSelectedName
        lists.Save(JumpListFile)
        IsCreateNew = False
        ' Both clears come before the rebuild, so the taskbar holds only this list's tasks and
        ' categories and nothing from the list shown before.
        jumpListMgr.ClearAllUserTasks()
        jumpListMgr.ClearCustomDestinations()
        For Each node As Node In AdvTree1.Nodes
            If node.Tag Is Nothing Then
                ' Top-level items become tasks with no category.
                jumpListMgr.AddUserTask(ToShellLink(node, Nothing))
            Else
                For Each child As Node In node.Nodes
                    ' Each item in a group becomes a custom destination under a category named
                    ' after the group's title. An empty group adds nothing.
                    jumpListMgr.AddCustomDestination(ToShellLink(child, node.Text))
                Next
            End If
        Next
        ' Applies the rebuilt tasks and categories to the taskbar in one step after they are all
        ' added.
        jumpListMgr.Refresh()
    End Sub

    Private Sub btiBackup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btiBackup.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then BackupJumpLists(FolderBrowserDialog1.SelectedPath)
    End Sub

    ''' <summary>
    ''' Copies the saved lists into a folder, as JumpLists.xml.
    ''' </summary>
    Friend Sub BackupJumpLists(ByVal folder As String)
        ' Going through ReadJumpLists means that, with nothing saved, an empty JumpLists document
        ' is written. Any JumpLists.xml already in that folder is overwritten.
        ReadJumpLists().Save(folder & "\JumpLists.xml")
    End Sub

    Private Sub btiRestore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btiRestore.Click
        OpenFileDialog1.Filter = "Jump lists (*.xml)|*.xml"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then RestoreJumpLists(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Takes a backup as the saved lists and shows them.
    ''' </summary>
    Friend Sub RestoreJumpLists(ByVal backupFile As String)
        ' The backup is parsed before anything is saved, so a file that fails to load leaves
        ' JumpListFile as it was.
        XElement.Load(backupFile).Save(JumpListFile)
        ' The restored file's Selected attribute decides which list is shown. The taskbar changes
        ' only on the next save.
        ShowJumpLists()
    End Sub

    Private Sub btiExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btiExit.Click
        Me.Close()
    End Sub

    Private Sub picHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picHelp.Click
        ' The caption and text are set on each click just before the balloon is shown.
        BalloonTip1.SetBalloonCaption(picHelp, "Help")
        BalloonTip1.SetBalloonText(picHelp, "Choose or create a jump list at the top." & vbCrLf &
                                   "The commands on the right add items, into the selected group if there is one." & vbCrLf &
                                   "Select an item to edit it below." & vbCrLf &
                                   "Save keeps every list and hands the selected one to the taskbar.")
        BalloonTip1.ShowBalloon(picHelp)
    End Sub
End Class
