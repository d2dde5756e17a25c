Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
            Me.lblNameForJumpList = New System.Windows.Forms.Label
            Me.txbxNameforJumpList = New System.Windows.Forms.TextBox
            Me.GroupBox2 = New System.Windows.Forms.GroupBox
            Me.btnFileOpen = New System.Windows.Forms.Button
            Me.btnTestCodeshortlinkfileopen = New System.Windows.Forms.Button
            Me.txbxCustomShortcutToAdd = New System.Windows.Forms.TextBox
            Me.txbxCustomShortcutDestination = New System.Windows.Forms.TextBox
            Me.Label3 = New System.Windows.Forms.Label
            Me.Label5 = New System.Windows.Forms.Label
            Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
            Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
            Me.styleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
            Me.spnrIconIndex = New System.Windows.Forms.NumericUpDown
            Me.sbShortcutCreator = New DevComponents.DotNetBar.Bar
            Me.lblMsgShortcutCreator = New DevComponents.DotNetBar.LabelItem
            Me.labelItem3 = New DevComponents.DotNetBar.LabelItem
            Me.labelItem2 = New DevComponents.DotNetBar.LabelItem
            Me.labelItem4 = New DevComponents.DotNetBar.LabelItem
            Me.spinnerColumn = New DevComponents.DotNetBar.ControlContainerItem
            Me.labelItem7 = New DevComponents.DotNetBar.ButtonItem
            Me.grpbxSeparator = New System.Windows.Forms.Panel
            Me.lblShortcutToDestination = New DevComponents.DotNetBar.ButtonItem
            Me.lblIconFile = New DevComponents.DotNetBar.ButtonItem
            Me.labelItem9 = New DevComponents.DotNetBar.ButtonItem
            Me.labelItem10 = New DevComponents.DotNetBar.ButtonItem
            Me.labelItem8 = New DevComponents.DotNetBar.ButtonItem
            Me.labelItem12 = New DevComponents.DotNetBar.ButtonItem
            Me.labelItem11 = New DevComponents.DotNetBar.ButtonItem
            Me.labelItem14 = New DevComponents.DotNetBar.ButtonItem
            Me.lblIconIndex = New DevComponents.DotNetBar.ButtonItem
            Me.labelItem13 = New DevComponents.DotNetBar.ButtonItem
            Me.spinnerColumn2 = New DevComponents.DotNetBar.ControlContainerItem
            Me.dotNetBarManager1 = New DevComponents.DotNetBar.DotNetBarManager(Me.components)
            Me.dockSite4 = New DevComponents.DotNetBar.DockSite
            Me.dockSite2 = New DevComponents.DotNetBar.DockSite
            Me.dockSite1 = New DevComponents.DotNetBar.DockSite
            Me.dockSite3 = New DevComponents.DotNetBar.DockSite
            Me.dockSite8 = New DevComponents.DotNetBar.DockSite
            Me.dockSite7 = New DevComponents.DotNetBar.DockSite
            Me.dockSite6 = New DevComponents.DotNetBar.DockSite
            Me.dockSite5 = New DevComponents.DotNetBar.DockSite
            Me.bar1 = New DevComponents.DotNetBar.Bar
            Me.picHead = New System.Windows.Forms.PictureBox
            Me.cmbBxChooseIcon = New DevComponents.DotNetBar.ComboBoxItem
            Me.buttonItemBrowseIcon = New DevComponents.DotNetBar.ButtonItem
            Me.labelItem1 = New DevComponents.DotNetBar.ButtonItem
            Me.labelItem5 = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItem4 = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemIECersteller = New DevComponents.DotNetBar.ButtonItem
            Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle
            Me.Panel1 = New System.Windows.Forms.Panel
            Me.itemPanel1 = New DevComponents.DotNetBar.ItemPanel
            Me.buttonItemVlcPlayerFiles = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemVlcPlayer = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemMPlayerClassic = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemOpenFile = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemOpenProgramm = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemWindowsFolder = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemExecuteCommand = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemOpenFolder = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemRunPrg = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemOpenFileWithStartProg = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemOpenFolderWithDefaultProg = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemOpenApplications = New DevComponents.DotNetBar.ButtonItem
            Me.buttonItemIntegrateMCL = New DevComponents.DotNetBar.ButtonItem
            Me.Tree = New DevComponents.AdvTree.AdvTree
            Me.colTitle = New DevComponents.AdvTree.ColumnHeader
            Me.colInfo = New DevComponents.AdvTree.ColumnHeader
            Me.colIconFile = New DevComponents.AdvTree.ColumnHeader
            Me.colDestination = New DevComponents.AdvTree.ColumnHeader
            Me.colIconIndex = New DevComponents.AdvTree.ColumnHeader
            Me.nodeConnector1 = New DevComponents.AdvTree.NodeConnector
            Me.elementStyle2 = New DevComponents.DotNetBar.ElementStyle
            Me.colShortcut = New DevComponents.AdvTree.ColumnHeader
            Me.baloonTipOutdatedWordin0301 = New DevComponents.DotNetBar.BalloonTip
            Me.GroupBox2.SuspendLayout()
            CType(Me.spnrIconIndex, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.sbShortcutCreator, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.sbShortcutCreator.SuspendLayout()
            Me.grpbxSeparator.SuspendLayout()
            CType(Me.bar1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.bar1.SuspendLayout()
            CType(Me.picHead, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel1.SuspendLayout()
            CType(Me.Tree, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'lblNameForJumpList
            '
            Me.lblNameForJumpList.AutoSize = True
            Me.lblNameForJumpList.Location = New System.Drawing.Point(21, 20)
            Me.lblNameForJumpList.Name = "lblNameForJumpList"
            Me.lblNameForJumpList.Size = New System.Drawing.Size(32, 17)
            Me.lblNameForJumpList.TabIndex = 35
            Me.lblNameForJumpList.Text = "Title:"
            '
            'txbxNameforJumpList
            '
            Me.txbxNameforJumpList.Location = New System.Drawing.Point(65, 18)
            Me.txbxNameforJumpList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.txbxNameforJumpList.Name = "txbxNameforJumpList"
            Me.txbxNameforJumpList.Size = New System.Drawing.Size(190, 24)
            Me.txbxNameforJumpList.TabIndex = 36
            '
            'GroupBox2
            '
            Me.GroupBox2.Controls.Add(Me.btnFileOpen)
            Me.GroupBox2.Controls.Add(Me.btnTestCodeshortlinkfileopen)
            Me.GroupBox2.Controls.Add(Me.txbxCustomShortcutToAdd)
            Me.GroupBox2.Controls.Add(Me.txbxCustomShortcutDestination)
            Me.GroupBox2.Controls.Add(Me.txbxNameforJumpList)
            Me.GroupBox2.Controls.Add(Me.Label3)
            Me.GroupBox2.Controls.Add(Me.Label5)
            Me.GroupBox2.Controls.Add(Me.lblNameForJumpList)
            Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
            Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.GroupBox2.Name = "GroupBox2"
            Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.GroupBox2.Size = New System.Drawing.Size(769, 78)
            Me.GroupBox2.TabIndex = 37
            Me.GroupBox2.TabStop = False
            Me.GroupBox2.Text = "Add custom shortcut - copy and paste path of file / foldet with CTRL+V and enter " & _
                "below"
            '
            'btnFileOpen
            '
            Me.btnFileOpen.Location = New System.Drawing.Point(568, 44)
            Me.btnFileOpen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.btnFileOpen.Name = "btnFileOpen"
            Me.btnFileOpen.Size = New System.Drawing.Size(41, 26)
            Me.btnFileOpen.TabIndex = 47
            Me.btnFileOpen.Text = "Open..."
            Me.btnFileOpen.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Me.btnFileOpen.UseVisualStyleBackColor = True
            '
            'btnTestCodeshortlinkfileopen
            '
            Me.btnTestCodeshortlinkfileopen.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnTestCodeshortlinkfileopen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
            Me.btnTestCodeshortlinkfileopen.Location = New System.Drawing.Point(652, 16)
            Me.btnTestCodeshortlinkfileopen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.btnTestCodeshortlinkfileopen.Name = "btnTestCodeshortlinkfileopen"
            Me.btnTestCodeshortlinkfileopen.Size = New System.Drawing.Size(97, 51)
            Me.btnTestCodeshortlinkfileopen.TabIndex = 46
            Me.btnTestCodeshortlinkfileopen.Text = "Add custom shortcut to JumpList"
            Me.btnTestCodeshortlinkfileopen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            Me.btnTestCodeshortlinkfileopen.UseVisualStyleBackColor = True
            '
            'txbxCustomShortcutToAdd
            '
            Me.txbxCustomShortcutToAdd.Location = New System.Drawing.Point(373, 18)
            Me.txbxCustomShortcutToAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.txbxCustomShortcutToAdd.Name = "txbxCustomShortcutToAdd"
            Me.txbxCustomShortcutToAdd.Size = New System.Drawing.Size(190, 24)
            Me.txbxCustomShortcutToAdd.TabIndex = 44
            '
            'txbxCustomShortcutDestination
            '
            Me.txbxCustomShortcutDestination.BackColor = System.Drawing.SystemColors.Window
            Me.txbxCustomShortcutDestination.Location = New System.Drawing.Point(65, 45)
            Me.txbxCustomShortcutDestination.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.txbxCustomShortcutDestination.Name = "txbxCustomShortcutDestination"
            Me.txbxCustomShortcutDestination.ReadOnly = True
            Me.txbxCustomShortcutDestination.Size = New System.Drawing.Size(498, 24)
            Me.txbxCustomShortcutDestination.TabIndex = 38
            '
            'Label3
            '
            Me.Label3.AutoSize = True
            Me.Label3.Location = New System.Drawing.Point(295, 19)
            Me.Label3.Name = "Label3"
            Me.Label3.Size = New System.Drawing.Size(68, 17)
            Me.Label3.TabIndex = 43
            Me.Label3.Text = "Shortcut to"
            '
            'Label5
            '
            Me.Label5.AutoSize = True
            Me.Label5.Location = New System.Drawing.Point(21, 47)
            Me.Label5.Name = "Label5"
            Me.Label5.Size = New System.Drawing.Size(33, 17)
            Me.Label5.TabIndex = 37
            Me.Label5.Text = "Path:"
            '
            'OpenFileDialog1
            '
            Me.OpenFileDialog1.FileName = "OpenFileDialog1"
            '
            'styleManager1
            '
            Me.styleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Blue
            '
            'spnrIconIndex
            '
            Me.spnrIconIndex.Location = New System.Drawing.Point(510, 2)
            Me.spnrIconIndex.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            Me.spnrIconIndex.Name = "spnrIconIndex"
            Me.spnrIconIndex.Size = New System.Drawing.Size(47, 24)
            Me.spnrIconIndex.TabIndex = 64
            Me.spnrIconIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'sbShortcutCreator
            '
            Me.sbShortcutCreator.BarType = DevComponents.DotNetBar.eBarType.StatusBar
            Me.sbShortcutCreator.Controls.Add(Me.spnrIconIndex)
            Me.sbShortcutCreator.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.sbShortcutCreator.Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
            Me.sbShortcutCreator.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblMsgShortcutCreator, Me.labelItem3, Me.labelItem2, Me.spinnerColumn, Me.labelItem7})
            Me.sbShortcutCreator.Location = New System.Drawing.Point(0, 501)
            Me.sbShortcutCreator.Name = "sbShortcutCreator"
            Me.sbShortcutCreator.Size = New System.Drawing.Size(769, 29)
            Me.sbShortcutCreator.Stretch = True
            Me.sbShortcutCreator.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
            Me.sbShortcutCreator.TabIndex = 65
            Me.sbShortcutCreator.TabStop = False
            '
            'lblMsgShortcutCreator
            '
            Me.lblMsgShortcutCreator.Name = "lblMsgShortcutCreator"
            Me.lblMsgShortcutCreator.Text = "----------------------- ShortcutCreator by Max Muster - " & _
                "http://author-site.example -------------------------"
            Me.lblMsgShortcutCreator.Width = 230
            '
            'labelItem3
            '
            Me.labelItem3.BeginGroup = True
            Me.labelItem3.Name = "labelItem3"
            Me.labelItem3.Width = 100
            '
            'labelItem2
            '
            Me.labelItem2.BeginGroup = True
            Me.labelItem2.Name = "labelItem2"
            Me.labelItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.labelItem4})
            Me.labelItem2.Text = "Set icon:"
            Me.labelItem2.Tooltip = "Specifies the location of an icon. The file names of icons in the file must not ex" & _
                "ceed 260 characters."
            '
            'labelItem4
            '
            Me.labelItem4.Name = "labelItem4"
            Me.labelItem4.Text = "labelItem4"
            '
            'spinnerColumn
            '
            Me.spinnerColumn.AllowItemResize = False
            Me.spinnerColumn.Control = Me.spnrIconIndex
            Me.spinnerColumn.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
            Me.spinnerColumn.Name = "spinnerColumn"
            '
            'labelItem7
            '
            Me.labelItem7.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.labelItem7.Cursor = System.Windows.Forms.Cursors.Default
            Me.labelItem7.FontBold = True
            Me.labelItem7.HotFontBold = True
            Me.labelItem7.Image = CType(resources.GetObject("labelItem7.Image"), System.Drawing.Image)
            Me.labelItem7.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
            Me.labelItem7.Name = "labelItem7"
            Me.labelItem7.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
            Me.labelItem7.Text = "Icon Index"
            '
            'grpbxSeparator
            '
            Me.grpbxSeparator.Controls.Add(Me.GroupBox2)
            Me.grpbxSeparator.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.grpbxSeparator.Location = New System.Drawing.Point(0, 423)
            Me.grpbxSeparator.Name = "grpbxSeparator"
            Me.grpbxSeparator.Size = New System.Drawing.Size(769, 78)
            Me.grpbxSeparator.TabIndex = 68
            '
            'lblShortcutToDestination
            '
            Me.lblShortcutToDestination.Name = "lblShortcutToDestination"
            Me.lblShortcutToDestination.Text = "Shortcut to destination:"
            '
            'lblIconFile
            '
            Me.lblIconFile.Name = "lblIconFile"
            Me.lblIconFile.Text = "Icon file:"
            '
            'labelItem9
            '
            Me.labelItem9.Name = "labelItem9"
            Me.labelItem9.Text = "labelItem9"
            '
            'labelItem10
            '
            Me.labelItem10.Name = "labelItem10"
            Me.labelItem10.Text = "Icon index:"
            '
            'labelItem8
            '
            Me.labelItem8.Name = "labelItem8"
            Me.labelItem8.Text = "labelItem8"
            '
            'labelItem12
            '
            Me.labelItem12.Name = "labelItem12"
            Me.labelItem12.Text = "labelItem9"
            '
            'labelItem11
            '
            Me.labelItem11.Name = "labelItem11"
            Me.labelItem11.Text = "Icon file:"
            '
            'labelItem14
            '
            Me.labelItem14.Name = "labelItem14"
            Me.labelItem14.Text = "Shortcut to destination:"
            '
            'lblIconIndex
            '
            Me.lblIconIndex.Name = "lblIconIndex"
            Me.lblIconIndex.Text = "Icon index:"
            '
            'labelItem13
            '
            Me.labelItem13.Name = "labelItem13"
            Me.labelItem13.Text = "labelItem8"
            '
            'spinnerColumn2
            '
            Me.spinnerColumn2.AllowItemResize = False
            Me.spinnerColumn2.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
            Me.spinnerColumn2.Name = "spinnerColumn2"
            '
            'dotNetBarManager1
            '
            Me.dotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
            Me.dotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
            Me.dotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
            Me.dotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
            Me.dotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
            Me.dotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
            Me.dotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlY)
            Me.dotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
            Me.dotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
            Me.dotNetBarManager1.BottomDockSite = Me.dockSite4
            Me.dotNetBarManager1.EnableFullSizeDock = False
            Me.dotNetBarManager1.LeftDockSite = Me.dockSite2
            Me.dotNetBarManager1.ParentForm = Me
            Me.dotNetBarManager1.RightDockSite = Me.dockSite1
            Me.dotNetBarManager1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
            Me.dotNetBarManager1.ToolbarBottomDockSite = Me.dockSite3
            Me.dotNetBarManager1.ToolbarLeftDockSite = Me.dockSite8
            Me.dotNetBarManager1.ToolbarRightDockSite = Me.dockSite7
            Me.dotNetBarManager1.ToolbarTopDockSite = Me.dockSite6
            Me.dotNetBarManager1.TopDockSite = Me.dockSite5
            '
            'dockSite4
            '
            Me.dockSite4.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
            Me.dockSite4.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.dockSite4.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
            Me.dockSite4.Location = New System.Drawing.Point(0, 530)
            Me.dockSite4.Name = "dockSite4"
            Me.dockSite4.Size = New System.Drawing.Size(769, 0)
            Me.dockSite4.TabIndex = 72
            Me.dockSite4.TabStop = False
            '
            'dockSite2
            '
            Me.dockSite2.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
            Me.dockSite2.Dock = System.Windows.Forms.DockStyle.Left
            Me.dockSite2.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
            Me.dockSite2.Location = New System.Drawing.Point(0, 0)
            Me.dockSite2.Name = "dockSite2"
            Me.dockSite2.Size = New System.Drawing.Size(0, 530)
            Me.dockSite2.TabIndex = 69
            Me.dockSite2.TabStop = False
            '
            'dockSite1
            '
            Me.dockSite1.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
            Me.dockSite1.Dock = System.Windows.Forms.DockStyle.Right
            Me.dockSite1.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
            Me.dockSite1.Location = New System.Drawing.Point(769, 0)
            Me.dockSite1.Name = "dockSite1"
            Me.dockSite1.Size = New System.Drawing.Size(0, 530)
            Me.dockSite1.TabIndex = 70
            Me.dockSite1.TabStop = False
            '
            'dockSite3
            '
            Me.dockSite3.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
            Me.dockSite3.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.dockSite3.Location = New System.Drawing.Point(0, 530)
            Me.dockSite3.Name = "dockSite3"
            Me.dockSite3.Size = New System.Drawing.Size(769, 0)
            Me.dockSite3.TabIndex = 76
            Me.dockSite3.TabStop = False
            '
            'dockSite8
            '
            Me.dockSite8.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
            Me.dockSite8.Dock = System.Windows.Forms.DockStyle.Left
            Me.dockSite8.Location = New System.Drawing.Point(0, 0)
            Me.dockSite8.Name = "dockSite8"
            Me.dockSite8.Size = New System.Drawing.Size(0, 530)
            Me.dockSite8.TabIndex = 73
            Me.dockSite8.TabStop = False
            '
            'dockSite7
            '
            Me.dockSite7.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
            Me.dockSite7.Dock = System.Windows.Forms.DockStyle.Right
            Me.dockSite7.Location = New System.Drawing.Point(769, 0)
            Me.dockSite7.Name = "dockSite7"
            Me.dockSite7.Size = New System.Drawing.Size(0, 530)
            Me.dockSite7.TabIndex = 74
            Me.dockSite7.TabStop = False
            '
            'dockSite6
            '
            Me.dockSite6.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
            Me.dockSite6.Dock = System.Windows.Forms.DockStyle.Top
            Me.dockSite6.Location = New System.Drawing.Point(0, 0)
            Me.dockSite6.Name = "dockSite6"
            Me.dockSite6.Size = New System.Drawing.Size(769, 0)
            Me.dockSite6.TabIndex = 75
            Me.dockSite6.TabStop = False
            '
            'dockSite5
            '
            Me.dockSite5.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
            Me.dockSite5.Dock = System.Windows.Forms.DockStyle.Top
            Me.dockSite5.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
            Me.dockSite5.Location = New System.Drawing.Point(0, 0)
            Me.dockSite5.Name = "dockSite5"
            Me.dockSite5.Size = New System.Drawing.Size(769, 0)
            Me.dockSite5.TabIndex = 71
            Me.dockSite5.TabStop = False
            '
            'bar1
            '
            Me.bar1.Controls.Add(Me.picHead)
            Me.bar1.Dock = System.Windows.Forms.DockStyle.Top
            Me.bar1.Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
            Me.bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.cmbBxChooseIcon, Me.buttonItemBrowseIcon, Me.labelItem1, Me.labelItem5, Me.buttonItem4, Me.buttonItemIECersteller})
            Me.bar1.Location = New System.Drawing.Point(0, 0)
            Me.bar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.bar1.Name = "bar1"
            Me.bar1.Size = New System.Drawing.Size(769, 33)
            Me.bar1.Stretch = True
            Me.bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
            Me.bar1.TabIndex = 77
            Me.bar1.TabStop = False
            '
            'picHead
            '
            Me.picHead.BackColor = System.Drawing.Color.Transparent
            Me.picHead.Image = CType(resources.GetObject("picHead.Image"), System.Drawing.Image)
            Me.picHead.Location = New System.Drawing.Point(738, 6)
            Me.picHead.Name = "picHead"
            Me.picHead.Size = New System.Drawing.Size(24, 24)
            Me.picHead.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.picHead.TabIndex = 10001
            Me.picHead.TabStop = False
            '
            'cmbBxChooseIcon
            '
            Me.cmbBxChooseIcon.ComboWidth = 180
            Me.cmbBxChooseIcon.DropDownHeight = 110
            Me.cmbBxChooseIcon.DropDownWidth = 180
            Me.cmbBxChooseIcon.ItemHeight = 18
            Me.cmbBxChooseIcon.Name = "cmbBxChooseIcon"
            '
            'buttonItemBrowseIcon
            '
            Me.buttonItemBrowseIcon.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemBrowseIcon.Image = CType(resources.GetObject("buttonItemBrowseIcon.Image"), System.Drawing.Image)
            Me.buttonItemBrowseIcon.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.buttonItemBrowseIcon.Name = "buttonItemBrowseIcon"
            Me.buttonItemBrowseIcon.Text = "choose icon"
            Me.buttonItemBrowseIcon.Tooltip = "Open file dialog and choose your own icon!"
            '
            'labelItem1
            '
            Me.labelItem1.AutoExpandOnClick = True
            Me.labelItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.labelItem1.Image = CType(resources.GetObject("labelItem1.Image"), System.Drawing.Image)
            Me.labelItem1.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.labelItem1.Name = "labelItem1"
            Me.labelItem1.Text = "  About"
            Me.labelItem1.Tooltip = "This program is Freeware."
            '
            'labelItem5
            '
            Me.labelItem5.BeginGroup = True
            Me.labelItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.labelItem5.Image = CType(resources.GetObject("labelItem5.Image"), System.Drawing.Image)
            Me.labelItem5.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.labelItem5.Name = "labelItem5"
            Me.labelItem5.Text = "Exit"
            Me.labelItem5.Tooltip = "Click to exit."
            '
            'buttonItem4
            '
            Me.buttonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItem4.Image = CType(resources.GetObject("buttonItem4.Image"), System.Drawing.Image)
            Me.buttonItem4.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.buttonItem4.Name = "buttonItem4"
            Me.buttonItem4.Text = "Show build notes"
            Me.buttonItem4.Tooltip = "Build 1. Feb. 2010"
            '
            'buttonItemIECersteller
            '
            Me.buttonItemIECersteller.BeginGroup = True
            Me.buttonItemIECersteller.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemIECersteller.Image = CType(resources.GetObject("buttonItemIECersteller.Image"), System.Drawing.Image)
            Me.buttonItemIECersteller.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.buttonItemIECersteller.Name = "buttonItemIECersteller"
            Me.buttonItemIECersteller.Text = "Internet Explorer Cert. (wininet)"
            '
            'ElementStyle1
            '
            Me.ElementStyle1.Class = ""
            Me.ElementStyle1.CornerType = DevComponents.DotNetBar.eCornerType.Square
            Me.ElementStyle1.Name = "ElementStyle1"
            Me.ElementStyle1.TextColor = System.Drawing.SystemColors.ControlText
            '
            'Panel1
            '
            Me.Panel1.Controls.Add(Me.itemPanel1)
            Me.Panel1.Controls.Add(Me.Tree)
            Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.Panel1.Location = New System.Drawing.Point(0, 33)
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(769, 390)
            Me.Panel1.TabIndex = 78
            '
            'itemPanel1
            '
            Me.itemPanel1.BackgroundStyle.Class = "QATItemPanelClass"
            Me.itemPanel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
            Me.itemPanel1.ContainerControlProcessDialogKey = True
            Me.itemPanel1.Cursor = System.Windows.Forms.Cursors.Default
            Me.itemPanel1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.itemPanel1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.buttonItemVlcPlayerFiles, Me.buttonItemVlcPlayer, Me.buttonItemMPlayerClassic, Me.buttonItemOpenFile, Me.buttonItemOpenProgramm, Me.buttonItemWindowsFolder, Me.buttonItemExecuteCommand, Me.buttonItemOpenFolder, Me.buttonItemRunPrg, Me.buttonItemOpenFileWithStartProg, Me.buttonItemOpenFolderWithDefaultProg, Me.buttonItemOpenApplications, Me.buttonItemIntegrateMCL})
            Me.itemPanel1.ItemSpacing = 3
            Me.itemPanel1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
            Me.itemPanel1.Location = New System.Drawing.Point(567, 0)
            Me.itemPanel1.Name = "itemPanel1"
            Me.itemPanel1.Size = New System.Drawing.Size(202, 390)
            Me.itemPanel1.TabIndex = 67
            '
            'buttonItemVlcPlayerFiles
            '
            Me.buttonItemVlcPlayerFiles.BeginGroup = True
            Me.buttonItemVlcPlayerFiles.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemVlcPlayerFiles.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemVlcPlayerFiles.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemVlcPlayerFiles.HotFontUnderline = True
            Me.buttonItemVlcPlayerFiles.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemVlcPlayerFiles.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemVlcPlayerFiles.Image = CType(resources.GetObject("buttonItemVlcPlayerFiles.Image"), System.Drawing.Image)
            Me.buttonItemVlcPlayerFiles.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemVlcPlayerFiles.Name = "buttonItemVlcPlayerFiles"
            Me.buttonItemVlcPlayerFiles.Text = "VLC-Player Files"
            '
            'buttonItemVlcPlayer
            '
            Me.buttonItemVlcPlayer.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemVlcPlayer.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemVlcPlayer.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemVlcPlayer.HotFontUnderline = True
            Me.buttonItemVlcPlayer.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemVlcPlayer.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemVlcPlayer.Image = CType(resources.GetObject("buttonItemVlcPlayer.Image"), System.Drawing.Image)
            Me.buttonItemVlcPlayer.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemVlcPlayer.Name = "buttonItemVlcPlayer"
            Me.buttonItemVlcPlayer.Text = "VLC-Player"
            '
            'buttonItemMPlayerClassic
            '
            Me.buttonItemMPlayerClassic.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemMPlayerClassic.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemMPlayerClassic.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemMPlayerClassic.HotFontUnderline = True
            Me.buttonItemMPlayerClassic.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemMPlayerClassic.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemMPlayerClassic.Image = CType(resources.GetObject("buttonItemMPlayerClassic.Image"), System.Drawing.Image)
            Me.buttonItemMPlayerClassic.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemMPlayerClassic.Name = "buttonItemMPlayerClassic"
            Me.buttonItemMPlayerClassic.Text = "MPlayerClassic"
            '
            'buttonItemOpenFile
            '
            Me.buttonItemOpenFile.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemOpenFile.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemOpenFile.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemOpenFile.HotFontUnderline = True
            Me.buttonItemOpenFile.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemOpenFile.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemOpenFile.Image = CType(resources.GetObject("buttonItemOpenFile.Image"), System.Drawing.Image)
            Me.buttonItemOpenFile.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemOpenFile.Name = "buttonItemOpenFile"
            Me.buttonItemOpenFile.Text = "Open File"
            '
            'buttonItemOpenProgramm
            '
            Me.buttonItemOpenProgramm.BeginGroup = True
            Me.buttonItemOpenProgramm.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemOpenProgramm.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemOpenProgramm.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemOpenProgramm.HotFontUnderline = True
            Me.buttonItemOpenProgramm.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemOpenProgramm.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemOpenProgramm.Image = CType(resources.GetObject("buttonItemOpenProgramm.Image"), System.Drawing.Image)
            Me.buttonItemOpenProgramm.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemOpenProgramm.Name = "buttonItemOpenProgramm"
            Me.buttonItemOpenProgramm.Text = "Open Program"
            '
            'buttonItemWindowsFolder
            '
            Me.buttonItemWindowsFolder.AutoExpandOnClick = True
            Me.buttonItemWindowsFolder.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemWindowsFolder.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemWindowsFolder.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemWindowsFolder.HotFontUnderline = True
            Me.buttonItemWindowsFolder.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemWindowsFolder.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemWindowsFolder.Image = CType(resources.GetObject("buttonItemWindowsFolder.Image"), System.Drawing.Image)
            Me.buttonItemWindowsFolder.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemWindowsFolder.Name = "buttonItemWindowsFolder"
            Me.buttonItemWindowsFolder.Text = "GUIDs commands"
            '
            'buttonItemExecuteCommand
            '
            Me.buttonItemExecuteCommand.AutoExpandOnClick = True
            Me.buttonItemExecuteCommand.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemExecuteCommand.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemExecuteCommand.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemExecuteCommand.HotFontUnderline = True
            Me.buttonItemExecuteCommand.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemExecuteCommand.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemExecuteCommand.Image = CType(resources.GetObject("buttonItemExecuteCommand.Image"), System.Drawing.Image)
            Me.buttonItemExecuteCommand.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemExecuteCommand.Name = "buttonItemExecuteCommand"
            Me.buttonItemExecuteCommand.Text = "Execute command"
            '
            'buttonItemOpenFolder
            '
            Me.buttonItemOpenFolder.AutoExpandOnClick = True
            Me.buttonItemOpenFolder.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemOpenFolder.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemOpenFolder.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemOpenFolder.HotFontUnderline = True
            Me.buttonItemOpenFolder.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemOpenFolder.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemOpenFolder.Image = CType(resources.GetObject("buttonItemOpenFolder.Image"), System.Drawing.Image)
            Me.buttonItemOpenFolder.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemOpenFolder.Name = "buttonItemOpenFolder"
            Me.buttonItemOpenFolder.Text = "Open Folder objects"
            '
            'buttonItemRunPrg
            '
            Me.buttonItemRunPrg.AutoExpandOnClick = True
            Me.buttonItemRunPrg.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemRunPrg.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemRunPrg.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemRunPrg.HotFontUnderline = True
            Me.buttonItemRunPrg.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemRunPrg.Image = CType(resources.GetObject("buttonItemRunPrg.Image"), System.Drawing.Image)
            Me.buttonItemRunPrg.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemRunPrg.Name = "buttonItemRunPrg"
            Me.buttonItemRunPrg.SplitButton = True
            Me.buttonItemRunPrg.Text = "Open app."
            '
            'buttonItemOpenFileWithStartProg
            '
            Me.buttonItemOpenFileWithStartProg.BeginGroup = True
            Me.buttonItemOpenFileWithStartProg.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemOpenFileWithStartProg.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemOpenFileWithStartProg.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemOpenFileWithStartProg.HotFontUnderline = True
            Me.buttonItemOpenFileWithStartProg.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemOpenFileWithStartProg.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemOpenFileWithStartProg.Image = CType(resources.GetObject("buttonItemOpenFileWithStartProg.Image"), System.Drawing.Image)
            Me.buttonItemOpenFileWithStartProg.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemOpenFileWithStartProg.Name = "buttonItemOpenFileWithStartProg"
            Me.buttonItemOpenFileWithStartProg.Text = "File or Folder with app."
            '
            'buttonItemOpenFolderWithDefaultProg
            '
            Me.buttonItemOpenFolderWithDefaultProg.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemOpenFolderWithDefaultProg.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemOpenFolderWithDefaultProg.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemOpenFolderWithDefaultProg.HotFontUnderline = True
            Me.buttonItemOpenFolderWithDefaultProg.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemOpenFolderWithDefaultProg.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemOpenFolderWithDefaultProg.Image = CType(resources.GetObject("buttonItemOpenFolderWithDefaultProg.Image"), System.Drawing.Image)
            Me.buttonItemOpenFolderWithDefaultProg.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemOpenFolderWithDefaultProg.Name = "buttonItemOpenFolderWithDefaultProg"
            Me.buttonItemOpenFolderWithDefaultProg.Text = "Open Folder (Explorer) with def. app."
            '
            'buttonItemOpenApplications
            '
            Me.buttonItemOpenApplications.BeginGroup = True
            Me.buttonItemOpenApplications.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemOpenApplications.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemOpenApplications.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemOpenApplications.HotFontUnderline = True
            Me.buttonItemOpenApplications.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemOpenApplications.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemOpenApplications.Image = CType(resources.GetObject("buttonItemOpenApplications.Image"), System.Drawing.Image)
            Me.buttonItemOpenApplications.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemOpenApplications.Name = "buttonItemOpenApplications"
            Me.buttonItemOpenApplications.Text = "Options"
            '
            'buttonItemIntegrateMCL
            '
            Me.buttonItemIntegrateMCL.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.buttonItemIntegrateMCL.Cursor = System.Windows.Forms.Cursors.Hand
            Me.buttonItemIntegrateMCL.ForeColor = System.Drawing.SystemColors.Highlight
            Me.buttonItemIntegrateMCL.HotFontUnderline = True
            Me.buttonItemIntegrateMCL.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.buttonItemIntegrateMCL.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.buttonItemIntegrateMCL.Image = CType(resources.GetObject("buttonItemIntegrateMCL.Image"), System.Drawing.Image)
            Me.buttonItemIntegrateMCL.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.buttonItemIntegrateMCL.Name = "buttonItemIntegrateMCL"
            Me.buttonItemIntegrateMCL.Text = "Merge with other Software..."
            '
            'Tree
            '
            Me.Tree.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
            Me.Tree.AllowDrop = True
            Me.Tree.BackColor = System.Drawing.SystemColors.Window
            '
            '
            '
            Me.Tree.BackgroundStyle.Class = "TreeBorderKey"
            Me.Tree.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
            Me.Tree.Columns.Add(Me.colTitle)
            Me.Tree.Columns.Add(Me.colInfo)
            Me.Tree.Columns.Add(Me.colIconFile)
            Me.Tree.Columns.Add(Me.colDestination)
            Me.Tree.Columns.Add(Me.colIconIndex)
            Me.Tree.Dock = System.Windows.Forms.DockStyle.Left
            Me.Tree.Location = New System.Drawing.Point(0, 0)
            Me.Tree.Name = "Tree"
            Me.Tree.NodesConnector = Me.nodeConnector1
            Me.Tree.NodeSpacing = 5
            Me.Tree.NodeStyle = Me.elementStyle2
            Me.Tree.PathSeparator = ";"
            Me.Tree.Size = New System.Drawing.Size(567, 390)
            Me.Tree.Styles.Add(Me.elementStyle2)
            Me.Tree.TabIndex = 66
            '
            'colTitle
            '
            Me.colTitle.Name = "colTitle"
            Me.colTitle.Text = "Title:"
            Me.colTitle.Width.Absolute = 150
            '
            'colInfo
            '
            Me.colInfo.Name = "colInfo"
            Me.colInfo.Text = "Path:"
            Me.colInfo.Width.Absolute = 300
            '
            'colIconFile
            '
            Me.colIconFile.Name = "colIconFile"
            Me.colIconFile.Text = "Shortcut to"
            Me.colIconFile.Width.Absolute = 70
            '
            'colDestination
            '
            Me.colDestination.Name = "colDestination"
            Me.colDestination.Text = "destination"
            Me.colDestination.Width.Absolute = 150
            '
            'colIconIndex
            '
            Me.colIconIndex.Name = "colIconIndex"
            Me.colIconIndex.Text = "icon index"
            Me.colIconIndex.Width.Absolute = 150
            '
            'nodeConnector1
            '
            Me.nodeConnector1.LineColor = System.Drawing.SystemColors.ControlText
            '
            'elementStyle2
            '
            Me.elementStyle2.Class = ""
            Me.elementStyle2.CornerType = DevComponents.DotNetBar.eCornerType.Square
            Me.elementStyle2.Name = "elementStyle2"
            Me.elementStyle2.TextColor = System.Drawing.SystemColors.ControlText
            '
            'colShortcut
            '
            Me.colShortcut.Name = "colShortcut"
            Me.colShortcut.Text = "Path:"
            Me.colShortcut.Width.Absolute = 330
            '
            'frmMain
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
            Me.BackColor = System.Drawing.SystemColors.Window
            Me.ClientSize = New System.Drawing.Size(769, 530)
            Me.Controls.Add(Me.Panel1)
            Me.Controls.Add(Me.bar1)
            Me.Controls.Add(Me.grpbxSeparator)
            Me.Controls.Add(Me.sbShortcutCreator)
            Me.Controls.Add(Me.dockSite5)
            Me.Controls.Add(Me.dockSite4)
            Me.Controls.Add(Me.dockSite2)
            Me.Controls.Add(Me.dockSite1)
            Me.Controls.Add(Me.dockSite8)
            Me.Controls.Add(Me.dockSite7)
            Me.Controls.Add(Me.dockSite6)
            Me.Controls.Add(Me.dockSite3)
            Me.Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
            Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.MaximizeBox = False
            Me.Name = "frmMain"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.GroupBox2.ResumeLayout(False)
            Me.GroupBox2.PerformLayout()
            CType(Me.spnrIconIndex, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.sbShortcutCreator, System.ComponentModel.ISupportInitialize).EndInit()
            Me.sbShortcutCreator.ResumeLayout(False)
            Me.grpbxSeparator.ResumeLayout(False)
            CType(Me.bar1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.bar1.ResumeLayout(False)
            CType(Me.picHead, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel1.ResumeLayout(False)
            CType(Me.Tree, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub
End Class
