' Stand-in for Telerik's WinForms tree view: written for this project from the callers in src/, on
' the Windows Forms TreeView; not the maker's code.

Namespace Telerik.WinControls.UI

    Public Enum TreeLineStyle
        Solid
        Dot
        Dash
    End Enum

    Public Class RadTreeNode
        Inherits TreeNode
        Public Property Image As Image
        ' The node keeps its image when selected.
        Public Shadows Property ImageKey As String
            Get
                Return MyBase.ImageKey
            End Get
            Set(value As String)
                MyBase.ImageKey = value
                SelectedImageKey = value
            End Set
        End Property
        Public Property Expanded As Boolean
            Get
                Return IsExpanded
            End Get
            Set(value As Boolean)
                If value Then Expand() Else Collapse()
            End Set
        End Property
    End Class

    Public Class RadTreeViewEventArgs
        Inherits EventArgs
        Public ReadOnly Property Node As RadTreeNode
        Public Sub New(node As RadTreeNode)
            Me.Node = node
        End Sub
    End Class

    ' One node is selected at a time; SelectedNodeChanged follows every change of SelectedNode,
    ' by a click or from code. Line style, width and spacing keep Windows Forms' look.
    Public Class RadTreeView
        Inherits TreeView
        Implements ISupportInitialize
        Public Event SelectedNodeChanged(sender As Object, e As RadTreeViewEventArgs)
        Public Property LineStyle As TreeLineStyle
        Public Property LineWidth As Single
        Public Property SpacingBetweenNodes As Integer

        Public ReadOnly Property SelectedNodes As IList(Of RadTreeNode)
            Get
                Dim list As New List(Of RadTreeNode)
                If SelectedNode IsNot Nothing Then list.Add(TryCast(SelectedNode, RadTreeNode))
                Return list.AsReadOnly()
            End Get
        End Property

        Protected Overrides Sub OnAfterSelect(e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            RaiseEvent SelectedNodeChanged(Me, New RadTreeViewEventArgs(TryCast(e.Node, RadTreeNode)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
