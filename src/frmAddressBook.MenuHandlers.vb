Imports System.Collections.Generic

Partial Public Class frmAddressBook

    Inherits System.Windows.Forms.Form


#Region " Form Structure "

    Private Sub frmAddressBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OutlookDB.FillDTmenus()

        'Create Message inthe status bar
        CreateStatusMessage()
        ' Folder ID 1 is the starting folder; New Contact, Paste and Dial pass the current folder
        ' on.
        intCurrentFolder = 1
        strNameDispaly = "FirstLast"

        'Columns
        lstViewContacts.Columns.Clear()
        ' Columns 2 and 3 are the two swappable info columns; the column-swap, find and info-menu
        ' code all read those indices, so this order must hold.
        Me.lstViewContacts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName, Me.colEmail, Me.colHomePhone, Me.colCompany})
        ' The two info menu items mirror the headers now shown at columns 2 and 3.
        mnuItemInfo1.Text = lstViewContacts.Columns(2).Text
        mnuItemInfo2.Text = lstViewContacts.Columns(3).Text


        'Fill Folders in the treeView
        LoadFolders()
        fillAddresses(lstViewContacts)


        'then make it SelectedNode to root node
        treeFolders.SelectedNode = treeFolders.Nodes(0)


    End Sub


#End Region

#Region " File Menu "
    'View contact in ContactsForm
    Private Sub mnuItemNewContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNewContact.Click
        strEditCase = "New"
        intFolderID = intCurrentFolder
        ' A group value of 0 means a folder rather than a group is selected, the same test the
        ' Delete handler uses.
        intGroupID = CInt(intCurrentGroupe)
        frmProperties.ShowDialog()
        ' ShowDialog does not dispose the form. Disposing it here means the next use of
        ' frmProperties gets a fresh default instance with no leftover field values.
        frmProperties.Dispose()
        fillAddresses(lstViewContacts)

        ' The main window keeps its own contact list, so it is reloaded after every add or delete
        ' to stay in step.
        Call frmOutlookExpress.LoadContacts()
        lstViewContacts.Focus()
    End Sub
    Private Sub mnuItemNewGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNewGroup.Click
        Try
            Dim objTreeNode As New TreeNode

            'make sure you select a node
            If objTreeNode Is Nothing Then
                Exit Sub
            End If

            'set a varaible to it's node
            objTreeNode = treeFolders.SelectedNode
            'open the group form to enter the required inf.
            frmPropertiesGroup.intParentNode = objTreeNode.Tag
            frmPropertiesGroup.ShowDialog()
            'after saving we will reTreeNodes it
            LoadFolders()


            'And then select the node it in
            treeFolders.SelectedNode = objTreeNode
            fillAddresses(lstViewContacts)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub mnuItemNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNewFolder.Click
        ' Any exception ends this handler with a message.
        Try

            'bolflag is bool determine wither im adding new folder or group
            frmNewOutlookFolder.bolflag = True
            frmNewOutlookFolder.ShowDialog()
            Dim newFolder As String = frmNewOutlookFolder.strFolderName
            ' An empty name means the dialog was closed without a folder name, so nothing is
            ' added.
            If newFolder = "" Then Exit Sub
            'then Insert new folder
            Dim objTreeNode As New TreeNode
            'And aelect it
            objTreeNode = treeFolders.SelectedNode
            ' The parent node's Tag is stored as the new folder's parent ID. LoadFolders then
            ' rebuilds the tree from the database.
            OutlookDB.insertFolder(newFolder, objTreeNode.Tag)
            objTreeNode.Nodes.Add(newFolder)
            objTreeNode.Expand()

            'get all folder from DB
            LoadFolders()



        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub mnuItemProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemProperties.Click
        'LoadProperies Form
        properties()
    End Sub
    Private Sub mnuItemDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemDelete.Click
        'Dlete deletde (contact-folder-the group) according to The active control
        'if listview have focus then I will delete contact 
        'if treeview have focus then 
        ' if group is selected then delete it
        'else delete all folder 
        If conActiveControl Is lstViewContacts Then
            DeleteContact()
        Else
            'git type of selected node
            If intCurrentGroupe = 0 Then
                DeleteFolder()
            Else
                DeleteGroup()
            End If

        End If

        Call frmOutlookExpress.LoadContacts()
    End Sub
    Private Sub mnuItemExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemExit.Click
        Me.Close()
    End Sub
#End Region

#Region " Edit Menu "
    Private Sub mnuItemCop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemCop.Click
        Dim strAllSummarys As String = Nothing

        ' Each GetContact call fills this same object, so after the loop it holds only the last
        ' selected contact. Paste uses that object, while the clipboard gets the summaries of all
        ' selected contacts.
        objCopiedItem = New OutlookContacts


        'We make loop for each selected contacts
        '--------------------------------------

        For intFor As Integer = 0 To lstViewContacts.Items.Count - 1
            If lstViewContacts.Items(intFor).Selected Then
                'but for only selected 
                'get the ID from the listview 
                'then use it to get thecopied contact from DB and set it to conCopiedItem
                OutlookDB.GetContact(lstViewContacts.Items(intFor).SubItems(4).Text, objCopiedItem)

                'get summary for each contact and append it to
                'the lust strAllSummary 
                strAllSummarys = strAllSummarys + GetSummary(objCopiedItem)
            End If
        Next
        'then if there is selected contact met intput contact into clibboard
        If strAllSummarys <> Nothing Then

            mnuItemPaste.Enabled = True
            ' Without the copy argument, this text leaves the clipboard when the application
            ' exits.
            System.Windows.Forms.Clipboard.SetDataObject(strAllSummarys)


        Else
            mnuItemPaste.Enabled = False
            ' These context-menu positions must stay in line with the menu layouts; reordering the
            ' menus breaks them.
            lstViewContacts.ContextMenu.MenuItems(3).Enabled = False
            treeFolders.ContextMenu.MenuItems(2).Enabled = False

        End If

    End Sub

    Private Sub mnuItemPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemPaste.Click
        strEditCase = "New"
        'send 
        frmProperties.SetFieldsText(objCopiedItem)
        ' The pasted contact is saved into the current folder and group, not the one it was copied
        ' from.
        intFolderID = intCurrentFolder
        intGroupID = CInt(intCurrentGroupe)
        frmProperties.ShowDialog()
        frmProperties.Dispose()
        fillAddresses(lstViewContacts)
        lstViewContacts.Focus()
    End Sub
    Private Sub mnuItemSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemSelectAll.Click
        'We make loop for each contacts in the listview and selected it 
        For i As Integer = 0 To lstViewContacts.Items.Count - 1
            lstViewContacts.Items(i).Selected = True
        Next
    End Sub
#End Region
    Private Sub mnuItemProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemProfile.Click
        'Load Form that allowes the user to switch profiles
        frmAddressBookChooseProfile.ShowDialog()
    End Sub

#Region " Tools Menu "
    Private Sub FindPeopleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindPeopleToolStripMenuItem.Click
        'show frmindpeople to seach the people
        frmFind.strcolName2 = CType(getColHeder_MnuItem(lstViewContacts.Columns(2).Text)(0), System.Windows.Forms.ColumnHeader).Tag
        frmFind.strcolName3 = CType(getColHeder_MnuItem(lstViewContacts.Columns(3).Text)(0), System.Windows.Forms.ColumnHeader).Tag
        frmFind.lstAddresses.Columns(2).Text = lstViewContacts.Columns(2).Text
        frmFind.lstAddresses.Columns(3).Text = lstViewContacts.Columns(3).Text
        frmFind.ShowDialog()
    End Sub
    Private Sub mnuItemToolbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemToolbar.Click
        'When the user click toolbar menuitem or click the toolbar close button
        'we toggle the selection of the (View - Toolbar) menu item 
        'and make the toolbar visible to true if the (View - Toolbar) is selected 
        'and make it false when it's not selected
        mnuItemToolbar.Checked = Not mnuItemToolbar.Checked
        AddressBookToolbar.Visible = mnuItemToolbar.Checked
    End Sub
    Private Sub mnuItemStatusBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemStatusBar.Click
        'When the user click status bar menuitem or click the status bar close button
        'we toggle the selection of the (View - status bar) menu item 
        'and make the status bar visible to true if the (View - status bar) is selected 
        'and make it false when it's not selected
        mnuItemStatusBar.Checked = Not mnuItemStatusBar.Checked
        Me.AddressBookStatusbar.Visible = mnuItemStatusBar.Checked
    End Sub
    Private Sub mnuItemFoldersAndGroups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemFoldersAndGroups.Click
        'The code above Is the same As the two. 'Only we use collapse To make
        'treeview (Folder Groups) window visible Or invisible
        mnuItemFoldersAndGroups.Checked = Not mnuItemFoldersAndGroups.Checked
        ' Panel1Collapsed is the inverse of the check mark, so a checked item shows the tree.
        Me.MainContainer.Panel1Collapsed = Not mnuItemFoldersAndGroups.Checked
    End Sub
#End Region

#Region " Vew Menu "
    ''' <summary>
    ''' The four view items act as a single choice: each handler checks itself and clears the other
    ''' three.
    ''' </summary>
    Private Sub mnuItemLargeIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemLargeIcon.Click
        'Make large icon in the listview 
        lstViewContacts.View = View.LargeIcon
        'And make other icons inmenue unchecked
        mnuItemLargeIcon.Checked = True
        mnuItemSmallIcon.Checked = False
        mnuItemList.Checked = False
        mnuItemDetails.Checked = False
    End Sub

    Private Sub mnuItemSmallIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemSmallIcon.Click
        'Make small icon in the listview 
        lstViewContacts.View = View.SmallIcon
        'And make other icons inmenue unchecked
        mnuItemLargeIcon.Checked = False
        mnuItemSmallIcon.Checked = True
        mnuItemList.Checked = False
        mnuItemDetails.Checked = False

    End Sub

    Private Sub mnuItemList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemList.Click
        'Make list view in the listview 
        lstViewContacts.View = View.List
        'And make other icons inmenue unchecked
        mnuItemLargeIcon.Checked = False
        mnuItemSmallIcon.Checked = False
        mnuItemList.Checked = True
        mnuItemDetails.Checked = False

    End Sub

    Private Sub mnuItemDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemDetails.Click
        'Make details view in the listview 
        lstViewContacts.View = View.Details
        'And make other icons inmenu unchecked
        mnuItemLargeIcon.Checked = False
        mnuItemSmallIcon.Checked = False
        mnuItemList.Checked = False
        mnuItemDetails.Checked = True

    End Sub

    ''' <summary>
    ''' Refresh only repaints the list; it does not reload contacts as fillAddresses does.
    ''' </summary>
    Private Sub mnuItemRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemRefresh.Click
        'Just reTreeNodes the listview 
        lstViewContacts.Refresh()
    End Sub
#End Region


    Private Sub mnuItemAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemAccounts.Click
        'Load Form that allowes the user to add accounts
        frmInternetAccounts.ShowDialog()
    End Sub

    Private Sub mnuItemSendMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemSendMail.Click
        'Load Form that allowes the user to send mail
        frmInternetConectionWizard.ShowDialog()

    End Sub

    Private Sub mnuItemDial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemDial.Click
        'Load Form that allowes the user to make a telephone call
        frmNewCall.intCurrentFolder = intCurrentFolder
        frmNewCall.intCurrentGroupe = CInt(intCurrentGroupe)
        frmNewCall.ShowDialog()
    End Sub

#Region " User Info "

    Private Sub conMnuUserInfo_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles conMnuUserInfo.Opening
        'cheked the Menus that have the same header to the column that be clicked 
        Dim strTrueHeader As String, strOtherCol As String
        ' Any value other than 2 is treated as column 3.
        If intCurrentColumnClicked = 2 Then
            strTrueHeader = lstViewContacts.Columns(2).Text
            strOtherCol = lstViewContacts.Columns(3).Text

        Else
            strTrueHeader = lstViewContacts.Columns(3).Text
            strOtherCol = lstViewContacts.Columns(2).Text
        End If

        Dim mnuItem As System.Windows.Forms.ToolStripMenuItem
        ' Every item in conMnuUserInfo must be a ToolStripMenuItem, or this loop throws
        ' InvalidCastException.
        For Each mnuItem In Me.conMnuUserInfo.Items
            mnuItem.Checked = False
            mnuItem.Visible = True
            If mnuItem.Text = strTrueHeader Then
                mnuItem.Checked = True
            End If
            If mnuItem.Text = strOtherCol Then
                ' The field already shown in the other info column is hidden, so one field cannot
                ' fill both columns.
                mnuItem.Visible = False
            End If
        Next


        'creates clicled events to all menueitemes in infoMenue
        creteMnuColsHandlers()
    End Sub
    Private Sub creteMnuColsHandlers()
        Try
            Dim mnuItem As System.Windows.Forms.ToolStripMenuItem
            For Each mnuItem In Me.conMnuUserInfo.Items
                RemoveHandler mnuItem.Click, AddressOf mnuColumns
                AddHandler mnuItem.Click, AddressOf mnuColumns
            Next

        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuColumns(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lstViewContactsCols(CType(sender, System.Windows.Forms.ToolStripMenuItem).Text)

    End Sub
    Private Sub lstViewContactsCols(ByVal strColText As String)
        Try
            ' Only the two info columns can be swapped; the Name and Email columns are fixed.
            If intCurrentColumnClicked = 2 Or intCurrentColumnClicked = 3 Then
                Dim arrInfo1 As ArrayList = getColHeder_MnuItem(strColText)
                Dim arrInfo2 As ArrayList = getColHeder_MnuItem(lstViewContacts.Columns(intCurrentColumnClicked).Text)

                Dim objNewColHader As System.Windows.Forms.ColumnHeader = CType(arrInfo1(0), System.Windows.Forms.ColumnHeader)
                Dim objOtherColHeader As System.Windows.Forms.ColumnHeader = CType(arrInfo2(0), System.Windows.Forms.ColumnHeader)

                Dim subMenueCurrentCol As System.Windows.Forms.ToolStripMenuItem = CType(arrInfo1(1), System.Windows.Forms.ToolStripMenuItem)
                Dim subMenueNewCol As System.Windows.Forms.ToolStripMenuItem = CType(arrInfo1(1), System.Windows.Forms.ToolStripMenuItem)
                Dim intIndexCurrentCol As Integer = objOtherColHeader.Index, intIndexNewCol As Integer = objOtherColHeader.Index
                Dim strtext As String = objOtherColHeader.Text

                ' The old header is removed first so the new one can take its index. For example,
                ' choosing Mobile while column 2 shows Home Phone puts Mobile at index 2 and
                ' leaves column 3 as it was.
                lstViewContacts.Columns.Remove(objOtherColHeader)
                lstViewContacts.Columns.Insert(intIndexCurrentCol, objNewColHader)

                For Each objItem As Object In mnuItemSortBy.DropDownItems
                    If TypeOf objItem Is System.Windows.Forms.ToolStripMenuItem Then
                        If objItem.text = strtext Then
                            If intIndexCurrentCol = 2 Then
                                mnuItemInfo1.Text = objNewColHader.Text
                            Else
                                mnuItemInfo2.Text = objNewColHader.Text
                            End If
                        End If
                    End If

                Next

                ' The rows are refilled so the sub-items match the new column set.
                fillAddresses(lstViewContacts)
            End If
        Catch ex As Exception

        End Try


    End Sub

#End Region


End Class
