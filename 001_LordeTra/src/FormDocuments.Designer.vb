<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDocuments
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Internal Documents")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Other Documents")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employee Documents", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDocuments))
        Me.PanelDocs = New System.Windows.Forms.Panel()
        Me.DocTreeView = New System.Windows.Forms.TreeView()
        Me.ContextMenuDocs = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ViewaDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyaDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameaDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteaDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.FolderMenuDropDown = New System.Windows.Forms.ToolStripSplitButton()
        Me.NewDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewFolderMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameThisFolderMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteThisFolderMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocMenuDropDown = New System.Windows.Forms.ToolStripSplitButton()
        Me.ViewThisDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyThisDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameThisDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteThisDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuFolders = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddaDocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddaFolderMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameaFolderMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteaFolderMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelDocs.SuspendLayout()
        Me.ContextMenuDocs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuFolders.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelDocs
        '
        Me.PanelDocs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDocs.Controls.Add(Me.DocTreeView)
        Me.PanelDocs.Controls.Add(Me.Panel1)
        Me.PanelDocs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDocs.Location = New System.Drawing.Point(0, 0)
        Me.PanelDocs.Name = "PanelDocs"
        Me.PanelDocs.Size = New System.Drawing.Size(444, 296)
        Me.PanelDocs.TabIndex = 88
        '
        'DocTreeView
        '
        Me.DocTreeView.AllowDrop = True
        Me.DocTreeView.BackColor = System.Drawing.Color.White
        Me.DocTreeView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DocTreeView.ContextMenuStrip = Me.ContextMenuDocs
        Me.DocTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocTreeView.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocTreeView.ForeColor = System.Drawing.Color.Black
        Me.DocTreeView.ImageKey = "Folder"
        Me.DocTreeView.ImageList = Me.ImageList1
        Me.DocTreeView.LineColor = System.Drawing.Color.CornflowerBlue
        Me.DocTreeView.Location = New System.Drawing.Point(46, 0)
        Me.DocTreeView.Name = "DocTreeView"
        TreeNode1.ForeColor = System.Drawing.Color.CornflowerBlue
        TreeNode1.Name = "InternalDocuments"
        TreeNode1.Text = "Internal Documents"
        TreeNode2.BackColor = System.Drawing.Color.White
        TreeNode2.ForeColor = System.Drawing.Color.Black
        TreeNode2.ImageKey = "Folder"
        TreeNode2.Name = "ExternalDocuments"
        TreeNode2.SelectedImageKey = "SelectedFolder"
        TreeNode2.Text = "Other Documents"
        TreeNode3.ImageKey = "Folder"
        TreeNode3.Name = "Node0"
        TreeNode3.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode3.SelectedImageKey = "SelectedFolder"
        TreeNode3.Text = "Employee Documents"
        Me.DocTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode3})
        Me.DocTreeView.SelectedImageKey = "SelectedFolder"
        Me.DocTreeView.Size = New System.Drawing.Size(396, 294)
        Me.DocTreeView.TabIndex = 4
        '
        'ContextMenuDocs
        '
        Me.ContextMenuDocs.BackColor = System.Drawing.Color.Snow
        Me.ContextMenuDocs.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewaDocumentMenu, Me.ModifyaDocumentMenu, Me.RenameaDocumentMenu, Me.DeleteaDocumentMenu})
        Me.ContextMenuDocs.Name = "ContextMenuDocs"
        Me.ContextMenuDocs.Size = New System.Drawing.Size(176, 92)
        '
        'ViewaDocumentMenu
        '
        Me.ViewaDocumentMenu.ForeColor = System.Drawing.Color.Black
        Me.ViewaDocumentMenu.Name = "ViewaDocumentMenu"
        Me.ViewaDocumentMenu.Size = New System.Drawing.Size(175, 22)
        Me.ViewaDocumentMenu.Text = "Open Document"
        '
        'ModifyaDocumentMenu
        '
        Me.ModifyaDocumentMenu.ForeColor = System.Drawing.Color.Black
        Me.ModifyaDocumentMenu.Name = "ModifyaDocumentMenu"
        Me.ModifyaDocumentMenu.Size = New System.Drawing.Size(175, 22)
        Me.ModifyaDocumentMenu.Text = "Modify Document"
        '
        'RenameaDocumentMenu
        '
        Me.RenameaDocumentMenu.ForeColor = System.Drawing.Color.Black
        Me.RenameaDocumentMenu.Name = "RenameaDocumentMenu"
        Me.RenameaDocumentMenu.Size = New System.Drawing.Size(175, 22)
        Me.RenameaDocumentMenu.Text = "Rename Document"
        '
        'DeleteaDocumentMenu
        '
        Me.DeleteaDocumentMenu.ForeColor = System.Drawing.Color.Black
        Me.DeleteaDocumentMenu.Name = "DeleteaDocumentMenu"
        Me.DeleteaDocumentMenu.Size = New System.Drawing.Size(175, 22)
        Me.DeleteaDocumentMenu.Text = "Delete Document"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Folder")
        Me.ImageList1.Images.SetKeyName(1, "SelectedFolder")
        Me.ImageList1.Images.SetKeyName(2, "SelectedDocument")
        Me.ImageList1.Images.SetKeyName(3, "Document")
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(46, 294)
        Me.Panel1.TabIndex = 3
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FolderMenuDropDown, Me.DocMenuDropDown, Me.btnClose})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.ShowItemToolTips = False
        Me.ToolStrip1.Size = New System.Drawing.Size(38, 77)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'FolderMenuDropDown
        '
        Me.FolderMenuDropDown.BackColor = System.Drawing.Color.SeaShell
        Me.FolderMenuDropDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FolderMenuDropDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FolderMenuDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewDocumentMenu, Me.NewFolderMenu, Me.RenameThisFolderMenu, Me.DeleteThisFolderMenu})
        Me.FolderMenuDropDown.ForeColor = System.Drawing.Color.Black
        Me.FolderMenuDropDown.Image = CType(resources.GetObject("FolderMenuDropDown.Image"), System.Drawing.Image)
        Me.FolderMenuDropDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FolderMenuDropDown.Name = "FolderMenuDropDown"
        Me.FolderMenuDropDown.Size = New System.Drawing.Size(36, 20)
        Me.FolderMenuDropDown.Text = "ToolStripSplitButton1"
        '
        'NewDocumentMenu
        '
        Me.NewDocumentMenu.BackColor = System.Drawing.Color.Transparent
        Me.NewDocumentMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NewDocumentMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NewDocumentMenu.ForeColor = System.Drawing.Color.Black
        Me.NewDocumentMenu.Name = "NewDocumentMenu"
        Me.NewDocumentMenu.Size = New System.Drawing.Size(157, 22)
        Me.NewDocumentMenu.Text = "New Document"
        '
        'NewFolderMenu
        '
        Me.NewFolderMenu.BackColor = System.Drawing.Color.Transparent
        Me.NewFolderMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NewFolderMenu.ForeColor = System.Drawing.Color.Black
        Me.NewFolderMenu.Name = "NewFolderMenu"
        Me.NewFolderMenu.Size = New System.Drawing.Size(157, 22)
        Me.NewFolderMenu.Text = "New Folder"
        '
        'RenameThisFolderMenu
        '
        Me.RenameThisFolderMenu.BackColor = System.Drawing.Color.Transparent
        Me.RenameThisFolderMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RenameThisFolderMenu.ForeColor = System.Drawing.Color.Black
        Me.RenameThisFolderMenu.Name = "RenameThisFolderMenu"
        Me.RenameThisFolderMenu.Size = New System.Drawing.Size(157, 22)
        Me.RenameThisFolderMenu.Text = "Rename Folder"
        '
        'DeleteThisFolderMenu
        '
        Me.DeleteThisFolderMenu.BackColor = System.Drawing.Color.LightGray
        Me.DeleteThisFolderMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteThisFolderMenu.ForeColor = System.Drawing.Color.Black
        Me.DeleteThisFolderMenu.Name = "DeleteThisFolderMenu"
        Me.DeleteThisFolderMenu.Size = New System.Drawing.Size(157, 22)
        Me.DeleteThisFolderMenu.Text = "Delete Folder"
        '
        'DocMenuDropDown
        '
        Me.DocMenuDropDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DocMenuDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewThisDocumentMenu, Me.ModifyThisDocumentMenu, Me.RenameThisDocumentMenu, Me.DeleteThisDocumentMenu})
        Me.DocMenuDropDown.Image = CType(resources.GetObject("DocMenuDropDown.Image"), System.Drawing.Image)
        Me.DocMenuDropDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DocMenuDropDown.Name = "DocMenuDropDown"
        Me.DocMenuDropDown.Size = New System.Drawing.Size(36, 20)
        Me.DocMenuDropDown.Text = "ToolStripSplitButton1"
        '
        'ViewThisDocumentMenu
        '
        Me.ViewThisDocumentMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ViewThisDocumentMenu.Name = "ViewThisDocumentMenu"
        Me.ViewThisDocumentMenu.Size = New System.Drawing.Size(175, 22)
        Me.ViewThisDocumentMenu.Text = "View Document"
        Me.ViewThisDocumentMenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ModifyThisDocumentMenu
        '
        Me.ModifyThisDocumentMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ModifyThisDocumentMenu.Name = "ModifyThisDocumentMenu"
        Me.ModifyThisDocumentMenu.Size = New System.Drawing.Size(175, 22)
        Me.ModifyThisDocumentMenu.Text = "Modify Document"
        Me.ModifyThisDocumentMenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModifyThisDocumentMenu.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'RenameThisDocumentMenu
        '
        Me.RenameThisDocumentMenu.Name = "RenameThisDocumentMenu"
        Me.RenameThisDocumentMenu.Size = New System.Drawing.Size(175, 22)
        Me.RenameThisDocumentMenu.Text = "Rename Document"
        '
        'DeleteThisDocumentMenu
        '
        Me.DeleteThisDocumentMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeleteThisDocumentMenu.Name = "DeleteThisDocumentMenu"
        Me.DeleteThisDocumentMenu.Size = New System.Drawing.Size(175, 22)
        Me.DeleteThisDocumentMenu.Text = "Delete Document"
        Me.DeleteThisDocumentMenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteThisDocumentMenu.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        '
        'btnClose
        '
        Me.btnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(36, 17)
        Me.btnClose.Text = "Close"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ContextMenuFolders
        '
        Me.ContextMenuFolders.BackColor = System.Drawing.Color.Ivory
        Me.ContextMenuFolders.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContextMenuFolders.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddaDocumentMenu, Me.AddaFolderMenu, Me.RenameaFolderMenu, Me.DeleteaFolderMenu})
        Me.ContextMenuFolders.Name = "ContextMenuDocs"
        Me.ContextMenuFolders.Size = New System.Drawing.Size(158, 92)
        '
        'AddaDocumentMenu
        '
        Me.AddaDocumentMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AddaDocumentMenu.ForeColor = System.Drawing.Color.Black
        Me.AddaDocumentMenu.Name = "AddaDocumentMenu"
        Me.AddaDocumentMenu.Size = New System.Drawing.Size(157, 22)
        Me.AddaDocumentMenu.Text = "New Document"
        Me.AddaDocumentMenu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddaFolderMenu
        '
        Me.AddaFolderMenu.ForeColor = System.Drawing.Color.Black
        Me.AddaFolderMenu.Name = "AddaFolderMenu"
        Me.AddaFolderMenu.Size = New System.Drawing.Size(157, 22)
        Me.AddaFolderMenu.Text = "New Folder"
        '
        'RenameaFolderMenu
        '
        Me.RenameaFolderMenu.ForeColor = System.Drawing.Color.Black
        Me.RenameaFolderMenu.Name = "RenameaFolderMenu"
        Me.RenameaFolderMenu.Size = New System.Drawing.Size(157, 22)
        Me.RenameaFolderMenu.Text = "Rename Folder"
        '
        'DeleteaFolderMenu
        '
        Me.DeleteaFolderMenu.ForeColor = System.Drawing.Color.Black
        Me.DeleteaFolderMenu.Name = "DeleteaFolderMenu"
        Me.DeleteaFolderMenu.Size = New System.Drawing.Size(157, 22)
        Me.DeleteaFolderMenu.Text = "Delete Folder"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'FormDocuments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(444, 296)
        Me.Controls.Add(Me.PanelDocs)
        Me.Name = "FormDocuments"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FormDocuments"
        Me.PanelDocs.ResumeLayout(False)
        Me.ContextMenuDocs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuFolders.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelDocs As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents FolderMenuDropDown As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents RenameThisFolderMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteThisFolderMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewFolderMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocMenuDropDown As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DeleteThisDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameThisDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyThisDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewThisDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ContextMenuDocs As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ViewaDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyaDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteaDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameaDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DocTreeView As System.Windows.Forms.TreeView
    Friend WithEvents ContextMenuFolders As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteaFolderMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddaFolderMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameaFolderMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddaDocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
