' Manages one employee's document tree: folders and documents in a TreeView that is saved to and
' loaded from an XML file under Application.CommonAppDataPath/EmpName. Node ForeColor marks the
' kind of document: CornflowerBlue nodes are internal documents stored as EmpName/<node text>.rtf
' and edited through FormNotes, while other nodes are external documents whose full path is kept
' in the node's Tag and passed to StartDocument. New nodes copy their parent's ForeColor, so each
' branch holds one kind, and drag-and-drop refuses moves between colours. Every structural change
' sets DocsModified, and the tree is saved only when the control is validated or the form closes.
Imports System.ComponentModel
Imports System.IO

Public Class FormDocuments
    ''' <summary>
    ''' Set by any add, delete, rename or move and cleared by SaveEmpDocTree, so unchanged trees are
    ''' not rewritten on Validating or FormClosing.
    ''' </summary>
    Private DocsModified As Boolean
    Private EmpDocTreePath As String = ""
    Private EmpRecID As String
    Private EmpName As String

    ''' <summary>
    ''' LabelEdit is switched on only by AddNewFolder and RenameFolder, so it is switched off again
    ''' here to stop later clicks from starting an edit.
    ''' </summary>
    Private Sub DocTreeView_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles DocTreeView.AfterLabelEdit
        DocTreeView.LabelEdit = False
        ' e.Label is Nothing when the edit is cancelled or the text is unchanged. Only internal
        ' documents need a file rename, because their file name is the node text. For example,
        ' renaming "Notes" to "Minutes" copies EmpName/Notes.rtf to EmpName/Minutes.rtf.
        If e.Node.ImageKey = "Document" And e.Node.ForeColor.ToArgb = Color.CornflowerBlue.ToArgb And e.Label IsNot Nothing Then
            Dim oldfile As New FileInfo(Application.CommonAppDataPath & "/" & EmpName & "/" & e.Node.Text & ".rtf")
            Try
                ' The rename is a copy followed by a delete. If the copy throws, for example
                ' because a file with the new name already exists, the old file is kept and the
                ' edit is cancelled, so the node text still matches the file.
                oldfile.CopyTo(Application.CommonAppDataPath & "/" & EmpName & "/" & e.Label & ".rtf")
                oldfile.Delete()
            Catch ex As IOException
                e.CancelEdit = True
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Picks the context menu and the enabled toolbar drop-down from the selected node's image key,
    ''' so document commands and folder commands are never offered together.
    ''' </summary>
    Private Sub doctreeview_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles DocTreeView.AfterSelect
        If e.Node.ImageKey = "Document" Then
            DocTreeView.ContextMenuStrip = ContextMenuDocs
            FolderMenuDropDown.Enabled = False
            DocMenuDropDown.Enabled = True
        Else
            DocTreeView.ContextMenuStrip = ContextMenuFolders
            FolderMenuDropDown.Enabled = True
            DocMenuDropDown.Enabled = False
        End If
    End Sub

    Private Sub NewDocument()
        ' Set before the user has confirmed anything, so cancelling still marks the tree for
        ' saving.
        DocsModified = True
        If DocTreeView.SelectedNode.ForeColor.ToArgb = Color.CornflowerBlue.ToArgb() Then   'internal document 
            Dim newDocName As String
            ' AddDocument shows FormNotes modally and returns the created file's name, or "" if
            ' the dialog was not closed with OK. That name becomes the node text, which later
            ' locates the .rtf file.
            newDocName = AddDocument()
            If newDocName <> "" Then
                Dim n As TreeNode
                n = DocTreeView.SelectedNode.Nodes.Add(newDocName)
                ' Internal documents need no path in Tag, because their file is found from EmpName
                ' and the node text.
                n.Tag = ""
                n.ForeColor = n.Parent.ForeColor
                n.ImageKey = "Document"
                n.SelectedImageKey = "SelectedDocument"
            End If
        Else   'external document
            With OpenFileDialog1
                .DefaultExt = "*.*"
                ' FileName is cleared first, so a cancelled dialog leaves it empty and the Trim
                ' test below adds nothing.
                .FileName = ""
                .Title = "Select a document to add .."
                .ShowDialog()
                If Trim(.FileName) <> "" Then
                    Dim df As New FileInfo(.FileName)

                    Dim n As TreeNode
                    ' The node shows only the file name, while Tag keeps the full path that
                    ' OpenDocument and ViewDocument hand to StartDocument.
                    n = DocTreeView.SelectedNode.Nodes.Add(df.Name)
                    n.Tag = .FileName
                    n.ForeColor = n.Parent.ForeColor
                    n.ImageKey = "Document"
                    n.SelectedImageKey = "SelectedDocument"
                End If
            End With
        End If

    End Sub

    Private Function AddDocument() As String
        If DocTreeView.SelectedNode.ForeColor.ToArgb = Color.CornflowerBlue.ToArgb() Then   'internal document 
            ' The second FormNotes argument is True here and in OpenDocument, and False in
            ' ViewDocument, which otherwise makes the same call. An empty first argument is used
            ' for a new document.
            Dim NoteForm As New FormNotes("", True, EmpName)
            With NoteForm
                .Text = "New Document"
                .Owner = Me
                .ShowDialog()
                If .DialogResult = DialogResult.OK Then
                    AddDocument = NoteForm.NewCreatedFileName
                Else
                    AddDocument = ""
                End If
            End With
        End If
    End Function
    Private Sub OpenDocument()

        If DocTreeView.SelectedNode.ForeColor.ToArgb = Color.CornflowerBlue.ToArgb() Then   'internal document 
            Dim NoteForm As FormNotes
            NoteForm = New FormNotes(DocTreeView.SelectedNode.Text, True, EmpName)
            With NoteForm
                .Text = DocTreeView.SelectedNode.Text
                .Owner = Me
                .ShowDialog()
                If .DialogResult = DialogResult.OK Then
                End If
                .Close()
            End With
        Else
            ' External documents are opened by passing the full path stored in Tag.
            StartDocument(DocTreeView.SelectedNode.Tag)
        End If

    End Sub

    Private Sub DeleteDocument()
        If DocTreeView.SelectedNode.ForeColor.ToArgb = Color.CornflowerBlue.ToArgb() Then   'internal document 
            If MessageBox.Show("Delete " & DocTreeView.SelectedNode.Text & "?", "Please Confirm", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' The .rtf file is deleted before the node is removed. If Delete throws, the node
            ' stays in the tree.
            Dim sourcefile As New System.IO.FileInfo(Application.CommonAppDataPath & "/" & EmpName & "/" & DocTreeView.SelectedNode.Text & ".rtf")
            sourcefile.Delete()
        Else        'external document
            If MessageBox.Show("Please note that when you delete an External document" & vbCrLf & _
                                "only the shortcut to that document gets removed. The actual" & vbCrLf & _
                                "document residing on your hard drive does not get deleted." & vbCrLf & _
                                "Do you wish to continue and delete the link to " & DocTreeView.SelectedNode.Text & "?", _
                                "Please Confirm", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        ' For both kinds the node is removed only after the user answers Yes.
        DocTreeView.SelectedNode.Remove()
        DocsModified = True
    End Sub

    Private Sub ViewDocument()
        If DocTreeView.SelectedNode.ForeColor.ToArgb = Color.CornflowerBlue.ToArgb() Then   'internal document 
            Dim NoteForm As FormNotes
            NoteForm = New FormNotes(DocTreeView.SelectedNode.Text, False, EmpName)
            With NoteForm
                .Text = DocTreeView.SelectedNode.Text
                .Owner = Me
                .ShowDialog()
                .Close()
            End With
        Else
            StartDocument(DocTreeView.SelectedNode.Tag)
        End If
    End Sub
    
    ''' <summary>
    ''' DefaultTreeView True writes the shared default structure file; False writes this employee's
    ''' DocTree.xml. The employee folder is created first in both cases, so the per-employee path
    ''' always has a directory.
    ''' </summary>
    Private Sub SaveEmpDocTree(ByVal DefaultTreeView As Boolean)
        Dim dirName As String
        dirName = Application.CommonAppDataPath & "/" & EmpName
        If Not IO.Directory.Exists(dirName) Then
            IO.Directory.CreateDirectory(dirName)
        End If
        If DefaultTreeView Then
            EmpDocTreePath = Application.CommonAppDataPath & "/LordeTraDefaultTreeviewStructure.xml"
            TreeViewDataAccess.SaveTreeViewData(DocTreeView, EmpDocTreePath)
            DocsModified = False
        Else
            EmpDocTreePath = dirName & "/DocTree.xml"
            If Not IsDBNull(EmpName) Then
                TreeViewDataAccess.SaveTreeViewData(DocTreeView, EmpDocTreePath)
                DocsModified = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Uses the same path rule as SaveEmpDocTree. If the XML file does not exist, the nodes already
    ''' on the control are kept. Nodes(0).Expand then requires at least one root node, whether
    ''' loaded or already present.
    ''' </summary>
    Private Sub LoadEmpDocTree(ByVal DefaultTreeView As Boolean)
        Dim dirName As String
        dirName = Application.CommonAppDataPath & "/" & EmpName
        If Not IO.Directory.Exists(dirName) Then
            IO.Directory.CreateDirectory(dirName)
        End If

        If DefaultTreeView Then
            EmpDocTreePath = Application.CommonAppDataPath & "/LordeTraDefaultTreeviewStructure.xml"
        Else
            EmpDocTreePath = dirName & "/DocTree.xml"
        End If
        If System.IO.File.Exists(EmpDocTreePath) Then
            DocTreeView.Nodes.Clear()
            TreeViewDataAccess.LoadTreeViewData(DocTreeView, EmpDocTreePath)
        End If
        DocTreeView.Nodes(0).Expand()
    End Sub


    Private Sub NewFolderMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewFolderMenu.Click, AddaFolderMenu.Click
        AddNewFolder()
    End Sub

    Private Sub AddNewFolder()
        DocsModified = True
        ' The new folder goes under the selected node and copies its ForeColor, so it stays in the
        ' same internal or external branch.
        Dim newNode As TreeNode = DocTreeView.SelectedNode.Nodes.Add("New Folder")
        newNode.ForeColor = newNode.Parent.ForeColor
        newNode.ImageKey = "Folder"
        newNode.SelectedImageKey = "SelectedFolder"
        newNode.EnsureVisible()
        'Force LabelEdit
        DocTreeView.LabelEdit = True
        newNode.BeginEdit()
    End Sub

    Private Sub doctreeview_DragDrop(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) Handles DocTreeView.DragDrop
        ' Make sure that we are dragging a TreeNode.
        If Not e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then Exit Sub

        Dim tvw As TreeView = CType(sender, TreeView)
        Dim nodeSource As TreeNode

        nodeSource = e.Data.GetData("System.Windows.Forms.TreeNode")
        ' The target is the selected node rather than the node under the drop point, because
        ' DragOver selects each valid hovered node as the mouse moves.
        Dim nodeTarget As TreeNode = tvw.SelectedNode

        If nodeSource.Equals(nodeTarget) Then Exit Sub
        ' Remove the dragged node from its current location.
        If nodeSource.Level = 0 Then Exit Sub

        ' The node must be detached before it is added elsewhere, since a TreeNode can belong to
        ' only one collection.
        nodeSource.Remove()

        ' If there isn't a drop location, add the node to the bottom 
        ' of the treeview. Otherwise add it as a child node.
        If nodeTarget Is Nothing Then
            tvw.Nodes.Add(nodeSource)
        Else
            nodeTarget.Nodes.Add(nodeSource)
        End If

        nodeSource.EnsureVisible()   ' Expand and select the newly
        ' located  node.
        tvw.SelectedNode = nodeSource
        DocsModified = True
    End Sub

    Private Sub doctreeview_DragEnter(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) Handles DocTreeView.DragEnter
        ' Only dragged TreeNodes are accepted, so files or text dragged in from outside show the
        ' no-drop cursor.
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub doctreeview_DragOver(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) Handles DocTreeView.DragOver
        ' Make sure that we are dragging a TreeNode.
        If Not e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then Exit Sub

        Dim tvw As TreeView = CType(sender, TreeView)

        'Find the TreeNode that the mouse is currently over so that we can
        'use it as the drop target.

        Dim p As System.Drawing.Point = tvw.PointToClient(New System.Drawing.Point(e.X, e.Y))
        ' Over empty space the handler exits and leaves the last effect in place.
        Dim node As TreeNode = tvw.GetNodeAt(p)
        If IsNothing(node) Then Exit Sub

        'Target Node is a Document node
        If node.SelectedImageKey = "SelectedDocument" Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        ' Select the node the mouse is over, before we check to see
        ' whether it's a valid drop location.
        If tvw.SelectedNode IsNot node Then
            ' Moving the selection here is what gives DragDrop its target node.
            tvw.SelectedNode = node
        End If

        ' Validate that the target node is a valid drop target.
        Dim nodeSource As TreeNode
        nodeSource = e.Data.GetData("System.Windows.Forms.TreeNode")


        'Check Forecolor to make sure you are not dragging a doc between employees
        If node.ForeColor <> nodeSource.ForeColor Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        'Make sure we are not dragging a doc to Level 0
        If node.Level = 0 And nodeSource.SelectedImageKey = "SelectedDocument" Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If


        'Make sure we are not dragging an item onto itself or onto any 
        'of its own child nodes.
        Do While Not (node Is Nothing)
            If node Is nodeSource Then
                e.Effect = DragDropEffects.None
                Exit Sub
            Else
                node = node.Parent
            End If
        Loop

        e.Effect = DragDropEffects.Move

    End Sub

    Private Sub doctreeview_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles DocTreeView.ItemDrag
        ' Starts the drag with the TreeNode itself as data, which is what the drag handlers check
        ' for with the "System.Windows.Forms.TreeNode" format.
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    Private Sub RenameFolder()
        ' The flag is set before the edit, so a cancelled rename still causes a save.
        DocsModified = True
        DocTreeView.LabelEdit = True
        DocTreeView.SelectedNode.BeginEdit()
    End Sub

    ''' <summary>
    ''' Folder and document renames share this handler. Only internal documents also rename a file,
    ''' in AfterLabelEdit.
    ''' </summary>
    Private Sub FolderRename(ByVal sender As Object, ByVal e As System.EventArgs) Handles RenameaFolderMenu.Click, _
        RenameThisFolderMenu.Click, RenameThisFolderMenu.Click, RenameThisDocumentMenu.Click, RenameaDocumentMenu.Click
        RenameFolder()

    End Sub

    Private Sub DocTreeView_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DocTreeView.Validating
        ' Saves the tree whenever the control loses validation with unsaved changes, so edits
        ' survive even if the form is not closed normally.
        If DocsModified Then SaveEmpDocTree(False)
    End Sub

    Private Sub ModifyThisDocumentMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyThisDocumentMenu.Click, ModifyaDocumentMenu.Click
        OpenDocument()
    End Sub

    Public Sub New(ByVal RecID As String, ByVal Emp As String)
        ' This call is required by the designer.
        InitializeComponent()
        EmpRecID = RecID
        EmpName = Emp
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub FormDocuments_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The per-employee tree is saved before the form is disposed.
        If DocsModified Then SaveEmpDocTree(False)
        Me.Dispose()
    End Sub

    Private Sub FormDocuments_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = EmpName
        ' Loads the per-employee DocTree.xml, not the shared default structure.
        LoadEmpDocTree(False)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub

    Private Sub FolderMenuDropDown_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles FolderMenuDropDown.DropDownOpening

        ' Level 0 is the root, which can be neither deleted nor given documents. Level 1 folders
        ' can hold documents but cannot be deleted. Deeper folders allow both.
        ' ContextMenuFolders_Opening applies the same rules to its own items.
        Select Case DocTreeView.SelectedNode.Level
            Case 0
                DeleteThisFolderMenu.Visible = False
                NewDocumentMenu.Visible = False
            Case 1
                DeleteThisFolderMenu.Visible = False
                NewDocumentMenu.Visible = True
            Case Else
                DeleteThisFolderMenu.Visible = True
                NewDocumentMenu.Visible = True
        End Select

        Dim FolderName As String = DocTreeView.SelectedNode.Text
        RenameThisFolderMenu.Text = "Rename " & FolderName
        DeleteThisFolderMenu.Text = "Delete " & FolderName
        NewFolderMenu.Text = "Add a New Folder under " & FolderName
        NewDocumentMenu.Text = "Add a New Document under " & FolderName
    End Sub

    Private Sub FolderMenuDropDown_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FolderMenuDropDown.EnabledChanged
        ' The folder items on the context menu follow the enabled state of the toolbar folder
        ' drop-down, which AfterSelect sets. sender is late-bound here.
        AddaFolderMenu.Visible = sender.enabled
        DeleteaFolderMenu.Visible = sender.enabled
        RenameaFolderMenu.Visible = sender.enabled
    End Sub

    Private Sub ViewThisDocumentMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewThisDocumentMenu.Click, ViewaDocumentMenu.Click
        ViewDocument()
    End Sub

    Private Sub ToolStrip1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ToolStrip1.Paint

    End Sub

    Private Sub DeleteThisDocumentMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteThisDocumentMenu.Click, DeleteaDocumentMenu.Click
        DeleteDocument()
    End Sub

    Private Sub NewDocumentMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewDocumentMenu.Click, AddaDocumentMenu.Click
        NewDocument()
    End Sub

    Private Sub ContextMenuDocs_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuDocs.Opening

        ' Only internal documents can be modified in FormNotes, so Modify is hidden for external
        ' links.
        If DocTreeView.SelectedNode.ForeColor.ToArgb = Color.CornflowerBlue.ToArgb Then
            ModifyaDocumentMenu.Visible = True
        Else
            ModifyaDocumentMenu.Visible = False
        End If

        Dim DocName As String = DocTreeView.SelectedNode.Text
        ModifyaDocumentMenu.Text = "Modify " & DocName
        ViewaDocumentMenu.Text = "Open " & DocName
        DeleteaDocumentMenu.Text = "Delete " & DocName
        RenameaDocumentMenu.Text = "Rename " & DocName
    End Sub

    Private Sub ContextMenuFolders_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuFolders.Opening

        Select Case DocTreeView.SelectedNode.Level
            Case 0
                DeleteaFolderMenu.Visible = False
                AddaDocumentMenu.Visible = False
            Case 1
                DeleteaFolderMenu.Visible = False
                AddaDocumentMenu.Visible = True
            Case Else
                DeleteaFolderMenu.Visible = True
                AddaDocumentMenu.Visible = True
        End Select

        Dim FolderName As String = DocTreeView.SelectedNode.Text
        RenameaFolderMenu.Text = "Rename " & FolderName
        DeleteaFolderMenu.Text = "Delete " & FolderName
        AddaFolderMenu.Text = "Add a New Folder under " & FolderName
        AddaDocumentMenu.Text = "Add a New Document under " & FolderName

    End Sub

    Private Sub DocMenuDropDown_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocMenuDropDown.DropDownOpening

        If DocTreeView.SelectedNode.ForeColor.ToArgb = Color.CornflowerBlue.ToArgb Then
            ModifyThisDocumentMenu.Visible = True
        Else
            ModifyThisDocumentMenu.Visible = False
        End If
        
        Dim DocName As String = DocTreeView.SelectedNode.Text
        ModifyThisDocumentMenu.Text = "Modify " & DocName
        ViewThisDocumentMenu.Text = "Open " & DocName
        DeleteThisDocumentMenu.Text = "Delete " & DocName
        RenameThisDocumentMenu.Text = "Rename " & DocName
    End Sub

    Private Sub DeleteaFolderMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteaFolderMenu.Click, _
    DeleteThisFolderMenu.Click
        DeleteFolder()

    End Sub

    Private Sub DeleteFolder()
        ' Only empty folders can be deleted, so no documents or .rtf files are orphaned by
        ' removing a folder.
        If DocTreeView.SelectedNode.Nodes.Count > 0 Then
            ShowToolTip(Me.DocTreeView, "Cannot Delete " & DocTreeView.SelectedNode.Text, "because it contains documents or subfolders")
            Exit Sub
        End If

        If MessageBox.Show("Delete " & DocTreeView.SelectedNode.Text & "?", "Please Confirm", _
                              MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        DocTreeView.SelectedNode.Remove()
        DocsModified = True
    End Sub

    ''' <summary>
    ''' Shows the message as a balloon on the given control, with ToolTipTitle as its heading.
    ''' Active is switched off and on between two Show calls on the same tooltip.
    ''' </summary>
    Private Sub ShowToolTip(ByVal WindowControl As IWin32Window, ByVal ToolTipTitle As String, _
  ByVal ToolTipMessage As String)
        With ToolTip1

            .ToolTipTitle = ToolTipTitle
            .Active = False
            .Show(ToolTipMessage, WindowControl)
            .Active = True
            .Show(ToolTipMessage, WindowControl)
        End With

    End Sub

End Class
