''' <summary>
''' A dialog that saves a favorite into a chosen folder. On load it fills the name from the shared
''' strFavoriteName and builds the folder tree from InternetDB under an added root node tagged 0.
''' Each selection in the tree copies the node's Tag into intParentFolder, which OK passes with
''' strFavoriteURL to AddFavorite. The form's height switches between 136 and 320 to hide or show
''' the tree.
''' </summary>
Public Class frmAddFavorite

    Private Sub frmAddFavorite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' 136 is the collapsed height, and btnCreateIn_Click compares against this exact value to
        ' decide which way to toggle.
        Me.Height = 136
        txtName.Text = strFavoriteName
        Dim dtFolders As DataTable = InternetDB.GetFavFolders()
        InternetDB.Procedurs.LoadFolders(treeFolders, dtFolders)
        Dim tn As New TreeNode
        tn.Text = "Favorites"
        tn.Tag = 0
        tn.ImageIndex = 0
        treeFolders.Nodes.Insert(0, tn)
        ' Selecting the root raises AfterSelect, which sets intParentFolder to 0, so OK with no
        ' other choice saves at the top level.
        treeFolders.SelectedNode = treeFolders.Nodes(0)
        txtName.Focus()

    End Sub

    Private Sub chkOffline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOffline.CheckedChanged
        If chkOffline.Checked = True Then
            btnCustomize.Enabled = True
        Else
            btnCustomize.Enabled = False
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        strFavoriteName = txtName.Text.Trim
        InternetDB.AddFavorite(strFavoriteName, strFavoriteURL, intParentFolder)
        ' The shared name and URL are cleared after saving so they do not carry into the next use.
        strFavoriteName = Nothing
        strFavoriteURL = Nothing
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnCreateIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateIn.Click
        If Me.Height = 136 Then
            Me.Height = 320
            btnCreateIn.Text = btnCreateIn.Text.Replace(">>", "<<")
        Else
            Me.Height = 136
            btnCreateIn.Text = btnCreateIn.Text.Replace("<<", ">>")
        End If
        treeFolders.Focus()
    End Sub

    Private Sub btnNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewFolder.Click
        ' The parent is taken from the selection before the folder dialog opens.
        intParentFolder = CInt(treeFolders.SelectedNode.Tag)
        Dim frm As New frmCreateNewFolder
        frm.ShowDialog()
        Dim dt As DataTable = InternetDB.GetFavFolders()
        ' The tree is reloaded so the new folder shows, and reselecting the root resets
        ' intParentFolder to 0.
        InternetDB.Procedurs.LoadFolders(treeFolders, dt)
        Dim tn As New TreeNode
        tn.Text = "Favorites"
        tn.Tag = 0
        tn.ImageIndex = 0
        treeFolders.Nodes.Insert(0, tn)
        treeFolders.SelectedNode = treeFolders.Nodes(0)
    End Sub

    Private Sub treeFolders_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeFolders.AfterSelect
        intParentFolder = CInt(e.Node.Tag)
        If e.Node.Tag = 0 Then
            treeFolders.SelectedImageIndex = 0
        Else
            treeFolders.SelectedImageIndex = 3
        End If
    End Sub
End Class
