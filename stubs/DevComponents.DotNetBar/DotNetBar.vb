' Stand-in for DevComponents.DotNetBar, a commercial Windows Forms library that no registry serves.
' It is built on plain Windows Forms controls and holds only the members that the program calls:
' bars and item panels show their items, a button item raises Click or drops down its sub-items,
' a combo box item holds a real combo box and a balloon tip is a tool tip. Style, dock and
' shortcut settings are only kept.
Namespace DotNetBar

    Public Enum eBarType : Toolbar : StatusBar : End Enum
    Public Enum eButtonStyle : [Default] : ImageAndText : End Enum
    Public Enum eCornerType : [Default] : Square : End Enum
    Public Enum eDotNetBarStyle : [Default] : StyleManagerControlled : End Enum
    Public Enum eHotTrackingStyle : [Default] : Color : End Enum
    Public Enum eItemAlignment : Near : Far : End Enum
    Public Enum eMenuVisibility : VisibleIfRecentlyUsed : VisibleAlways : End Enum
    Public Enum eOrientation : Horizontal : Vertical : End Enum
    Public Enum eShortcut : None : F1 : CtrlA : CtrlC : CtrlV : CtrlX : CtrlY : CtrlZ : Del : Ins : End Enum
    Public Enum eStyle : Office2007Blue : End Enum

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property Name As String
        Public Property TextColor As Color
    End Class

    Public Class RoundRectangleShapeDescriptor
        Public Property CornerSize As Integer

        Public Sub New(ByVal cornerSize As Integer)
            Me.CornerSize = cornerSize
        End Sub
    End Class

    Public Class DocumentDockContainer
    End Class

    Public Class StyleManager
        Inherits Component
        Public Property ManagerStyle As eStyle

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class DockSite
        Inherits Control
        Public Property DocumentDockContainer As DocumentDockContainer
    End Class

    Public Class DotNetBarManager
        Inherits Component
        Public ReadOnly Property AutoDispatchShortcuts As New List(Of eShortcut)
        Public Property EnableFullSizeDock As Boolean
        Public Property ParentForm As Form
        Public Property Style As eDotNetBarStyle
        Public Property TopDockSite As DockSite
        Public Property BottomDockSite As DockSite
        Public Property LeftDockSite As DockSite
        Public Property RightDockSite As DockSite
        Public Property ToolbarTopDockSite As DockSite
        Public Property ToolbarBottomDockSite As DockSite
        Public Property ToolbarLeftDockSite As DockSite
        Public Property ToolbarRightDockSite As DockSite

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    ''' <summary>An item of a bar or item panel; it is shown by the control that it makes.</summary>
    Public Class BaseItem
        Private _Text As String
        Friend ItemControl As Control
        Public Event Click As EventHandler
        Public Property Name As String
        Public Property Tag As Object
        ''' <summary>
        ''' Tooltip is only kept here, so no tip appears when the pointer rests on the item's
        ''' control, unlike DotNetBar, which shows an item's Tooltip on hover.
        ''' </summary>
        Public Property Tooltip As String
        Public Property BeginGroup As Boolean
        Public Property Width As Integer
        Public Property Cursor As Cursor
        Public Property ItemAlignment As eItemAlignment
        Public ReadOnly Property SubItems As New ItemCollection(Nothing)

        Public Property Text As String
            Get
                Return _Text
            End Get
            Set(ByVal value As String)
                _Text = value
                If ItemControl IsNot Nothing Then ItemControl.Text = value
            End Set
        End Property

        Public Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Overridable Function CreateItemControl() As Control
            Return New Label With {.Text = Text, .AutoSize = Width = 0, .Width = Width, .TextAlign = ContentAlignment.MiddleLeft}
        End Function
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Private _Image As Image
        Public Property AutoExpandOnClick As Boolean
        Public Property ButtonStyle As eButtonStyle
        Public Property FontBold As Boolean
        Public Property HotFontBold As Boolean
        Public Property HotFontUnderline As Boolean
        Public Property ForeColor As Color
        Public Property HotForeColor As Color
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property ImageFixedSize As Size
        Public Property Shape As RoundRectangleShapeDescriptor
        Public Property SplitButton As Boolean

        Public Property Image As Image
            Get
                Return _Image
            End Get
            Set(ByVal value As Image)
                _Image = value
                If ItemControl IsNot Nothing Then CType(ItemControl, Button).Image = value
            End Set
        End Property

        Friend Overrides Function CreateItemControl() As Control
            Dim button As New Button With {.Text = Text, .Image = Image, .AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText}
            ' Here every click on a button with sub-items opens the drop-down and never raises
            ' Click, whatever SplitButton says. A DotNetBar split button raises Click from its
            ' main part and drops down only from its arrow.
            AddHandler button.Click, Sub() If SubItems.Count = 0 Then RaiseClick() Else ShowSubItems(button)
            Return button
        End Function

        Private Sub ShowSubItems(ByVal button As Button)
            Dim menu As New ContextMenuStrip
            For Each item In SubItems
                menu.Items.Add(item.Text, Nothing, Sub() item.RaiseClick())
            Next
            menu.Show(button, 0, button.Height)
        End Sub
    End Class

    Public Class ControlContainerItem
        Inherits BaseItem
        Public Property AllowItemResize As Boolean
        Public Property Control As Control
        Public Property MenuVisibility As eMenuVisibility

        Friend Overrides Function CreateItemControl() As Control
            Return Control
        End Function
    End Class

    Public Class ComboBoxItem
        Inherits BaseItem
        Public ReadOnly Property ComboBoxEx As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            AddHandler ComboBoxEx.SelectedIndexChanged, Sub() RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return ComboBoxEx.Items
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return ComboBoxEx.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                ComboBoxEx.SelectedIndex = value
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Return ComboBoxEx.SelectedItem
            End Get
            Set(ByVal value As Object)
                ComboBoxEx.SelectedItem = value
            End Set
        End Property

        Public Property ComboWidth As Integer
            Get
                Return ComboBoxEx.Width
            End Get
            Set(ByVal value As Integer)
                ComboBoxEx.Width = value
            End Set
        End Property

        Public Property DropDownHeight As Integer
            Get
                Return ComboBoxEx.DropDownHeight
            End Get
            Set(ByVal value As Integer)
                ComboBoxEx.DropDownHeight = value
            End Set
        End Property

        Public Property DropDownWidth As Integer
            Get
                Return ComboBoxEx.DropDownWidth
            End Get
            Set(ByVal value As Integer)
                ComboBoxEx.DropDownWidth = value
            End Set
        End Property

        Public Property ItemHeight As Integer
            Get
                Return ComboBoxEx.ItemHeight
            End Get
            Set(ByVal value As Integer)
                ComboBoxEx.ItemHeight = value
            End Set
        End Property

        Friend Overrides Function CreateItemControl() As Control
            Return ComboBoxEx
        End Function
    End Class

    ''' <summary>The items of a bar, an item panel or a button's drop-down.</summary>
    Public Class ItemCollection
        Inherits Collection(Of BaseItem)
        Private ReadOnly owner As ItemPanel

        Friend Sub New(ByVal owner As ItemPanel)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal items() As BaseItem)
            For Each entry In items
                Add(entry)
            Next
        End Sub

        ''' <summary>
        ''' Only insertion lays the panel out again here, so a removed or cleared item's control
        ''' stays on the panel, unlike DotNetBar, which stops showing an item once it leaves its
        ''' collection.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            If owner IsNot Nothing AndAlso owner.IsHandleCreated Then owner.LayoutItems()
        End Sub
    End Class

    ''' <summary>Shows its items one after another: in a row, or in a column when vertical.</summary>
    Public Class ItemPanel
        Inherits Panel
        Public ReadOnly Property Items As ItemCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property ItemSpacing As Integer
        Public Property LayoutOrientation As eOrientation

        Public Sub New()
            Items = New ItemCollection(Me)
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            LayoutItems()
        End Sub

        Friend Sub LayoutItems()
            Dim x = 0, y = 0
            For Each item In Items
                If item.ItemControl Is Nothing Then item.ItemControl = item.CreateItemControl()
                Dim control = item.ItemControl
                If control Is Nothing Then Continue For
                If control.Parent IsNot Me Then Controls.Add(control)
                ' BeginGroup only widens the gap before the item by 6 pixels here, unlike
                ' DotNetBar, which draws a separator line where a group begins.
                If item.BeginGroup Then x += 6 : y += 6
                If LayoutOrientation = eOrientation.Vertical Then
                    control.SetBounds(0, y, ClientSize.Width, control.Height)
                    y += control.Height + ItemSpacing
                ElseIf item.ItemAlignment = eItemAlignment.Far Then
                    control.Location = New Point(ClientSize.Width - control.Width, 2)
                    control.Anchor = AnchorStyles.Top Or AnchorStyles.Right
                Else
                    control.Location = New Point(x, 2)
                    x += control.Width + ItemSpacing
                End If
            Next
        End Sub
    End Class

    Public Class Bar
        Inherits ItemPanel
        Implements ISupportInitialize
        Public Property BarType As eBarType
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            ItemSpacing = 3
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Shows a caption and a text over a control, as a balloon-styled tool tip.</summary>
    Public Class BalloonTip
        Inherits ToolTip
        Private ReadOnly captions As New Dictionary(Of Control, String)

        Public Sub SetBalloonCaption(ByVal control As Control, ByVal caption As String)
            captions(control) = caption
        End Sub

        Public Sub SetBalloonText(ByVal control As Control, ByVal text As String)
            SetToolTip(control, text)
        End Sub

        Public Sub ShowBalloon(ByVal control As Control)
            IsBalloon = True
            ToolTipTitle = If(captions.ContainsKey(control), captions(control), "")
            Dim width = TextRenderer.MeasureText(GetToolTip(control), SystemFonts.StatusFont).Width + 30
            Dim room = Screen.FromControl(control).WorkingArea.Right - control.PointToScreen(Point.Empty).X - width
            Show(GetToolTip(control), control, Math.Min(control.Width \ 2, room), control.Height \ 2, 8000)
        End Sub
    End Class

End Namespace
