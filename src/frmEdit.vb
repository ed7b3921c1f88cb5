''' <summary>
''' A folder-picker dialog that either moves the current message (when the caption is "Move") or
''' copies it into the folder chosen in its tree, and can also create subfolders. On load,
''' LoadFolders builds the tree from the folder table, storing each fld_ID in the node Tag. btnOK
''' and btnNewFolder read that Tag to address the database, then refresh the main form.
''' getParentNode and getChiledNode map a folder ID back to its node.
''' </summary>
Public Class frmEdit

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The caption selects the mode. Any caption other than "Move" copies the message instead.
        If Me.Text = "Move" Then
            OutlookDB.MoveMsg(intMsgId, CInt(treeFolders.SelectedNode.Tag))
            ' This refresh uses the intMessageFolder visible outside this method, not the selected
            ' target folder.
            frmOutlookExpress.FillMessages(intMessageFolder, 0)
        Else
            Dim dt As DataTable
            ' Only the first row is read, so intMsgId must match an existing message.
            dt = OutlookDB.GetOneMessage(intMsgId)
            Dim strTo As String
            Dim strAttachment As String
            Dim intMessageFolder As Integer
            ' Prefixing "" turns a DBNull column into an empty string rather than raising an
            ' error.
            strTo = "" & dt.Rows(0)("msgTo")
            strAttachment = "" & dt.Rows(0)("msgAttachment")
            intMessageFolder = CInt(treeFolders.SelectedNode.Tag)
            Dim strBodyText As String = "" & dt.Rows(0)("msgBody")
            Dim strsub As String = "" & dt.Rows(0)("msgSubject")
            OutlookDB.CopyMsg(strTo, strAttachment, intMessageFolder, strBodyText, strsub)
        End If
        Me.Close()
    End Sub

    Private Sub btnNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewFolder.Click
        Dim frmNewFolder As New frmNewOutlookFolder
        ' bolflag is False only when the first root node is the parent.
        If treeFolders.SelectedNode Is treeFolders.Nodes(0) Then
            frmNewFolder.bolflag = False
        Else
            frmNewFolder.bolflag = True
        End If
        frmNewFolder.ShowDialog()
        Dim strName As String = frmNewFolder.strFolderName
        ' An empty name means the dialog was cancelled or left blank, so nothing is created.
        If strName <> "" Then
            Dim myTempNode As New TreeNode()
            myTempNode = treeFolders.SelectedNode
            myTempNode.Nodes.Add(strName)
            myTempNode.ImageIndex = 1

            myTempNode.Expand()

            Dim intParentID As Integer = CInt(treeFolders.SelectedNode.Tag)
            ' The parent's fld_ID from Tag becomes the new folder's parent. The node added above
            ' has no Tag until the reload.
            OutlookDB.InsertOutlookFolder(strName, treeFolders.SelectedNode.Tag)
            ' Reload so the new node carries its fld_ID in Tag, then reselect the parent.
            LoadFolders()
            treeFolders.SelectedNode = getParentNode(intParentID, treeFolders)
            treeFolders.SelectedNode.Expand()

            frmOutlookExpress.LoadFolders()
            frmOutlookExpress.treeFolders.SelectedNode = treeFolders.SelectedNode
            frmOutlookExpress.FillMessages(intNodeID, 0)
        End If
        Me.Focus()
    End Sub

    Private Sub treeFolders_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeFolders.AfterSelect
        ' Disabling OK on the first root stops a message from being moved or copied into it.
        If treeFolders.SelectedNode Is treeFolders.Nodes(0) Then
            btnOK.Enabled = False
        Else
            btnOK.Enabled = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadFolders()
    End Sub

    Private Sub LoadFolders()
        treeFolders.Nodes.Clear()
        Dim folder_dt As DataTable
        folder_dt = OutlookDB.GetOutFolders

        For n As Integer = 0 To folder_dt.Rows.Count - 1
            ' Rows whose fld_Parent is 0 become root nodes. Any other row is attached under the
            ' node whose Tag equals its fld_Parent. That parent row must come earlier in the
            ' table, or getParentNode returns Nothing.
            If folder_dt.Rows(n)("fld_Parent") = 0 Then
                Dim myNode As New TreeNode()
                myNode = treeFolders.Nodes.Add(folder_dt.Rows(n)("fld_Name"))
                myNode.Tag = folder_dt.Rows(n)("fld_ID")
                myNode.ImageIndex = folder_dt.Rows(n)("fld_img")
                myNode.SelectedImageIndex = folder_dt.Rows(n)("fld_img")
            Else
                Dim myNodeParent As New TreeNode()
                myNodeParent = getParentNode(folder_dt.Rows(n)("fld_Parent"), Me.treeFolders)
                Dim myTempNode As New TreeNode()
                myTempNode = myNodeParent.Nodes.Add(CStr(folder_dt.Rows(n)("fld_Name")))
                myTempNode.Tag = folder_dt.Rows(n)("fld_ID")
                myTempNode.ImageIndex = folder_dt.Rows(n)("fld_img")
                myTempNode.SelectedImageIndex = folder_dt.Rows(n)("fld_img")
            End If
        Next
        If Not treeFolders.Nodes Is Nothing Then
            treeFolders.Nodes(0).Expand()
        End If

    End Sub
    Public Function getParentNode(ByVal intID As Integer, ByVal Tree As TreeView) As TreeNode
        Dim reNode As TreeNode = Nothing
        For Each Nodes As TreeNode In Tree.Nodes
            ' A root match ends the loop. A match found among its descendants does not, so later
            ' roots are still searched.
            If Nodes.GetNodeCount(True) > 0 Then
                If Nodes.Tag = intID Then
                    reNode = Nodes
                    Exit For
                End If
                ' getChiledNode writes any match into reNode by reference.
                getChiledNode(Nodes, intID, reNode)
            Else
                If Nodes.Tag = intID Then
                    reNode = Nodes
                    Exit For
                End If
            End If
        Next
        Return reNode
    End Function
    ''' <summary>
    ''' Recursive depth-first walk over every descendant. It never stops early, so when Tags repeat,
    ''' the last matching node in traversal order is returned.
    ''' </summary>
    Private Sub getChiledNode(ByVal Nodes As TreeNode, ByVal intID As Integer, ByRef reNode As TreeNode)
        For Each Node As TreeNode In Nodes.Nodes
            If Node.GetNodeCount(True) > 0 Then
                ' Tag is Object, so this comparison is late-bound.
                If Node.Tag = intID Then
                    reNode = Node
                End If
                getChiledNode(Node, intID, reNode)
            Else
                If Node.Tag = intID Then
                    reNode = Node
                End If
            End If
        Next
    End Sub
End Class
