' Stand-in for DevComponents.AdvTree, a commercial Windows Forms tree control that no registry
' serves. The tree is a list view in details view: its column headers, and under them one row for
' each node with the node's cells, children listed beneath their parent and indented.
Namespace AdvTree

    Public Class NodeConnector
        Public Property LineColor As Color
    End Class

    Public Class ColumnWidth
        Private ReadOnly header As System.Windows.Forms.ColumnHeader

        Friend Sub New(ByVal header As System.Windows.Forms.ColumnHeader)
            Me.header = header
        End Sub

        Public Property Absolute As Integer
            Get
                Return header.Width
            End Get
            Set(ByVal value As Integer)
                header.Width = value
            End Set
        End Property
    End Class

    Public Class ColumnHeader
        Inherits System.Windows.Forms.ColumnHeader
        Public Shadows ReadOnly Property Width As New ColumnWidth(Me)
    End Class

    Public Class Cell
        Private _Text As String
        Friend Parent As Node

        Public Sub New(Optional ByVal text As String = "")
            _Text = text
        End Sub

        Public Property Text As String
            Get
                Return _Text
            End Get
            Set(ByVal value As String)
                _Text = value
                If Parent IsNot Nothing Then Parent.Changed()
            End Set
        End Property
    End Class

    Public Class CellCollection
        Inherits Collection(Of Cell)
        Private ReadOnly owner As Node

        Friend Sub New(ByVal owner As Node)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Cell)
            MyBase.InsertItem(index, item)
            item.Parent = owner
            owner.Changed()
        End Sub
    End Class

    ''' <summary>A row of the tree: Cells(0) holds its text, the other cells fill the other columns.</summary>
    Public Class Node
        Private _Image As Image
        Friend Collection As NodeCollection
        Public ReadOnly Property Cells As CellCollection
        Public ReadOnly Property Nodes As NodeCollection
        Public Property Tag As Object

        Public Sub New(Optional ByVal text As String = "")
            Cells = New CellCollection(Me)
            Nodes = New NodeCollection With {.ParentNode = Me}
            Cells.Add(New Cell(text))
        End Sub

        Public Property Text As String
            Get
                Return Cells(0).Text
            End Get
            Set(ByVal value As String)
                Cells(0).Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _Image
            End Get
            Set(ByVal value As Image)
                _Image = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property Parent As Node
            Get
                Return Collection?.ParentNode
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return If(Collection Is Nothing, -1, Collection.IndexOf(Me))
            End Get
        End Property

        Public ReadOnly Property TreeControl As AdvTree
            Get
                Return Collection?.TreeControl
            End Get
        End Property

        Public Sub Remove()
            Collection?.Remove(Me)
        End Sub

        Friend Sub Changed()
            TreeControl?.ShowNodes()
        End Sub
    End Class

    Public Class NodeCollection
        Inherits Collection(Of Node)
        Friend ParentNode As Node
        Friend Tree As AdvTree

        Friend ReadOnly Property TreeControl As AdvTree
            Get
                Return If(Tree, ParentNode?.TreeControl)
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Node)
            item.Remove()
            MyBase.InsertItem(index, item)
            item.Collection = Me
            TreeControl?.ShowNodes()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Collection = Nothing
            MyBase.RemoveItem(index)
            TreeControl?.ShowNodes()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each node In Me
                node.Collection = Nothing
            Next
            MyBase.ClearItems()
            TreeControl?.ShowNodes()
        End Sub
    End Class

    Public Class AdvTreeNodeEventArgs
        Inherits EventArgs
        Public ReadOnly Property Node As Node

        Public Sub New(ByVal node As Node)
            Me.Node = node
        End Sub
    End Class

    Public Class AdvTree
        Inherits ListView
        Implements ISupportInitialize
        Private _SelectedNode As Node
        Private showing As Boolean
        Public Event AfterNodeSelect(ByVal sender As Object, ByVal e As AdvTreeNodeEventArgs)
        Public ReadOnly Property Nodes As New NodeCollection With {.Tree = Me}
        ''' <summary>
        ''' BackgroundStyle, Styles, NodesConnector, NodeSpacing and NodeStyle are only stored here,
        ''' so rows keep the plain list view look and spacing and have no connector lines, unlike
        ''' AdvTree, which paints its nodes with these styles, spacing and connectors.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property Styles As New List(Of DotNetBar.ElementStyle)
        Public Property NodesConnector As NodeConnector
        Public Property NodeSpacing As Integer
        Public Property NodeStyle As DotNetBar.ElementStyle
        Public Property PathSeparator As String

        Public Sub New()
            View = View.Details
            FullRowSelect = True
            HideSelection = False
            MultiSelect = False
            SmallImageList = New ImageList
        End Sub

        Public Property SelectedNode As Node
            Get
                Return _SelectedNode
            End Get
            Set(ByVal value As Node)
                If value Is _SelectedNode Then Return
                _SelectedNode = value
                showing = True
                For Each row As ListViewItem In Items
                    row.Selected = row.Tag Is value
                Next
                showing = False
                RaiseEvent AfterNodeSelect(Me, New AdvTreeNodeEventArgs(value))
            End Set
        End Property

        ''' <summary>Lays out the rows anew; a selected node that left the tree is no longer selected.</summary>
        Friend Sub ShowNodes()
            showing = True
            BeginUpdate()
            Items.Clear()
            SmallImageList.Images.Clear()
            AddRows(Nodes, "")
            EndUpdate()
            showing = False
            If _SelectedNode IsNot Nothing AndAlso _SelectedNode.TreeControl IsNot Me Then SelectedNode = Nothing
        End Sub

        Private Sub AddRows(ByVal nodes As NodeCollection, ByVal indent As String)
            For Each node In nodes
                Dim row = Items.Add(indent & node.Text)
                For column = 1 To Columns.Count - 1
                    row.SubItems.Add(If(column < node.Cells.Count, node.Cells(column).Text, ""))
                Next
                row.Tag = node
                If node.Image IsNot Nothing Then
                    SmallImageList.Images.Add(node.Image)
                    row.ImageIndex = SmallImageList.Images.Count - 1
                End If
                row.Selected = node Is _SelectedNode
                AddRows(node.Nodes, indent & "      ")
            Next
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not showing Then SelectedNode = If(SelectedItems.Count = 0, Nothing, CType(SelectedItems(0).Tag, Node))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
