' Saves a TreeView's nodes to an XML file and rebuilds them from one, using two serializable
' structures that mirror the control: TreeViewData holds the root nodes and TreeNodeData holds one
' node with its children. SaveTreeViewData serializes a TreeViewData built from the control with
' XmlSerializer. LoadTreeViewData deserializes the file and calls PopulateTree, which turns each
' TreeNodeData into a real TreeNode through the recursive ToTreeNode. Load reports its errors
' through ReportError, while Save lets them reach the caller.
Imports System.IO
Imports System.Xml.Serialization
Public Class TreeViewDataAccess
    ' A simplified, serializable version of a System.Windows.Forms.TreeNode
    <Serializable()> _
    Public Structure TreeNodeData
        ''' <summary>
        ''' Fields declared with Dim are public in a structure, so XmlSerializer writes each of them
        ''' as an element.
        ''' </summary>
        Dim Text As String
        Dim ImageKey As String
        Dim SelectedImageKey As String
        Dim Checked As Boolean
        Dim Expanded As Boolean

        ''' <summary>
        ''' Kept as a packed ARGB integer; ToTreeNode turns it back with Color.FromArgb, so
        ''' &amp;HFFFF0000 gives opaque red.
        ''' </summary>
        Dim ForeColor As Integer
        Dim Tag As Object

        ''' <summary>
        ''' Child nodes, nested to any depth; Nothing or an empty array marks a leaf.
        ''' </summary>
        Dim Nodes() As TreeNodeData

        ' Returns a System.Windows.Forms.TreeNode corresponding to this TreeNodeData
        Public Function ToTreeNode() As Windows.Forms.TreeNode
            Dim idx As Integer
            Try
                Dim node As New Windows.Forms.TreeNode(Me.Text)
                node.ImageKey = Me.ImageKey
                node.SelectedImageKey = Me.SelectedImageKey
                node.Checked = Me.Checked

                node.ForeColor = Color.FromArgb(Me.ForeColor)
                node.Tag = Me.Tag

                If Me.Expanded Then
                    node.Expand()
                End If

                ' Nothing and an empty array both mean no children are added; otherwise each child
                ' is converted recursively, depth first, in array order.
                If Not (Me.Nodes Is Nothing) AndAlso Me.Nodes.Length > 0 Then
                    ' Recursively add child nodes
                    For idx = 0 To Me.Nodes.Length - 1
                        node.Nodes.Add(Me.Nodes(idx).ToTreeNode())
                    Next
                End If

                Return node
            Catch ex As Exception
                ReportError("TreeNodeData toTreeNode line: " & Erl & " ", ex)
                Return Nothing
            End Try
        End Function
    End Structure

    ' Represents the root of an individual tree
    <Serializable()> _
    Partial Public Structure TreeViewData
        Dim Nodes() As TreeNodeData

        Public Sub PopulateTree(ByVal treeView As Windows.Forms.TreeView)
            Dim idx As Integer
            Try
                ' An empty tree leaves the control untouched, including any nodes it already has.
                If Me.Nodes Is Nothing OrElse Me.Nodes.Length = 0 Then Exit Sub

                ' Redraw is suspended while the roots are appended after any nodes already in the
                ' control, which are not cleared.
                treeView.BeginUpdate()
                For idx = 0 To Me.Nodes.Length - 1
                    treeView.Nodes.Add(Me.Nodes(idx).ToTreeNode())
                Next
                treeView.EndUpdate()
            Catch ex As Exception
                ReportError("TreeViewDataAccess PopulateTree line: " & Erl & " ", ex)
            End Try
        End Sub
    End Structure

    ' Here start the static functions that perform the actual work.
    Public Shared Sub SaveTreeViewData(ByVal treeView As TreeView, ByVal path As String)
        Dim serializer As New XmlSerializer(GetType(TreeViewData))
        ' FileMode.Create overwrites any existing file at path. There is no Catch in this method, so
        ' IO and serialization errors reach the caller.
        Dim fs As New FileStream(path, FileMode.Create)
        Try
            ' Passing Nothing as the encoding makes the writer use UTF-8.
            Dim xmlWriter As New System.Xml.XmlTextWriter(fs, Nothing)

            serializer.Serialize(xmlWriter, New TreeViewData(treeView))

            ' Closing the writer flushes the XML into the stream before the Finally closes it.
            xmlWriter.Close()
        Finally
            fs.Close()
        End Try
    End Sub

    Public Shared Sub LoadTreeViewData(ByVal treeView As TreeView, ByVal path As String)
        Dim fs As FileStream = Nothing
        Try
            Dim serializer As New XmlSerializer(GetType(TreeViewData))
            fs = New FileStream(path, FileMode.Open)
            Dim xmlReader As New System.Xml.XmlTextReader(fs)
            ' Stops the reader from fetching external resources, such as a DTD, that the file
            ' refers to.
            xmlReader.XmlResolver = Nothing

            ' Fails if the file does not hold a TreeViewData document; the Catch then reports the
            ' error and the control is left as it was.
            Dim data As TreeViewData = CType(serializer.Deserialize(xmlReader), TreeViewData)
            data.PopulateTree(treeView)

            xmlReader.Close()
        Catch ex As Exception
            ReportError("TreeViewDataAccess LoadTreeViewData line: " & Erl & " ", ex)
        Finally
            ' fs is still Nothing if the FileStream constructor threw, so the stream is closed
            ' only when it was actually opened.
            If fs IsNot Nothing Then fs.Close()
        End Try
    End Sub
End Class
