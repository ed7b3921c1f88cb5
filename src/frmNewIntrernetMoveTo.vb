''' <summary>
''' Shows the favorite folders in a tree so the user can choose a destination, with a "Favorites"
''' root node tagged 0 inserted at the top and each node's Tag holding a folder ID. OK copies the
''' selected node's Tag into intParentFolder and closes; Cancel closes without setting it. Creating
''' a folder stores "New Folder" under the selected node, reloads the tree, re-adds the root and
''' opens a label edit on the node found via GetLastFolders. When that edit ends, the name and
''' parent are saved and label editing is switched off again.
''' </summary>
Public Class frmNewIntrernetMoveTo

    Private Sub frmNewIntrernetMoveTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'LOADFOLDERS
        Dim tableFolders As DataTable = GetFavFolders()
        Procedurs.LoadFolders(treeFolders, tableFolders)

        'ADD ROOT NODE
        Dim root As New TreeNode
        root.Text = "Favorites"
        ' Tag 0 marks the root, so AfterSelect gives it image 0 and choosing it returns 0 as the
        ' parent.
        root.Tag = 0
        root.ImageIndex = 0
        treeFolders.Nodes.Insert(0, root)
        treeFolders.SelectedNode = treeFolders.Nodes(0)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If treeFolders.SelectedNode Is Nothing = False Then
            intParentFolder = treeFolders.SelectedNode.Tag
            Me.Close()
        End If
    End Sub

    Private Sub treeFolders_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles treeFolders.AfterLabelEdit
        Dim targeNode As TreeNode = e.Node

        Dim folderID As Integer = targeNode.Tag
        Dim folderName As String = e.Label
        ' e.Label is Nothing when the edit is cancelled or left unchanged, so the current text is
        ' kept.
        If folderName = Nothing Then folderName = targeNode.Text
        Dim parentFodlderID As Integer = 0
        ' A node with no Parent node keeps parent ID 0, matching the root's tag.
        If targeNode.Parent IsNot Nothing Then parentFodlderID = targeNode.Parent.Tag
        UpdateFolder(folderID, folderName, parentFodlderID)
        ' Only btnCreateFolder turns LabelEdit on, so renaming is limited to newly created
        ' folders.
        treeFolders.LabelEdit = False
    End Sub

    Private Sub btnCreateFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateFolder.Click
        intParentFolder = treeFolders.SelectedNode.Tag

        CreateNewFolder("New Folder", intParentFolder)

        Dim tableFolders As DataTable = GetFavFolders()
        ' The tree is loaded again from GetFavFolders, so the root node is inserted again below,
        ' as in Load.
        Procedurs.LoadFolders(treeFolders, tableFolders)
        Dim root As New TreeNode
        root.Text = "Favorites"
        root.Tag = 0
        root.ImageIndex = 0
        treeFolders.Nodes.Insert(0, root)

        treeFolders.ExpandAll()

        Dim newFoldernode As TreeNode = GetParentNode(GetLastFolders, treeFolders)
        treeFolders.SelectedNode = newFoldernode
        treeFolders.LabelEdit = True
        newFoldernode.BeginEdit()

    End Sub

    Private Sub treeFolders_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeFolders.AfterSelect
        If Not e.Node Is Nothing Then
            ' Image 0 is used for the root and image 3 for every other folder.
            If e.Node.Tag = 0 Then
                treeFolders.SelectedImageIndex = 0
            Else
                treeFolders.SelectedImageIndex = 3
            End If
        End If
    End Sub
End Class
