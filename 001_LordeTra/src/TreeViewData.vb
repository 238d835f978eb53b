Partial Public Class TreeViewDataAccess

    Partial Public Structure TreeViewData

        ''' <summary>
        ''' Copies the tree's nodes, with their children, into Nodes so the tree can be serialized.
        ''' </summary>
        Public Sub New(ByVal treeView As Windows.Forms.TreeView)
            Dim idx As Integer
            ReDim Me.Nodes(treeView.Nodes.Count - 1)
            For idx = 0 To treeView.Nodes.Count - 1
                Me.Nodes(idx) = ToTreeNodeData(treeView.Nodes(idx), treeView.ForeColor)
            Next
        End Sub

        ''' <summary>
        ''' A node with no colour of its own takes the tree's, so it is not saved as transparent.
        ''' </summary>
        Private Shared Function ToTreeNodeData(ByVal node As Windows.Forms.TreeNode, ByVal TreeColor As Color) As TreeNodeData
            Dim idx As Integer
            Dim data As New TreeNodeData
            data.Text = node.Text
            data.ImageKey = node.ImageKey
            data.SelectedImageKey = node.SelectedImageKey
            data.Checked = node.Checked
            data.Expanded = node.IsExpanded
            If node.ForeColor.IsEmpty Then
                data.ForeColor = TreeColor.ToArgb
            Else : data.ForeColor = node.ForeColor.ToArgb
            End If
            data.Tag = node.Tag
            ReDim data.Nodes(node.Nodes.Count - 1)
            For idx = 0 To node.Nodes.Count - 1
                data.Nodes(idx) = ToTreeNodeData(node.Nodes(idx), TreeColor)
            Next
            Return data
        End Function

    End Structure

End Class
