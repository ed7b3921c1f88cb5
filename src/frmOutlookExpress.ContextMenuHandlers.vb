' Handles the main window's context menus, toolbar buttons and a few main-menu items, mostly by
' opening other forms or forwarding to existing handlers so each action has one implementation.
' Context and main-menu view toggles share one handler that keeps both checkmarks in step with the
' bar's visibility. Contact and folder dialogs are driven through shared fields (strEditCase,
' intFolderID, intGroupID, intContactID, strFolderName) that are set before a modal dialog opens;
' the contact list or folder tree is reloaded after it closes. Folders tagged 8 or less cannot be
' renamed here, and the Folder menu disables its rename item for them.
Partial Class frmOutlookExpress
    Inherits System.Windows.Forms.Form

    Private Sub cmnuItemCopyToFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemCopyToFolder.Click
        frmEdit.Text = "Copy"
        frmEdit.lblInfo.Text = "Copy the item(s) to selected Folder :"
        frmEdit.Show()
    End Sub

    Private Sub cmnuItemDeleteMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemDeleteMessage.Click
        mnuItemDelete_Click(sender, e)
    End Sub

    Private Sub cmnuItemFindMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemFindMessage.Click
        frmFindMessage.Show()
    End Sub

    Private Sub cmnuItemPeople_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemPeople.Click
        frmFind.Show()
    End Sub

    Private Sub cmnuItemSendMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemSendMail.Click
        lstViewContacts_DoubleClick(sender, e)
    End Sub

    Private Sub cmnuItemDeleteContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemDeleteContact.Click
        ' Asks for confirmation first. The prompt text comes from objGlobalKeys with each "###"
        ' turned into a carriage return, and answering No leaves every contact untouched.
        If System.Windows.Forms.MessageBox.Show(objGlobalKeys.GetKey(38, AGCALanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = MsgBoxResult.Yes Then
            ' Walks the indexes from last to first and passes each selected item's Tag to
            ' DeleteData. The list is rebuilt by LoadContacts only once, after the loop.
            For intIndex As Integer = lstViewContacts.Items.Count - 1 To 0 Step -1
                If lstViewContacts.Items.Item(intIndex).Selected = True Then
                    DeleteData(lstViewContacts.Items.Item(intIndex).Tag)
                End If
            Next
            LoadContacts()
        End If
    End Sub

    Private Sub cmnuItemNewContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemNewContact.Click
        ' The edit mode and IDs are set before the modal dialog opens. A new contact gets
        ' intFolderID 2 and intGroupID 0, and because ShowDialog blocks, LoadContacts reloads the
        ' list only after the dialog closes.
        strEditCase = "New"
        intFolderID = 2
        intGroupID = 0
        frmProperties.ShowDialog()

        LoadContacts()
    End Sub

    Private Sub cmnuItemFindPeople_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemFindPeople.Click
        frmFind.Show()
    End Sub

    Private Sub cmnuItemAddressBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemAddressBook.Click
        frmAddressBook.Show()
    End Sub

    Private Sub cmnuItemPropertiesContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemPropertiesContact.Click
        ' Works only when exactly one contact is selected; with none or several, the click does
        ' nothing.
        If lstViewContacts.SelectedItems.Count = 1 Then

            strEditCase = "Edit"
            'get ContactID by selected lstViewContacts item tag (contact ID)
            intContactID = lstViewContacts.SelectedItems(0).Tag
            ' Folder and group IDs are reset to 0 for editing, unlike the 2 used when creating a
            ' contact.
            intFolderID = 0
            intGroupID = 0
            frmProperties.ShowDialog()

            LoadContacts()
        End If
    End Sub

    Private Sub cmnuItemToolBars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemToolBars.Click
        ' Flips the toolbar and sets both the context-menu and main-menu checkmarks to match, so
        ' either menu shows the real state. The main-menu item calls this same handler.
        If OutlookToolBar.Visible = True Then
            OutlookToolBar.Visible = False
            cmnuItemToolBars.Checked = False
            cmnuItemToolBarsMainMnu.Checked = False
        Else
            OutlookToolBar.Visible = True
            cmnuItemToolBars.Checked = True
            cmnuItemToolBarsMainMnu.Checked = True
        End If
    End Sub

    Private Sub cmnuItemViewsBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemViewsBar.Click
        ' Hides or shows the view bar together with the view combo box, passes the new visibility
        ' to updatlayout, and keeps both menus' checkmarks in step.
        If tlbHowToView.Visible = True Then
            tlbHowToView.Visible = False
            cmnuItemViewsBar.Checked = False
            cmnuItemViewsBarMainMnu.Checked = False
            cmbView.Visible = False
            updatlayout(False, 3)
        Else
            tlbHowToView.Visible = True
            cmnuItemViewsBar.Checked = True
            cmnuItemViewsBarMainMnu.Checked = True
            cmbView.Visible = True
            updatlayout(True, 3)
        End If
    End Sub

    Private Sub cmnuItemOpenFolder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemOpenFolder.Click
        Try
            Dim pnt As Point
            ' MousePosition is in screen coordinates, so it is converted to the tree's client
            ' coordinates before hit-testing. The node under the cursor becomes selected; where
            ' there is no node, GetNodeAt gives Nothing. Any exception is swallowed.
            pnt = Windows.Forms.Control.MousePosition
            pnt = treeFolders.PointToClient(pnt)
            Dim node As TreeNode = treeFolders.GetNodeAt(pnt)
            treeFolders.SelectedNode = node
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmnuItemFindFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemFindFolder.Click
        frmFindMessage.ShowDialog()
    End Sub

    Private Sub cmnuItemNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemNewFolder.Click
        mnuItemNewFolder1_Click(sender, e)
    End Sub

    Private Sub cmnuItemRenameFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemRenameFolder.Click
        Dim strNewFolderName As String
        ' Renaming needs a selected node. Its Tag supplies intFolderID, and its text pre-fills the
        ' dialog, selected so that typing overwrites it.
        If treeFolders.SelectedNode Is Nothing = False Then
            intFolderID = treeFolders.SelectedNode.Tag
            frmNewOutlookFolder.txtFolderName.Text = treeFolders.SelectedNode.Text
            frmNewOutlookFolder.txtFolderName.SelectAll()
            frmNewOutlookFolder.txtFolderName.Focus()
            frmNewOutlookFolder.bolflag = True
            frmNewOutlookFolder.ShowDialog()

            strNewFolderName = frmNewOutlookFolder.strFolderName

            If strNewFolderName <> "" Then 'to prevent update with null
                ' The name is checked only after the dialog closes. Folders tagged 8 or less are
                ' refused with a message: a node tagged 3 never reaches RenameFolder, while one
                ' tagged 12 is renamed and the tree is reloaded by LoadFolders.
                If CInt(treeFolders.SelectedNode.Tag) <= 8 Then
                    MessageBox.Show(objGlobalKeys.GetKey(28, AGCALanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                Else
                    'update folder name
                    RenameFolder(treeFolders.SelectedNode.Tag, strNewFolderName)
                    LoadFolders()
                End If
            End If
        End If

    End Sub

    Private Sub cmnuItemDeleteFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemDeleteFolder.Click
        mnuItemDelete_Click(sender, e)
    End Sub

    Private Sub cmnuItemPropertiesFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemPropertiesFolder.Click
        Try
            ' With no selected node, reading Tag throws. The empty Catch swallows it, so no dialog
            ' opens and the tree is not reloaded.
            intFolderID = treeFolders.SelectedNode.Tag
            strFolderName = treeFolders.SelectedNode.Text
            frmEditProperties.ShowDialog()
            LoadFolders()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmnuItemToolBarsMainMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemToolBarsMainMnu.Click
        cmnuItemToolBars_Click(sender, e)
    End Sub

    Private Sub cmnuItemViewsBarMainMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemViewsBarMainMnu.Click

        cmnuItemViewsBar_Click(sender, e)
    End Sub

    Private Sub ColumnsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnsToolStripMenuItem1.Click
        Try
            Dim strcolumn As System.Windows.Forms.ColumnHeader
            Dim strColum As String = ""
            ' Builds a semicolon-terminated list of the current headers with the "> " and "< "
            ' markers removed, and hands it to the columns dialog. For example, headers "From" and
            ' "> Subject" give "From;Subject;".
            For Each strcolumn In lstViewMessages.Columns
                strColum += strcolumn.Text + ";"
            Next
            strColum = strColum.Replace("> ", "")
            strColum = strColum.Replace("< ", "")
            frmColumns.strListColumnus = strColum
            'start frmcolumn
            frmColumns.ShowDialog()
            ' For a String, <> Nothing is also False when the string is empty, so both a null and
            ' an empty result leave the columns untouched.
            If frmColumns.strColumns <> Nothing Then
                Dim allcolumns() As String
                allcolumns = frmColumns.strColumns.Split(";")
                lstViewMessages.Columns.Clear()
                ' The list ends with ";", so Split leaves an empty last element that the loop
                ' skips. For example, "From;Subject;" splits into three parts, and only indexes 0
                ' and 1 become columns.
                For i As Integer = 0 To allcolumns.Length - 2
                    lstViewMessages.Columns.Add(getColHeder(allcolumns(i))(0))
                Next
                ' Rows are refilled for the selected folder so they match the new columns; with no
                ' folder selected the rows are cleared instead.
                If treeFolders.SelectedNode IsNot Nothing Then
                    FillMessages(treeFolders.SelectedNode.Tag, 0)
                Else
                    lstViewMessages.Items.Clear()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tmnuItemNoStationary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmnuItemNoStationary.Click
        ' A new compose form is created on every click, so several messages can be open at once.
        Dim createMessage As New frmCreateMessage(eMessageState.[New])
        createMessage.Show()
    End Sub

    Private Sub tmnuItemWebPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmnuItemWebPage.Click
        frmWebPage.Show()
    End Sub

    Private Sub cmnuItemNewContact2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemNewContact2.Click
        cmnuItemNewContact_Click(sender, e)
    End Sub

    Private Sub tlbButtonCreateMail_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbButtonCreateMail.ButtonClick
        Dim createMessage As New frmCreateMessage(eMessageState.[New])
        createMessage.Show()
    End Sub

    Private Sub tlbButtonReply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbButtonReply.Click
        mnuItemReplayToSender_Click(sender, e)
    End Sub

    Private Sub tlbButtonReplyAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbButtonReplyAll.Click
        mnuItemReplayToAll_Click(sender, e)
    End Sub

    Private Sub tlbButtonForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbButtonForward.Click
        mnuItemForward_Click(sender, e)
    End Sub

    Private Sub tlbButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbButtonDelete.Click
        mnuItemDelete_Click(sender, e)
    End Sub


    Private Sub tlbButtonAddressesBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbButtonAddressesBook.Click
        mnuItemAddressBook_Click(sender, e)
    End Sub

    Private Sub tlbButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbButtonFind.Click
        frmFindMessage.Show()
    End Sub

    Private Sub ContactsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactsToolStripMenuItem.Click
        updatlayout(True, 1)
        loadLayout()
    End Sub

    Private Sub FolderoolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderoolStripMenuItem.Click
        updatlayout(True, 6)
        loadLayout()

    End Sub

    Private Sub mnuItemFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemFolder.Click

    End Sub

    Private Sub mnuItemFolder_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemFolder.DropDownOpening
        ' Runs each time the Folder menu opens and applies the same rule as the rename handler.
        ' The rename item is disabled when nothing is selected or the folder's tag is 8 or less.
        If treeFolders.SelectedNode Is Nothing = False Then
            If treeFolders.SelectedNode.Tag <= 8 Then
                mnuItemRenameFolder.Enabled = False
            Else
                mnuItemRenameFolder.Enabled = True
            End If
        Else
            mnuItemRenameFolder.Enabled = False
        End If
    End Sub
End Class
