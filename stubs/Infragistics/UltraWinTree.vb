' Stand-in for the Infragistics WinForms controls: the tree (UltraWinTree) on a TreeView. Nodes carry a Key found
' by the Nodes collections, a Text, an Expanded state and a row of status images (LeftImages) shown left of the
' text; SelectedNodes gives the selected node.

Namespace Infragistics.Win.UltraWinTree

    Public Class UltraTree
        Inherits TreeView
        Implements ISupportInitialize

        ' Node images are drawn side by side into one picture per node, kept in this list.
        Private Const SlotSize As Integer = 16
        Private Const Slots As Integer = 2
        Private ReadOnly _nodes As TreeNodesCollection
        Private ReadOnly _selectedNodes As SelectedNodesCollection
        Private _imageList As ImageList
        Private _override As Override
        Private _nodeImages As ImageList

        Public Sub New()
            _nodes = New TreeNodesCollection(Nothing, MyBase.Nodes)
            _selectedNodes = New SelectedNodesCollection(Me)
            HideSelection = False
        End Sub

        Public Shadows ReadOnly Property Nodes() As TreeNodesCollection
            Get
                Return _nodes
            End Get
        End Property

        Public ReadOnly Property SelectedNodes() As SelectedNodesCollection
            Get
                Return _selectedNodes
            End Get
        End Property

        ' Images of the control (kept; the nodes show the images given in their LeftImages).
        Public Shadows Property ImageList() As ImageList
            Get
                Return _imageList
            End Get
            Set(ByVal value As ImageList)
                _imageList = value
            End Set
        End Property

        Public Property Override() As Override
            Get
                Return _override
            End Get
            Set(ByVal value As Override)
                _override = value
                If value IsNot Nothing Then ItemHeight = Math.Max(ItemHeight, SlotSize + value.NodeSpacingBefore + value.NodeSpacingAfter)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub

        ' Shows the node's LeftImages as its picture.
        Friend Sub ShowImages(ByVal node As UltraTreeNode)
            If node.LeftImages.Count = 0 AndAlso _nodeImages Is Nothing Then Exit Sub
            If _nodeImages Is Nothing Then
                _nodeImages = New ImageList()
                _nodeImages.ColorDepth = ColorDepth.Depth32Bit
                _nodeImages.ImageSize = New Size(SlotSize * Slots + Slots, SlotSize)
                _nodeImages.Images.Add(New Bitmap(SlotSize * Slots + Slots, SlotSize))
                MyBase.ImageList = _nodeImages
                MyBase.ImageIndex = 0
                MyBase.SelectedImageIndex = 0
            End If
            Dim index As Integer = 0
            If node.LeftImages.Count > 0 Then
                Dim bmp As New Bitmap(SlotSize * Slots + Slots, SlotSize)
                Using g As Graphics = Graphics.FromImage(bmp)
                    ' Only the first two LeftImages are drawn, each scaled to 16 by 16 pixels with
                    ' a one-pixel gap between them, so any further image stays in the collection
                    ' but is never shown; Infragistics shows every image in LeftImages.
                    For i As Integer = 0 To Math.Min(Slots, node.LeftImages.Count) - 1
                        g.DrawImage(node.LeftImages(i), i * (SlotSize + 1), 0, SlotSize, SlotSize)
                    Next
                End Using
                _nodeImages.Images.Add(bmp)
                index = _nodeImages.Images.Count - 1
            End If
            node.TreeNode.ImageIndex = index
            node.TreeNode.SelectedImageIndex = index
        End Sub
    End Class

    Public Class UltraTreeNode
        Private ReadOnly _node As New TreeNode()
        Private ReadOnly _nodes As TreeNodesCollection
        Private ReadOnly _leftImages As ImagesCollection
        Private _key As String
        Private _expanded As Boolean

        Public Sub New()
            _node.Tag = Me
            _nodes = New TreeNodesCollection(Me, _node.Nodes)
            _leftImages = New ImagesCollection(Me)
        End Sub

        Friend ReadOnly Property TreeNode() As TreeNode
            Get
                Return _node
            End Get
        End Property

        Friend ReadOnly Property Tree() As UltraTree
            Get
                Return TryCast(_node.TreeView, UltraTree)
            End Get
        End Property

        Public Property Key() As String
            Get
                Return _key
            End Get
            Set(ByVal value As String)
                _key = value
            End Set
        End Property

        Public Property Text() As String
            Get
                Return _node.Text
            End Get
            Set(ByVal value As String)
                _node.Text = value
            End Set
        End Property

        ' Set before the node is added, it takes effect when the node (or a child of it) goes into a tree.
        Public Property Expanded() As Boolean
            Get
                If _node.TreeView IsNot Nothing AndAlso _node.Nodes.Count > 0 Then Return _node.IsExpanded
                Return _expanded
            End Get
            Set(ByVal value As Boolean)
                _expanded = value
                ApplyExpanded()
            End Set
        End Property

        Friend Sub ApplyExpanded()
            If _node.TreeView Is Nothing Then Exit Sub
            If _expanded Then
                _node.Expand()
            Else
                _node.Collapse()
            End If
        End Sub

        Public ReadOnly Property Nodes() As TreeNodesCollection
            Get
                Return _nodes
            End Get
        End Property

        Public ReadOnly Property LeftImages() As ImagesCollection
            Get
                Return _leftImages
            End Get
        End Property

        ' Called when the node enters a tree: shows its images and expanded state, and those of its children.
        Friend Sub Attached()
            Dim tree As UltraTree = Me.Tree
            If tree Is Nothing Then Exit Sub
            tree.ShowImages(Me)
            For Each child As TreeNode In _node.Nodes
                DirectCast(child.Tag, UltraTreeNode).Attached()
            Next
            ApplyExpanded()
        End Sub
    End Class

    Public Class TreeNodesCollection
        Private ReadOnly _parent As UltraTreeNode
        Private ReadOnly _inner As TreeNodeCollection

        Friend Sub New(ByVal parent As UltraTreeNode, ByVal inner As TreeNodeCollection)
            _parent = parent
            _inner = inner
        End Sub

        Public Function Add(ByVal node As UltraTreeNode) As UltraTreeNode
            _inner.Add(node.TreeNode)
            node.Attached()
            If _parent IsNot Nothing Then _parent.ApplyExpanded()
            Return node
        End Function

        ' Node of the key among these nodes (not their children); Nothing when there is none.
        Default Public ReadOnly Property Item(ByVal key As String) As UltraTreeNode
            Get
                For Each tn As TreeNode In _inner
                    Dim n As UltraTreeNode = DirectCast(tn.Tag, UltraTreeNode)
                    If String.Equals(n.Key, key, StringComparison.Ordinal) Then Return n
                Next
                Return Nothing
            End Get
        End Property

    End Class

    ' The selected node (a TreeView selects one node at most).
    Public Class SelectedNodesCollection
        Private ReadOnly _tree As UltraTree

        Friend Sub New(ByVal tree As UltraTree)
            _tree = tree
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraTreeNode
            Get
                ' In this stub, SelectedNodes only ever holds the TreeView's single selected node,
                ' so index 0 is the only index that works, and it throws when nothing is selected;
                ' an Infragistics UltraTree can have several nodes selected at once.
                If index <> 0 OrElse _tree.SelectedNode Is Nothing Then Throw New ArgumentOutOfRangeException("index")
                Return DirectCast(_tree.SelectedNode.Tag, UltraTreeNode)
            End Get
        End Property
    End Class

    Public Class ImagesCollection
        Private ReadOnly _owner As UltraTreeNode
        Private ReadOnly _list As New List(Of Image)

        Friend Sub New(ByVal owner As UltraTreeNode)
            _owner = owner
        End Sub

        Public Function Add(ByVal image As Image) As Integer
            _list.Add(image)
            Dim tree As UltraTree = _owner.Tree
            If tree IsNot Nothing Then tree.ShowImages(_owner)
            Return _list.Count - 1
        End Function

        Default Friend ReadOnly Property Item(ByVal index As Integer) As Image
            Get
                Return _list(index)
            End Get
        End Property

        Friend ReadOnly Property Count() As Integer
            Get
                Return _list.Count
            End Get
        End Property
    End Class

    ' Node layout settings; the spacing adds to the row height.
    Public Class Override
        Public Property NodeSpacingAfter() As Integer
        Public Property NodeSpacingBefore() As Integer
    End Class

End Namespace
