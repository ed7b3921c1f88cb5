' Event handlers for an address book form, linking a contact list to a folder tree and storing
' changes through OutlookDB. Tree node Tags hold a positive folder id or a negated group id, and
' list item Tags use the same sign rule, so each handler branches on the sign. A drag from the
' list carries a semicolon-separated string of ids, which the tree's drop handler parses into
' folder and group moves. The tree is then rebuilt with LoadFolders and LoadGroups. Shared fields
' such as conActiveControl, intCurrentFolder, intCurrentGroupe and bolActiveSelect carry state
' between the handlers.
#Region " Imports "

Imports System.Data.OleDb

#End Region

Partial Public Class frmAddressBook
    Inherits System.Windows.Forms.Form

#Region " Variable Declarations "

#End Region

#Region " Addressbook Event "

    Private Sub lstViewContacts_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lstViewContacts.ColumnClick

        ' The column index is stored before either branch, so it is set whether the click opens
        ' the menu or sorts.
        intCurrentColumnClicked = e.Column

        ' Columns 2 and 3 show the conMnuUserInfo context menu at the cursor instead of being
        ' sorted.
        If e.Column = 2 Or e.Column = 3 Then
            conMnuUserInfo.Show(MousePosition)
        Else
            ListViewComparer.ColSorter(lstViewContacts.Columns.Item(e.Column), e.Column, lstViewContacts, SortOrder.None)
        End If

    End Sub

    Private Sub lstViewContacts_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViewContacts.DoubleClick

        ' A negative Tag marks a group, which opens the group dialog with its name pre-selected;
        ' any other item goes through properties().
        If lstViewContacts.SelectedItems.Item(0).Tag < 0 Then
            FrmPropertiesGroup.txtGroupName.Text = lstViewContacts.SelectedItems.Item(0).Text
            FrmPropertiesGroup.txtGroupName.SelectAll()
            FrmPropertiesGroup.ShowDialog()
        Else
            properties()
        End If

    End Sub

    Private Sub lstViewContacts_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstViewContacts.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub lstViewContacts_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViewContacts.GotFocus

        ' properties() checks conActiveControl to choose between editing a contact and opening
        ' folder properties.
        conActiveControl = lstViewContacts

        If lstViewContacts.Items.Count = 0 Then Return

    End Sub

    Private Sub lstViewContacts_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstViewContacts.MouseDown

        Dim ptStartingMouseDrag As Point
        Dim strDrag As String
        Dim SelectedLstViewItem As ListViewItem
        Dim i As Integer

        ' A left single click with a selection starts the drag. Contacts add the id in
        ' SubItems(4), and other items add their Tag. For example, contacts 7 and 12 plus a group
        ' tagged -3 give "7;12;-3;".
        If lstViewContacts.SelectedItems.Count > 0 Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ptStartingMouseDrag = New Point
                ptStartingMouseDrag.X = e.X
                ptStartingMouseDrag.Y = e.Y
            ElseIf e.Clicks = 1 Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    strDrag = ""
                    For Each SelectedLstViewItem In lstViewContacts.SelectedItems
                        If SelectedLstViewItem.Tag > 0 Then
                            strDrag += SelectedLstViewItem.SubItems(4).Text + ";"
                        Else
                            strDrag &= SelectedLstViewItem.Tag & ";"
                        End If
                    Next
                    lstViewContacts.DoDragDrop(strDrag, DragDropEffects.Move)
                End If
            End If

        End If

    End Sub

    Private Sub lstViewContacts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViewContacts.SelectedIndexChanged

        ' The Delete and Properties buttons are enabled only while at least one item is selected.
        If lstViewContacts.SelectedItems.Count = 0 Then
            btnDelete.Enabled = False
            btnProperties.Enabled = False
        Else
            btnDelete.Enabled = True
            btnProperties.Enabled = True
        End If

    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim strFormat As String
        Dim i As Integer

        ' Both sides are lowered, so the match is case-insensitive and on prefix only. "jo"
        ' becomes "jo*". Like treats ? and # typed in the box as pattern characters; a [ is
        ' matched as itself ("[[]"), since alone it makes the pattern invalid.
        strFormat = txtSearch.Text.ToLower.Replace("[", "[[]") & "*"
        ' MultiSelect is switched off only while the matching item is selected, and switched back
        ' on afterwards.
        lstViewContacts.MultiSelect = False
        ' Exit For stops at the first item, in list order, whose text matches. Later matches are
        ' never selected.
        For i = 0 To lstViewContacts.Items.Count - 1
            If lstViewContacts.Items.Item(i).Text.ToLower Like strFormat Then
                lstViewContacts.Items.Item(i).Selected = True
                Exit For
            End If
        Next
        lstViewContacts.MultiSelect = True

    End Sub

    Private Sub btnProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProperties.Click
        properties()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        mnuItemDelete_Click(sender, e)
    End Sub

    Private Sub btnFindPeople_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFindPeople.Click
        FindPeopleToolStripMenuItem_Click(sender, e)
    End Sub

#End Region

#Region " Folder Event "

    Private Sub treeFolders_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeFolders.AfterSelect

        ' A positive Tag is a folder: it becomes the current folder, clears the group and is
        ' remembered in SelectedNode. Any other Tag sets the group to the absolute id and keeps
        ' the previous folder.
        If CInt(e.Node.Tag) > 0 Then
            intCurrentFolder = e.Node.Tag
            intCurrentGroupe = 0
            SelectedNode = e.Node
        Else
            intCurrentGroupe = Math.Abs(CInt(e.Node.Tag))
        End If

        ' The list is refilled unless DragOver has just cleared bolActiveSelect. Resetting the
        ' flag to True afterwards means only that one selection is skipped.
        If bolActiveSelect Then fillAddresses(lstViewContacts)
        bolActiveSelect = True

    End Sub

    Private Sub treeFolders_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles treeFolders.DoubleClick

        Dim oleNode As TreeNode
        Dim ptClick As New Point(Control.MousePosition.X, Control.MousePosition.Y)

        ' MousePosition is in screen coordinates, so it is converted to tree coordinates before
        ' hit-testing. GetNodeAt returns Nothing over empty space, and that Nothing is passed to
        ' FolderProperties.
        ptClick = treeFolders.PointToClient(ptClick)
        oleNode = treeFolders.GetNodeAt(ptClick)

        FolderProperties(oleNode)

    End Sub

    Private Sub treeFolders_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treeFolders.DragDrop

        Dim strData As String = ""
        Dim oleNode As TreeNode
        Dim ptClick As Point
        Dim strParam() As String
        Dim strDetail As String
        Dim strValue As String

        If e.Data.GetDataPresent(DataFormats.StringFormat) Then strData = e.Data.GetData(DataFormats.Text).ToString()
        If Not (strData = "") Then
            ptClick = New Point(e.X, e.Y)
            ptClick = treeFolders.PointToClient(ptClick)
            oleNode = treeFolders.GetNodeAt(ptClick)
            If Not oleNode Is Nothing Then
                ' This removes the trailing ";" that MouseDown appends, so "7;12;-3;" splits into
                ' "7", "12" and "-3".
                strData = Strings.Left(strData, Len(strData) - 1)
                strParam = strData.Split(";")
                ' Dropping on folder 5: contact 7 gets ChangeContactFolder(7, 5) and
                ' ChangeGroup("7", 0), which takes it out of its group. Group -3 gets
                ' ChangeGroupFolder(3, 5).
                If oleNode.Tag > 0 Then
                    For Each strDetail In strParam
                        If CType(strDetail, Integer) > 0 Then
                            OutlookDB.ChangeContactFolder(Math.Abs(CInt(strDetail)), oleNode.Tag)
                            OutlookDB.ChangeGroup(strDetail, 0)
                        Else
                            OutlookDB.ChangeGroupFolder(Math.Abs(CInt(strDetail)), oleNode.Tag)
                        End If
                    Next
                Else
                    ' Dropping on a group tagged -4: each contact joins group 4 and moves to the
                    ' folder of the group's parent node. Group entries in the data are ignored.
                    For Each strValue In strParam
                        If CType(strValue, Integer) > 0 Then
                            OutlookDB.ChangeGroup(strValue, Math.Abs(oleNode.Tag))
                            OutlookDB.ChangeContactFolder(strValue, oleNode.Parent.Tag)
                        End If
                    Next
                End If
                lstViewContacts.Focus()
                ' The tree is rebuilt at once, but refilling the list waits for the Idle handler
                ' below.
                LoadFolders()
                AddHandler Application.Idle, AddressOf FillAfterDrop
            End If
        End If

    End Sub

    ''' <summary>
    ''' The drop arrives while the list is still handling the press that began the drag, which
    ''' breaks on a refilled list; so the list is refilled once the program is idle again.
    ''' </summary>
    Private Sub FillAfterDrop(ByVal sender As Object, ByVal e As EventArgs)
        ' The handler removes itself first, so each drop refills the list once.
        RemoveHandler Application.Idle, AddressOf FillAfterDrop
        fillAddresses(lstViewContacts)
    End Sub

    Private Sub treeFolders_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treeFolders.DragEnter

        ' Only string data offered as a Move is accepted. Focusing the tree makes its node
        ' selection visible while hovering.
        If e.Data.GetDataPresent(DataFormats.StringFormat) And e.AllowedEffect = DragDropEffects.Move Then
            treeFolders.Focus()
            e.Effect = DragDropEffects.Move
        End If

    End Sub

    Private Sub treeFolders_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treeFolders.DragOver

        Dim oleNode As TreeNode
        Dim ptClick As New Point(e.X, e.Y)

        ptClick = treeFolders.PointToClient(ptClick)
        ' The node under the cursor is selected and expanded as hover feedback. Over empty space,
        ' SelectedNode becomes Nothing.
        oleNode = treeFolders.GetNodeAt(ptClick)

        bolActiveSelect = False
        ' Setting SelectedNode fires AfterSelect when the node changes; with bolActiveSelect False
        ' it takes the node but leaves the list, which the drop refills.
        treeFolders.SelectedNode = oleNode
        bolActiveSelect = True
        If Not oleNode Is Nothing Then oleNode.Expand()

        If e.Data.GetDataPresent(DataFormats.StringFormat) And e.AllowedEffect = DragDropEffects.Move Then e.Effect = DragDropEffects.Move

    End Sub

    Private Sub treeFolders_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles treeFolders.GotFocus

        conActiveControl = treeFolders

    End Sub

#End Region

#Region " Functions and IsBoxVisiblechar() "

    Private Sub MenuSelectEvent(ByVal sender As Object, ByVal e As EventArgs)

        ' The status bar shows the text that OutlookDB.GetWordByText returns for the hovered
        ' item's caption.
        lblStatus.Text = OutlookDB.GetWordByText(CType(sender, ToolStripMenuItem).Text)

    End Sub 'MenuSelectEvent

    Private Sub CreateStatusMessage()

        Try
            Dim oItem As ToolStripMenuItem
            ' Only top-level items that have drop-downs get the hover handler and are searched
            ' further. Any exception ends the walk silently.
            For Each oItem In AddressBookMainMenu.Items
                If oItem.DropDownItems.Count > 0 Then
                    CreateSubMenuMessage(oItem)
                    AddHandler oItem.MouseHover, AddressOf MenuSelectEvent
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub CreateSubMenuMessage(ByVal oItem As ToolStripMenuItem)

        Try
            Dim oSubItem As Object
            For Each oSubItem In oItem.DropDownItems
                ' Separators and other non-menu entries are skipped. Every nested
                ' ToolStripMenuItem gets the handler, and items with children are also searched
                ' recursively.
                If TypeOf (oSubItem) Is ToolStripMenuItem Then
                    If oSubItem.DropDownItems.Count > 0 Then
                        CreateSubMenuMessage(CType(oSubItem, System.Windows.Forms.ToolStripMenuItem))
                        AddHandler CType(oSubItem, System.Windows.Forms.ToolStripMenuItem).MouseHover, AddressOf MenuSelectEvent
                    Else
                        AddHandler CType(oSubItem, System.Windows.Forms.ToolStripMenuItem).MouseHover, AddressOf MenuSelectEvent
                    End If
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub properties()

        Try

            Dim Node As TreeNode

            If conActiveControl Is lstViewContacts Then
                ' A contact is edited only when exactly one item is selected; with several
                ' selected, nothing happens. strEditCase, intContactID, intFolderID and intGroupID
                ' are set before the dialog opens, and after it closes the list and
                ' frmOutlookExpress's contacts are reloaded.
                If lstViewContacts.SelectedItems.Count = 1 Then
                    strEditCase = "Edit"
                    intContactID = CType(lstViewContacts.Items.Item(lstViewContacts.SelectedIndices(0)).SubItems(4).Text, Integer)
                    intFolderID = 0
                    intGroupID = 0
                    frmProperties.ShowDialog()
                    frmProperties.Dispose()
                    fillAddresses(lstViewContacts)
                    frmOutlookExpress.LoadContacts()
                    lstViewContacts.Focus()
                End If
            Else
                ' When the tree is active, the selected folder's properties open, unless no node
                ' is selected.
                Node = treeFolders.SelectedNode
                If Not Node Is Nothing Then FolderProperties(Node)
            End If

        Catch ex As Exception
        End Try

    End Sub

    Private Sub DeleteContact()

        Try

            Dim Item As ListViewItem
            Dim strID As String

            ' The "###" marker in the message text is replaced with a carriage return. Groups
            ' (negative Tag) are deleted by absolute id, and other items by the id in SubItems(4).
            If MessageBox.Show(objGlobalKeys.GetKey(38, AGCALanguage.Nothing).Replace("###", Chr(13)), "Outlook Express", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                For Each Item In lstViewContacts.SelectedItems
                    If Item.Tag < 0 Then
                        OutlookDB.deleteGroup(Math.Abs(Item.Tag))
                    Else
                        OutlookDB.DeleteData(Item.SubItems(4).Text)
                    End If
                Next
            End If

            ' The reload runs whether the user answered Yes or No. The current folder's node is
            ' looked up again because LoadFolders replaced every node, and reselecting it raises
            ' AfterSelect.
            LoadFolders()
            treeFolders.SelectedNode = getParentNode(intCurrentFolder)
            fillAddresses(lstViewContacts)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub DeleteFolder()

        Try
            ' Folder ids 1 and 2 are refused with a warning and are never deleted.
            If intCurrentFolder = 1 Or intCurrentFolder = 2 Then
                MessageBox.Show(objGlobalKeys.GetKey(43, AGCALanguage.Nothing), "Address Book", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' "@@@" in the prompt is replaced with the selected folder's name. The same id is
                ' then passed to both DeleteFolder and DeleteParentFolder.
                If MessageBox.Show(objGlobalKeys.GetKey(22, AGCALanguage.Nothing).Replace("@@@", treeFolders.SelectedNode.Text), "Outlook Express", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                    OutlookDB.DeleteFolder(intCurrentFolder)
                    OutlookDB.DeleteParentFolder(intCurrentFolder)
                    LoadFolders()
                    fillAddresses(lstViewContacts)
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DeleteGroup()

        Try
            ' intCurrentGroupe holds the positive group id set by treeFolders_AfterSelect.
            If MessageBox.Show(objGlobalKeys.GetKey(23, AGCALanguage.Nothing).Replace("###", Chr(13)), "Outlook Express", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                Dim Node As TreeNode = getParentNode(intCurrentGroupe * -1)
                OutlookDB.deleteGroup(intCurrentGroupe)
                LoadFolders()
                fillAddresses(lstViewContacts)
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LoadFolders()

        Try
            ' The tree is emptied and built again from getFolders. Rows with fld_parent_id 0
            ' become roots, and the rest are added under the node that getParentNode returns.
            treeFolders.Nodes.Clear()
            Dim Items As DataTable = OutlookDB.getFolders
            Dim i As Integer

            For i = 0 To Items.Rows.Count - 1
                If Items.Rows(i).Item("fld_parent_id") = 0 Then
                    Dim Node As New TreeNode
                    Node = treeFolders.Nodes.Add(Items.Rows(i).Item("fld_name"))
                    Node.Tag = Items.Rows(i).Item("fld_id")
                    Node.ImageIndex = 0
                    Node.SelectedImageIndex = 1
                Else
                    Dim Node As New TreeNode
                    Dim ChildNode As TreeNode
                    ' The parent's node must already be in the tree when its child row is read. If
                    ' it is not, the exception is swallowed, and the remaining folders and all
                    ' groups are left unloaded.
                    Node = getParentNode(Items.Rows(i).Item("fld_parent_id"))
                    ChildNode = Node.Nodes.Add(CStr(Items.Rows(i).Item("fld_name")))
                    ChildNode.Tag = Items.Rows(i).Item("fld_id")
                    ChildNode.ImageIndex = 0
                    ChildNode.SelectedImageIndex = 1
                End If
                ' The first root node's images are set to 3 for both normal and selected states,
                ' which sets it apart from the other folders (images 0 and 1).
                If i = 0 Then
                    treeFolders.Nodes.Item(0).ImageIndex = 3
                    treeFolders.Nodes.Item(0).SelectedImageIndex = 3
                End If
            Next

            LoadGroups()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LoadGroups()

        Try
            Dim Items As DataTable = OutlookDB.getGroups
            Dim i As Integer

            For i = 0 To Items.Rows.Count - 1
                Dim CurrentNode As New TreeNode
                ' Each group goes under its folder's node with a negated Tag, so grp_id 4 becomes
                ' -4. This is the sign that the rest of the form uses to tell groups from folders.
                Dim Node As TreeNode = getParentNode(Items.Rows(i).Item("grp_fld_id"))
                CurrentNode = Node.Nodes.Add(Items.Rows(i).Item("grp_name"))
                CurrentNode.Tag = CInt(Items.Rows(i).Item("grp_id")) * -1
                CurrentNode.ImageIndex = 2
                CurrentNode.SelectedImageIndex = 2
            Next

            ' The whole tree is expanded only when the control can show at least one node.
            If treeFolders.VisibleCount > 0 Then
                treeFolders.ExpandAll()
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Searches depth-first through every descendant of Nodes, setting reNode to each node whose
    ''' Tag equals intID. A later or deeper match overwrites an earlier one, and reNode keeps its
    ''' incoming value if nothing matches.
    ''' </summary>
    Private Sub getChiledNode(ByVal Nodes As TreeNode, ByVal intID As Integer, ByRef reNode As TreeNode)

        Try
            Dim subNode As TreeNode
            For Each subNode In Nodes.Nodes
                If subNode.GetNodeCount(1) > 0 Then
                    If subNode.Tag = intID Then reNode = subNode
                    getChiledNode(subNode, intID, reNode)
                Else
                    If subNode.Tag = intID Then reNode = subNode
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
