' Stand-in for Telerik UI for WinForms: RadTreeView on the Windows Forms TreeView. A click
' selects the node and then raises NodeMouseClick with it; a node with Visible = False is kept
' in Nodes but out of view.
Namespace Telerik.WinControls.UI

    Public Class RadTreeViewEventArgs
        Inherits EventArgs

        Public ReadOnly Property Node As RadTreeNode

        Public Sub New(node As RadTreeNode)
            Me.Node = node
        End Sub
    End Class

    Public Class RadTreeNodeCollection
        Private ReadOnly shown As TreeNodeCollection
        Private ReadOnly all As New List(Of RadTreeNode)

        Friend Sub New(shown As TreeNodeCollection)
            Me.shown = shown
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As RadTreeNode
            Get
                Return all(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return all.Count
            End Get
        End Property

        Public Sub AddRange(nodes As RadTreeNode())
            For Each node In nodes
                all.Add(node)
                If node.Visible Then shown.Add(node)
                node.ApplyExpanded()
            Next
        End Sub
    End Class

    Public Class RadTreeNode
        Inherits TreeNode

        Private expandedWanted As Boolean
        ''' <summary>
        ''' Visible is read only when the node is added through AddRange, so changing it later
        ''' neither shows nor hides the node here, unlike Telerik, where the node shows or hides at
        ''' once.
        ''' </summary>
        Public Property Visible As Boolean = True
        Public Shadows ReadOnly Property Nodes As RadTreeNodeCollection

        Public Sub New()
            Nodes = New RadTreeNodeCollection(MyBase.Nodes)
        End Sub

        Public Property Expanded As Boolean
            Get
                Return If(TreeView Is Nothing, expandedWanted, IsExpanded)
            End Get
            Set(value As Boolean)
                expandedWanted = value
                ApplyExpanded()
            End Set
        End Property

        Friend Sub ApplyExpanded()
            If TreeView Is Nothing Then Return
            If expandedWanted Then Expand() Else Collapse()
            For i = 0 To Nodes.Count - 1
                Nodes(i).ApplyExpanded()
            Next
        End Sub
    End Class

    Public Class RadTreeView
        Inherits TreeView
        Implements ISupportInitialize

        Public Property ThemeName As String
        ''' <summary>
        ''' LineStyle is stored and never drawn in this stub; Telerik's RadTreeView draws the lines
        ''' it names.
        ''' </summary>
        Public Property LineStyle As TreeLineStyle
        Public Shadows ReadOnly Property Nodes As RadTreeNodeCollection
        Public Shadows Event NodeMouseClick(sender As Object, e As RadTreeViewEventArgs)

        Public Sub New()
            Nodes = New RadTreeNodeCollection(MyBase.Nodes)
        End Sub

        Public Shadows Property SelectedNode As RadTreeNode
            Get
                Return TryCast(MyBase.SelectedNode, RadTreeNode)
            End Get
            Set(value As RadTreeNode)
                MyBase.SelectedNode = value
            End Set
        End Property

        Protected Overrides Sub OnNodeMouseClick(e As TreeNodeMouseClickEventArgs)
            MyBase.OnNodeMouseClick(e)
            Dim node = TryCast(e.Node, RadTreeNode)
            If node Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
            SelectedNode = node
            RaiseEvent NodeMouseClick(Me, New RadTreeViewEventArgs(node))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
