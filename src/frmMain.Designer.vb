Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
            Me.Label1 = New System.Windows.Forms.Label
            Me.txbTitle = New System.Windows.Forms.TextBox
            Me.GBEdit = New System.Windows.Forms.GroupBox
            Me.btnEditFindPath = New System.Windows.Forms.Button
            Me.btnChangeIcon = New System.Windows.Forms.Button
            Me.txbParameter = New System.Windows.Forms.TextBox
            Me.txbPath = New System.Windows.Forms.TextBox
            Me.Label2 = New System.Windows.Forms.Label
            Me.Label5 = New System.Windows.Forms.Label
            Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
            Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
            Me.styleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
            Me.nudTotalAllowNumber = New System.Windows.Forms.NumericUpDown
            Me.BarStatus = New DevComponents.DotNetBar.Bar
            Me.lbiJumpListName = New DevComponents.DotNetBar.LabelItem
            Me.LIItemNum = New DevComponents.DotNetBar.LabelItem
            Me.LIAllowableNum = New DevComponents.DotNetBar.LabelItem
            Me.labelItem4 = New DevComponents.DotNetBar.LabelItem
            Me.ControlContainerItem1 = New DevComponents.DotNetBar.ControlContainerItem
            Me.BISave = New DevComponents.DotNetBar.ButtonItem
            Me.PanEdit = New System.Windows.Forms.Panel
            Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
            Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem
            Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem
            Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem
            Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem
            Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
            Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
            Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
            Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
            Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
            Me.ControlContainerItem3 = New DevComponents.DotNetBar.ControlContainerItem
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
            Me.picHelp = New System.Windows.Forms.PictureBox
            Me.cbiAllJumpList = New DevComponents.DotNetBar.ComboBoxItem
            Me.btiCreateAnotherJumpList = New DevComponents.DotNetBar.ButtonItem
            Me.btiDeleteJumpList = New DevComponents.DotNetBar.ButtonItem
            Me.btiBackup = New DevComponents.DotNetBar.ButtonItem
            Me.btiRestore = New DevComponents.DotNetBar.ButtonItem
            Me.btiExit = New DevComponents.DotNetBar.ButtonItem
            Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle
            Me.Panel1 = New System.Windows.Forms.Panel
            Me.itpCommand = New DevComponents.DotNetBar.ItemPanel
            Me.biAddGroup = New DevComponents.DotNetBar.ButtonItem
            Me.biAddFile = New DevComponents.DotNetBar.ButtonItem
            Me.biAddFolder = New DevComponents.DotNetBar.ButtonItem
            Me.biAddURL = New DevComponents.DotNetBar.ButtonItem
            Me.biAddStartMenu = New DevComponents.DotNetBar.ButtonItem
            Me.biAddSysFolder = New DevComponents.DotNetBar.ButtonItem
            Me.biAddSystemCommand = New DevComponents.DotNetBar.ButtonItem
            Me.biAddLibraryFolder = New DevComponents.DotNetBar.ButtonItem
            Me.biAddCommonCommand = New DevComponents.DotNetBar.ButtonItem
            Me.biUp = New DevComponents.DotNetBar.ButtonItem
            Me.biDown = New DevComponents.DotNetBar.ButtonItem
            Me.biRemove = New DevComponents.DotNetBar.ButtonItem
            Me.biRemoveAll = New DevComponents.DotNetBar.ButtonItem
            Me.AdvTree1 = New DevComponents.AdvTree.AdvTree
            Me.CHTitle = New DevComponents.AdvTree.ColumnHeader
            Me.CHPath = New DevComponents.AdvTree.ColumnHeader
            Me.CHParameter = New DevComponents.AdvTree.ColumnHeader
            Me.CHIconLocation = New DevComponents.AdvTree.ColumnHeader
            Me.CHIconIndex = New DevComponents.AdvTree.ColumnHeader
            Me.nodeConnector1 = New DevComponents.AdvTree.NodeConnector
            Me.elementStyle2 = New DevComponents.DotNetBar.ElementStyle
            Me.ColumnHeader2 = New DevComponents.AdvTree.ColumnHeader
            Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
            Me.GBEdit.SuspendLayout()
            CType(Me.nudTotalAllowNumber, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.BarStatus, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.BarStatus.SuspendLayout()
            Me.PanEdit.SuspendLayout()
            CType(Me.bar1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.bar1.SuspendLayout()
            CType(Me.picHelp, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel1.SuspendLayout()
            CType(Me.AdvTree1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'Label1
            '
            Me.Label1.AutoSize = True
            Me.Label1.Location = New System.Drawing.Point(21, 20)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(32, 17)
            Me.Label1.TabIndex = 35
            Me.Label1.Text = "Title:"
            '
            'txbTitle
            '
            Me.txbTitle.Location = New System.Drawing.Point(65, 18)
            Me.txbTitle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.txbTitle.Name = "txbTitle"
            Me.txbTitle.Size = New System.Drawing.Size(190, 24)
            Me.txbTitle.TabIndex = 36
            '
            'GBEdit
            '
            Me.GBEdit.Controls.Add(Me.btnEditFindPath)
            Me.GBEdit.Controls.Add(Me.btnChangeIcon)
            Me.GBEdit.Controls.Add(Me.txbParameter)
            Me.GBEdit.Controls.Add(Me.txbPath)
            Me.GBEdit.Controls.Add(Me.txbTitle)
            Me.GBEdit.Controls.Add(Me.Label2)
            Me.GBEdit.Controls.Add(Me.Label5)
            Me.GBEdit.Controls.Add(Me.Label1)
            Me.GBEdit.Dock = System.Windows.Forms.DockStyle.Fill
            Me.GBEdit.Location = New System.Drawing.Point(0, 0)
            Me.GBEdit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.GBEdit.Name = "GBEdit"
            Me.GBEdit.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.GBEdit.Size = New System.Drawing.Size(769, 78)
            Me.GBEdit.TabIndex = 37
            Me.GBEdit.TabStop = False
            Me.GBEdit.Text = "Selected item"
            '
            'btnEditFindPath
            '
            Me.btnEditFindPath.Location = New System.Drawing.Point(568, 44)
            Me.btnEditFindPath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.btnEditFindPath.Name = "btnEditFindPath"
            Me.btnEditFindPath.Size = New System.Drawing.Size(41, 26)
            Me.btnEditFindPath.TabIndex = 47
            Me.btnEditFindPath.Text = "Open..."
            Me.btnEditFindPath.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Me.btnEditFindPath.UseVisualStyleBackColor = True
            '
            'btnChangeIcon
            '
            Me.btnChangeIcon.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnChangeIcon.ImageAlign = System.Drawing.ContentAlignment.TopCenter
            Me.btnChangeIcon.Location = New System.Drawing.Point(652, 16)
            Me.btnChangeIcon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.btnChangeIcon.Name = "btnChangeIcon"
            Me.btnChangeIcon.Size = New System.Drawing.Size(97, 51)
            Me.btnChangeIcon.TabIndex = 46
            Me.btnChangeIcon.Text = "Change Icon"
            Me.btnChangeIcon.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            Me.btnChangeIcon.UseVisualStyleBackColor = True
            '
            'txbParameter
            '
            Me.txbParameter.Location = New System.Drawing.Point(373, 18)
            Me.txbParameter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.txbParameter.Name = "txbParameter"
            Me.txbParameter.Size = New System.Drawing.Size(190, 24)
            Me.txbParameter.TabIndex = 44
            '
            'txbPath
            '
            Me.txbPath.BackColor = System.Drawing.SystemColors.Window
            Me.txbPath.Location = New System.Drawing.Point(65, 45)
            Me.txbPath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.txbPath.Name = "txbPath"
            Me.txbPath.ReadOnly = True
            Me.txbPath.Size = New System.Drawing.Size(498, 24)
            Me.txbPath.TabIndex = 38
            '
            'Label2
            '
            Me.Label2.AutoSize = True
            Me.Label2.Location = New System.Drawing.Point(295, 19)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(68, 17)
            Me.Label2.TabIndex = 43
            Me.Label2.Text = "Parameter:"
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
            'nudTotalAllowNumber
            '
            Me.nudTotalAllowNumber.Location = New System.Drawing.Point(510, 2)
            Me.nudTotalAllowNumber.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            Me.nudTotalAllowNumber.Name = "nudTotalAllowNumber"
            Me.nudTotalAllowNumber.Size = New System.Drawing.Size(47, 24)
            Me.nudTotalAllowNumber.TabIndex = 64
            Me.nudTotalAllowNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'BarStatus
            '
            Me.BarStatus.BarType = DevComponents.DotNetBar.eBarType.StatusBar
            Me.BarStatus.Controls.Add(Me.nudTotalAllowNumber)
            Me.BarStatus.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.BarStatus.Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
            Me.BarStatus.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lbiJumpListName, Me.LIItemNum, Me.LIAllowableNum, Me.ControlContainerItem1, Me.BISave})
            Me.BarStatus.Location = New System.Drawing.Point(0, 501)
            Me.BarStatus.Name = "BarStatus"
            Me.BarStatus.Size = New System.Drawing.Size(769, 29)
            Me.BarStatus.Stretch = True
            Me.BarStatus.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
            Me.BarStatus.TabIndex = 65
            Me.BarStatus.TabStop = False
            '
            'lbiJumpListName
            '
            Me.lbiJumpListName.Name = "lbiJumpListName"
            Me.lbiJumpListName.Text = "----------------------- ShortcutCreator by Max Muster - " & _
                "http://author-site.example -------------------------"
            Me.lbiJumpListName.Width = 230
            '
            'LIItemNum
            '
            Me.LIItemNum.BeginGroup = True
            Me.LIItemNum.Name = "LIItemNum"
            Me.LIItemNum.Width = 100
            '
            'LIAllowableNum
            '
            Me.LIAllowableNum.BeginGroup = True
            Me.LIAllowableNum.Name = "LIAllowableNum"
            Me.LIAllowableNum.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.labelItem4})
            Me.LIAllowableNum.Text = "Max allowable number:"
            '
            'labelItem4
            '
            Me.labelItem4.Name = "labelItem4"
            Me.labelItem4.Text = "labelItem4"
            '
            'ControlContainerItem1
            '
            Me.ControlContainerItem1.AllowItemResize = False
            Me.ControlContainerItem1.Control = Me.nudTotalAllowNumber
            Me.ControlContainerItem1.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
            Me.ControlContainerItem1.Name = "ControlContainerItem1"
            '
            'BISave
            '
            Me.BISave.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.BISave.Cursor = System.Windows.Forms.Cursors.Default
            Me.BISave.FontBold = True
            Me.BISave.HotFontBold = True
            Me.BISave.Image = CType(resources.GetObject("BISave.Image"), System.Drawing.Image)
            Me.BISave.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
            Me.BISave.Name = "BISave"
            Me.BISave.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
            Me.BISave.Text = "Save"
            '
            'PanEdit
            '
            Me.PanEdit.Controls.Add(Me.GBEdit)
            Me.PanEdit.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.PanEdit.Location = New System.Drawing.Point(0, 423)
            Me.PanEdit.Name = "PanEdit"
            Me.PanEdit.Size = New System.Drawing.Size(769, 78)
            Me.PanEdit.TabIndex = 68
            '
            'ButtonItem8
            '
            Me.ButtonItem8.Name = "ButtonItem8"
            Me.ButtonItem8.Text = "Shortcut to destination:"
            '
            'ButtonItem9
            '
            Me.ButtonItem9.Name = "ButtonItem9"
            Me.ButtonItem9.Text = "Icon file:"
            '
            'ButtonItem10
            '
            Me.ButtonItem10.Name = "ButtonItem10"
            Me.ButtonItem10.Text = "labelItem9"
            '
            'ButtonItem11
            '
            Me.ButtonItem11.Name = "ButtonItem11"
            Me.ButtonItem11.Text = "Icon index:"
            '
            'ButtonItem12
            '
            Me.ButtonItem12.Name = "ButtonItem12"
            Me.ButtonItem12.Text = "labelItem8"
            '
            'ButtonItem4
            '
            Me.ButtonItem4.Name = "ButtonItem4"
            Me.ButtonItem4.Text = "labelItem9"
            '
            'ButtonItem3
            '
            Me.ButtonItem3.Name = "ButtonItem3"
            Me.ButtonItem3.Text = "Icon file:"
            '
            'ButtonItem2
            '
            Me.ButtonItem2.Name = "ButtonItem2"
            Me.ButtonItem2.Text = "Shortcut to destination:"
            '
            'ButtonItem5
            '
            Me.ButtonItem5.Name = "ButtonItem5"
            Me.ButtonItem5.Text = "Icon index:"
            '
            'ButtonItem6
            '
            Me.ButtonItem6.Name = "ButtonItem6"
            Me.ButtonItem6.Text = "labelItem8"
            '
            'ControlContainerItem3
            '
            Me.ControlContainerItem3.AllowItemResize = False
            Me.ControlContainerItem3.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
            Me.ControlContainerItem3.Name = "ControlContainerItem3"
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
            Me.bar1.Controls.Add(Me.picHelp)
            Me.bar1.Dock = System.Windows.Forms.DockStyle.Top
            Me.bar1.Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
            Me.bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.cbiAllJumpList, Me.btiCreateAnotherJumpList, Me.btiDeleteJumpList, Me.btiBackup, Me.btiRestore, Me.btiExit})
            Me.bar1.Location = New System.Drawing.Point(0, 0)
            Me.bar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.bar1.Name = "bar1"
            Me.bar1.Size = New System.Drawing.Size(769, 33)
            Me.bar1.Stretch = True
            Me.bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
            Me.bar1.TabIndex = 77
            Me.bar1.TabStop = False
            '
            'picHelp
            '
            Me.picHelp.BackColor = System.Drawing.Color.Transparent
            Me.picHelp.Image = CType(resources.GetObject("picHelp.Image"), System.Drawing.Image)
            Me.picHelp.Location = New System.Drawing.Point(738, 6)
            Me.picHelp.Name = "picHelp"
            Me.picHelp.Size = New System.Drawing.Size(24, 24)
            Me.picHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.picHelp.TabIndex = 10001
            Me.picHelp.TabStop = False
            '
            'cbiAllJumpList
            '
            Me.cbiAllJumpList.ComboWidth = 180
            Me.cbiAllJumpList.DropDownHeight = 110
            Me.cbiAllJumpList.DropDownWidth = 180
            Me.cbiAllJumpList.ItemHeight = 18
            Me.cbiAllJumpList.Name = "cbiAllJumpList"
            '
            'btiCreateAnotherJumpList
            '
            Me.btiCreateAnotherJumpList.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.btiCreateAnotherJumpList.Image = CType(resources.GetObject("btiCreateAnotherJumpList.Image"), System.Drawing.Image)
            Me.btiCreateAnotherJumpList.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.btiCreateAnotherJumpList.Name = "btiCreateAnotherJumpList"
            Me.btiCreateAnotherJumpList.Text = "Create another jump list"
            '
            'btiDeleteJumpList
            '
            Me.btiDeleteJumpList.AutoExpandOnClick = True
            Me.btiDeleteJumpList.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.btiDeleteJumpList.Image = CType(resources.GetObject("btiDeleteJumpList.Image"), System.Drawing.Image)
            Me.btiDeleteJumpList.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.btiDeleteJumpList.Name = "btiDeleteJumpList"
            Me.btiDeleteJumpList.Text = "Delete jump list"
            '
            'btiBackup
            '
            Me.btiBackup.BeginGroup = True
            Me.btiBackup.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.btiBackup.Image = CType(resources.GetObject("btiBackup.Image"), System.Drawing.Image)
            Me.btiBackup.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.btiBackup.Name = "btiBackup"
            Me.btiBackup.Text = "Backup"
            '
            'btiRestore
            '
            Me.btiRestore.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.btiRestore.Image = CType(resources.GetObject("btiRestore.Image"), System.Drawing.Image)
            Me.btiRestore.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.btiRestore.Name = "btiRestore"
            Me.btiRestore.Text = "Restore"
            '
            'btiExit
            '
            Me.btiExit.BeginGroup = True
            Me.btiExit.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.btiExit.Image = CType(resources.GetObject("btiExit.Image"), System.Drawing.Image)
            Me.btiExit.ImageFixedSize = New System.Drawing.Size(24, 24)
            Me.btiExit.Name = "btiExit"
            Me.btiExit.Text = "Exit"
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
            Me.Panel1.Controls.Add(Me.itpCommand)
            Me.Panel1.Controls.Add(Me.AdvTree1)
            Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.Panel1.Location = New System.Drawing.Point(0, 33)
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(769, 390)
            Me.Panel1.TabIndex = 78
            '
            'itpCommand
            '
            Me.itpCommand.BackgroundStyle.Class = "QATItemPanelClass"
            Me.itpCommand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
            Me.itpCommand.ContainerControlProcessDialogKey = True
            Me.itpCommand.Cursor = System.Windows.Forms.Cursors.Default
            Me.itpCommand.Dock = System.Windows.Forms.DockStyle.Fill
            Me.itpCommand.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.biAddGroup, Me.biAddFile, Me.biAddFolder, Me.biAddURL, Me.biAddStartMenu, Me.biAddSysFolder, Me.biAddSystemCommand, Me.biAddLibraryFolder, Me.biAddCommonCommand, Me.biUp, Me.biDown, Me.biRemove, Me.biRemoveAll})
            Me.itpCommand.ItemSpacing = 3
            Me.itpCommand.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
            Me.itpCommand.Location = New System.Drawing.Point(567, 0)
            Me.itpCommand.Name = "itpCommand"
            Me.itpCommand.Size = New System.Drawing.Size(202, 390)
            Me.itpCommand.TabIndex = 67
            '
            'biAddGroup
            '
            Me.biAddGroup.BeginGroup = True
            Me.biAddGroup.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biAddGroup.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biAddGroup.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biAddGroup.HotFontUnderline = True
            Me.biAddGroup.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biAddGroup.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biAddGroup.Image = CType(resources.GetObject("biAddGroup.Image"), System.Drawing.Image)
            Me.biAddGroup.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biAddGroup.Name = "biAddGroup"
            Me.biAddGroup.Text = "Add Group"
            '
            'biAddFile
            '
            Me.biAddFile.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biAddFile.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biAddFile.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biAddFile.HotFontUnderline = True
            Me.biAddFile.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biAddFile.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biAddFile.Image = CType(resources.GetObject("biAddFile.Image"), System.Drawing.Image)
            Me.biAddFile.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biAddFile.Name = "biAddFile"
            Me.biAddFile.Text = "Add File"
            '
            'biAddFolder
            '
            Me.biAddFolder.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biAddFolder.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biAddFolder.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biAddFolder.HotFontUnderline = True
            Me.biAddFolder.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biAddFolder.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biAddFolder.Image = CType(resources.GetObject("biAddFolder.Image"), System.Drawing.Image)
            Me.biAddFolder.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biAddFolder.Name = "biAddFolder"
            Me.biAddFolder.Text = "Add Folder"
            '
            'biAddURL
            '
            Me.biAddURL.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biAddURL.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biAddURL.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biAddURL.HotFontUnderline = True
            Me.biAddURL.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biAddURL.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biAddURL.Image = CType(resources.GetObject("biAddURL.Image"), System.Drawing.Image)
            Me.biAddURL.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biAddURL.Name = "biAddURL"
            Me.biAddURL.Text = "Add URL"
            '
            'biAddStartMenu
            '
            Me.biAddStartMenu.BeginGroup = True
            Me.biAddStartMenu.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biAddStartMenu.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biAddStartMenu.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biAddStartMenu.HotFontUnderline = True
            Me.biAddStartMenu.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biAddStartMenu.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biAddStartMenu.Image = CType(resources.GetObject("biAddStartMenu.Image"), System.Drawing.Image)
            Me.biAddStartMenu.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biAddStartMenu.Name = "biAddStartMenu"
            Me.biAddStartMenu.Text = "Add Start Menu item"
            '
            'biAddSysFolder
            '
            Me.biAddSysFolder.AutoExpandOnClick = True
            Me.biAddSysFolder.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biAddSysFolder.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biAddSysFolder.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biAddSysFolder.HotFontUnderline = True
            Me.biAddSysFolder.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biAddSysFolder.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biAddSysFolder.Image = CType(resources.GetObject("biAddSysFolder.Image"), System.Drawing.Image)
            Me.biAddSysFolder.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biAddSysFolder.Name = "biAddSysFolder"
            Me.biAddSysFolder.Text = "Add System Folder"
            '
            'biAddSystemCommand
            '
            Me.biAddSystemCommand.AutoExpandOnClick = True
            Me.biAddSystemCommand.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biAddSystemCommand.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biAddSystemCommand.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biAddSystemCommand.HotFontUnderline = True
            Me.biAddSystemCommand.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biAddSystemCommand.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biAddSystemCommand.Image = CType(resources.GetObject("biAddSystemCommand.Image"), System.Drawing.Image)
            Me.biAddSystemCommand.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biAddSystemCommand.Name = "biAddSystemCommand"
            Me.biAddSystemCommand.Text = "Add System Command"
            '
            'biAddLibraryFolder
            '
            Me.biAddLibraryFolder.AutoExpandOnClick = True
            Me.biAddLibraryFolder.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biAddLibraryFolder.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biAddLibraryFolder.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biAddLibraryFolder.HotFontUnderline = True
            Me.biAddLibraryFolder.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biAddLibraryFolder.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biAddLibraryFolder.Image = CType(resources.GetObject("biAddLibraryFolder.Image"), System.Drawing.Image)
            Me.biAddLibraryFolder.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biAddLibraryFolder.Name = "biAddLibraryFolder"
            Me.biAddLibraryFolder.Text = "Add Library Folder"
            '
            'biAddCommonCommand
            '
            Me.biAddCommonCommand.AutoExpandOnClick = True
            Me.biAddCommonCommand.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biAddCommonCommand.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biAddCommonCommand.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biAddCommonCommand.HotFontUnderline = True
            Me.biAddCommonCommand.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biAddCommonCommand.Image = CType(resources.GetObject("biAddCommonCommand.Image"), System.Drawing.Image)
            Me.biAddCommonCommand.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biAddCommonCommand.Name = "biAddCommonCommand"
            Me.biAddCommonCommand.SplitButton = True
            Me.biAddCommonCommand.Text = "Add Common Command"
            '
            'biUp
            '
            Me.biUp.BeginGroup = True
            Me.biUp.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biUp.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biUp.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biUp.HotFontUnderline = True
            Me.biUp.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biUp.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biUp.Image = CType(resources.GetObject("biUp.Image"), System.Drawing.Image)
            Me.biUp.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biUp.Name = "biUp"
            Me.biUp.Text = "Up"
            '
            'biDown
            '
            Me.biDown.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biDown.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biDown.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biDown.HotFontUnderline = True
            Me.biDown.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biDown.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biDown.Image = CType(resources.GetObject("biDown.Image"), System.Drawing.Image)
            Me.biDown.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biDown.Name = "biDown"
            Me.biDown.Text = "Down"
            '
            'biRemove
            '
            Me.biRemove.BeginGroup = True
            Me.biRemove.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biRemove.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biRemove.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biRemove.HotFontUnderline = True
            Me.biRemove.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biRemove.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biRemove.Image = CType(resources.GetObject("biRemove.Image"), System.Drawing.Image)
            Me.biRemove.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biRemove.Name = "biRemove"
            Me.biRemove.Text = "Remove"
            '
            'biRemoveAll
            '
            Me.biRemoveAll.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
            Me.biRemoveAll.Cursor = System.Windows.Forms.Cursors.Hand
            Me.biRemoveAll.ForeColor = System.Drawing.SystemColors.Highlight
            Me.biRemoveAll.HotFontUnderline = True
            Me.biRemoveAll.HotForeColor = System.Drawing.SystemColors.HotTrack
            Me.biRemoveAll.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
            Me.biRemoveAll.Image = CType(resources.GetObject("biRemoveAll.Image"), System.Drawing.Image)
            Me.biRemoveAll.ImageFixedSize = New System.Drawing.Size(16, 16)
            Me.biRemoveAll.Name = "biRemoveAll"
            Me.biRemoveAll.Text = "Remove All"
            '
            'AdvTree1
            '
            Me.AdvTree1.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
            Me.AdvTree1.AllowDrop = True
            Me.AdvTree1.BackColor = System.Drawing.SystemColors.Window
            '
            '
            '
            Me.AdvTree1.BackgroundStyle.Class = "TreeBorderKey"
            Me.AdvTree1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
            Me.AdvTree1.Columns.Add(Me.CHTitle)
            Me.AdvTree1.Columns.Add(Me.CHPath)
            Me.AdvTree1.Columns.Add(Me.CHParameter)
            Me.AdvTree1.Columns.Add(Me.CHIconLocation)
            Me.AdvTree1.Columns.Add(Me.CHIconIndex)
            Me.AdvTree1.Dock = System.Windows.Forms.DockStyle.Left
            Me.AdvTree1.Location = New System.Drawing.Point(0, 0)
            Me.AdvTree1.Name = "AdvTree1"
            Me.AdvTree1.NodesConnector = Me.nodeConnector1
            Me.AdvTree1.NodeSpacing = 5
            Me.AdvTree1.NodeStyle = Me.elementStyle2
            Me.AdvTree1.PathSeparator = ";"
            Me.AdvTree1.Size = New System.Drawing.Size(567, 390)
            Me.AdvTree1.Styles.Add(Me.elementStyle2)
            Me.AdvTree1.TabIndex = 66
            '
            'CHTitle
            '
            Me.CHTitle.Name = "CHTitle"
            Me.CHTitle.Text = "Title:"
            Me.CHTitle.Width.Absolute = 150
            '
            'CHPath
            '
            Me.CHPath.Name = "CHPath"
            Me.CHPath.Text = "Path:"
            Me.CHPath.Width.Absolute = 300
            '
            'CHParameter
            '
            Me.CHParameter.Name = "CHParameter"
            Me.CHParameter.Text = "Parameter"
            Me.CHParameter.Width.Absolute = 70
            '
            'CHIconLocation
            '
            Me.CHIconLocation.Name = "CHIconLocation"
            Me.CHIconLocation.Text = "Icon location"
            Me.CHIconLocation.Width.Absolute = 150
            '
            'CHIconIndex
            '
            Me.CHIconIndex.Name = "CHIconIndex"
            Me.CHIconIndex.Text = "icon index"
            Me.CHIconIndex.Width.Absolute = 150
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
            'ColumnHeader2
            '
            Me.ColumnHeader2.Name = "ColumnHeader2"
            Me.ColumnHeader2.Text = "Path:"
            Me.ColumnHeader2.Width.Absolute = 330
            '
            'frmMain
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
            Me.BackColor = System.Drawing.SystemColors.Window
            Me.ClientSize = New System.Drawing.Size(769, 530)
            Me.Controls.Add(Me.Panel1)
            Me.Controls.Add(Me.bar1)
            Me.Controls.Add(Me.PanEdit)
            Me.Controls.Add(Me.BarStatus)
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
            Me.GBEdit.ResumeLayout(False)
            Me.GBEdit.PerformLayout()
            CType(Me.nudTotalAllowNumber, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.BarStatus, System.ComponentModel.ISupportInitialize).EndInit()
            Me.BarStatus.ResumeLayout(False)
            Me.PanEdit.ResumeLayout(False)
            CType(Me.bar1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.bar1.ResumeLayout(False)
            CType(Me.picHelp, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel1.ResumeLayout(False)
            CType(Me.AdvTree1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub
End Class
