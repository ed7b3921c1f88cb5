''' <summary>
''' Lets the user browse and edit a tree of favorite folders and pages stored through InternetDB.
''' Load reads the folder and page tables into fields and builds the tree from them. Each node's Tag
''' encodes its kind: a positive value is a folder ID, and any other value is a page whose favID is
''' its absolute value. tblPages also serves as the lookup for page URLs, and after deletes and
''' moves both tables are read again and the tree is rebuilt.
''' </summary>
Public Class frmOrganizeFavorits
    Dim tblFolders As DataTable
    Dim tblPages As DataTable

#Region "New Code"


    ''' <summary>
    ''' Loads the form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmOrganizeFavorits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' tblPages must be filled before any node is selected, because GetURL reads only this
        ' cached table and not the database.
        tblFolders = InternetDB.GetFavFolders
        tblPages = InternetDB.GetAllFavorites

        ' Folders are loaded before pages, and every rebuild in this form keeps that order.
        InternetDB.Procedurs.LoadFolders(treeFavorites, tblFolders)
        InternetDB.Procedurs.LoadPages(treeFavorites, tblPages)
    End Sub

    ''' <summary>
    ''' Shows the content of each node
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treeFavorites_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeFavorites.AfterSelect
        If Not e.Node Is Nothing Then
            ' A positive Tag is a folder, so Tag 7 is folder 7 and Tag -12 is the page with favID
            ' 12; a Tag of 0 falls into the page branch.
            If e.Node.Tag > 0 Then
                lblFolderName.Text = e.Node.Text
                lblStatus.Text = "Modified:"
                pnlLocalFolderssAndContactssAndContactss.Visible = True
                pnlPages.Visible = False

                ' SelectedImageIndex is set on the TreeView, so it changes the selected-image
                ' default for the whole tree rather than for this node alone.
                treeFavorites.SelectedImageIndex = 1
                If Not e.Node.Parent Is Nothing Then
                    lblParentFolder.Text = e.Node.Parent.Text
                Else
                    ' A folder without a parent node sits at the top level, so the label names the
                    ' root instead.
                    lblParentFolder.Text = "Favorites Folder"
                End If
            Else
                pnlLocalFolderssAndContactssAndContactss.Visible = False
                pnlPages.Visible = True

                lblPageHeader.Text = e.Node.Text
                lblPageURL.Text = GetURL(Math.Abs(e.Node.Tag))

                ' The page icon depends on the candidate's language: index 0 for English and index
                ' 2 for any other language.
                If objGlobalCandidate.CAN_Language = Language.English Then
                    treeFavorites.SelectedImageIndex = 0
                Else
                    treeFavorites.SelectedImageIndex = 2
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gets the url for the selected node
    ''' </summary>
    ''' <param name="intID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetURL(ByVal intID As Integer) As String
        ' This is a linear scan that returns the first row whose favID matches.
        For Each myRow As DataRow In tblPages.Rows
            If myRow("favID") = intID Then
                Return myRow("favURL")
            End If
        Next
        ' An empty URL means no row matched, for example a page added since tblPages was last
        ' read.
        Return ""
    End Function

    ''' <summary>
    ''' Creates a new folder under Favorites
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCreateFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateFolder.Click
        Dim nodTemp As TreeNode

        nodTemp = treeFavorites.SelectedNode

        If Not nodTemp Is Nothing Then

            ' The new folder's parent is chosen from the selection: folder 4 selected gives parent
            ' 4, a top-level page gives root 0, and a page inside folder 4 gives 4.
            If CInt(nodTemp.Tag) > 0 Then
                intParentFolder = nodTemp.Tag
            ElseIf nodTemp.Parent Is Nothing Then
                intParentFolder = 0
            Else
                intParentFolder = nodTemp.Parent.Tag
            End If

            InternetDB.CreateNewFolder("New Folder", intParentFolder)
            ' Only the folder table is read again here, and the tree is rebuilt with the existing
            ' tblPages.
            tblFolders = InternetDB.GetFavFolders
            InternetDB.Procedurs.LoadFolders(treeFavorites, tblFolders)
            InternetDB.Procedurs.LoadPages(treeFavorites, tblPages)

            ' The folder from GetLastFolders is selected and put into label edit, so the name the
            ' user types is saved by AfterLabelEdit.
            Dim newNode As TreeNode = InternetDB.GetParentNode(InternetDB.GetLastFolders, treeFavorites)
            treeFavorites.SelectedNode = newNode
            newNode.BeginEdit()
        End If

    End Sub

    ''' <summary>
    ''' Renames the selected folder
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRename.Click
        If Not treeFavorites.SelectedNode Is Nothing Then
            ' Nothing is saved here; the new name is written in AfterLabelEdit when the edit ends.
            treeFavorites.SelectedNode.BeginEdit()
        End If
    End Sub

    ''' <summary>
    ''' Updates the folder/page with the new name
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub treeFavorites_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles treeFavorites.AfterLabelEdit
        Dim nodSelected As TreeNode
        Dim intNodeID As Integer
        Dim intNodeParentID As Integer
        Dim strNodeText As String
        Dim strURL As String

        nodSelected = e.Node
        intNodeID = nodSelected.Tag
        strNodeText = e.Label

        ' A cancelled or unchanged edit gives a Label of Nothing, so the current text is written
        ' back instead.
        If strNodeText = Nothing Then strNodeText = nodSelected.Text

        If nodSelected.Parent Is Nothing Then
            intNodeParentID = 0
        Else
            intNodeParentID = nodSelected.Parent.Tag
        End If


        ' Folders update by ID alone, but UpdateFavorite takes the whole record, so a page's URL
        ' is taken from the cached table and passed back unchanged.
        If nodSelected.Tag > 0 Then
            InternetDB.UpdateFolder(intNodeID, strNodeText, intNodeParentID)
        Else
            strURL = GetURL(Math.Abs(nodSelected.Tag))

            InternetDB.UpdateFavorite(Math.Abs(intNodeID), strNodeText, strURL, intNodeParentID)
        End If
    End Sub

    ''' <summary>
    ''' Deletes slected folder/page
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim nodTemp As TreeNode

        nodTemp = treeFavorites.SelectedNode

        If Not nodTemp Is Nothing Then
            ' A folder's subfolders and favorites are deleted before the folder row itself.
            If nodTemp.Tag > 0 Then
                InternetDB.DeleteSubFolders(nodTemp.Tag)
                InternetDB.DeleteSubFavorites(nodTemp.Tag)
                InternetDB.DeleteOneFolder(nodTemp.Tag)
            Else
                InternetDB.DeleteFavorite(Math.Abs(CInt(nodTemp.Tag)))
            End If
        End If

        ' The reload runs even when nothing is selected, so the click then only refreshes the
        ' tree.
        tblFolders = InternetDB.GetFavFolders
        tblPages = InternetDB.GetAllFavorites
        InternetDB.Procedurs.LoadFolders(treeFavorites, tblFolders)
        InternetDB.Procedurs.LoadPages(treeFavorites, tblPages)
    End Sub


    ''' <summary>
    ''' Moves the selected folder or page into the folder that the user picks in the move dialog.
    ''' </summary>
    Private Sub btnMoveToFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveToFolder.Click
        Dim nodTemp As TreeNode
        Dim frmNewIntrernetMoveTo As frmNewIntrernetMoveTo
        Dim intNodeID As Integer
        Dim strNodeText As String
        Dim strURL As String

        ' -1 is reset before the modal dialog opens, so after ShowDialog returns, any other value
        ' means a destination was picked.
        intParentFolder = -1

        nodTemp = treeFavorites.SelectedNode

        If Not nodTemp Is Nothing Then
            frmNewIntrernetMoveTo = New frmNewIntrernetMoveTo
            intNodeID = nodTemp.Tag
            strNodeText = nodTemp.Text

            frmNewIntrernetMoveTo.ShowDialog()

            If intParentFolder <> -1 Then
                ' The flag is cleared before every destination check.
                InternetDB.bolFlag = False
                ' The move is refused if the check fails or the target equals the node's own Tag,
                ' such as folder 5 into folder 5; message key 45 has @@@ replaced by the node
                ' name.
                If InternetDB.CheckMoveDistination(nodTemp.Tag, intParentFolder) Or nodTemp.Tag = intParentFolder Then
                    MessageBox.Show(objGlobalKeys.GetKey(45, AGCALanguage.Nothing).Replace("@@@", nodTemp.Text), "Internet Explorer", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                If nodTemp.Tag > 0 Then
                    InternetDB.UpdateFolder(intNodeID, strNodeText, intParentFolder)
                Else
                    strURL = GetURL(Math.Abs(nodTemp.Tag))
                    ' As with a rename, the page keeps its name and URL and only its parent folder
                    ' changes.
                    InternetDB.UpdateFavorite(Math.Abs(intNodeID), strNodeText, strURL, intParentFolder)
                End If
                tblFolders = InternetDB.GetFavFolders
                tblPages = InternetDB.GetAllFavorites
                InternetDB.Procedurs.LoadFolders(treeFavorites, tblFolders)
                InternetDB.Procedurs.LoadPages(treeFavorites, tblPages)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Closes the form without changes
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Every action has already been written through InternetDB, so closing only dismisses the
        ' form.
        Me.Close()
    End Sub

#End Region
End Class
