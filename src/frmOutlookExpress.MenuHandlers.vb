' Handles the main mail window's folder buttons, menu commands and form load. Each folder button
' shows the mail panel, sets the title, lists that folder's messages with FillMessages using the
' button's Tag as the folder id, and keeps that id in the shared intMessageFolder. Message
' commands read the message id from the Tag of the selected list item and act on it through
' ReadMsg, DeleteMsg, MarkAsUnread, GetOneMessage or ChangeMsgFolder. Most of them then redraw the
' list with FillMessages(intMessageFolder, index). Compose commands store the chosen id in the
' shared intMessageID before showing frmCreateMessage. Many handlers end in an empty Catch, so any
' exception they raise is dropped without a message.
Imports System.Data.SqlServerCe
Imports Office = Microsoft.Office.Core
Imports PowerPoint = Microsoft.Office.Interop.PowerPoint
Imports Word = Microsoft.Office.Interop.Word
Imports Excel = Microsoft.Office.Interop.Excel
Imports Access = Microsoft.Office.Interop.Access
Partial Public Class frmOutlookExpress
    Inherits System.Windows.Forms.Form

#Region "Folders Code"
    ''' <summary>
    ''' FillMessages gets the folder id from the Tag directly, so it runs before intMessageFolder is
    ''' updated. checkToOpen then runs after the update, with the new folder id. sender.Text is
    ''' resolved late-bound and gives the clicked button's caption for the title. The four handlers
    ''' below follow the same sequence and differ only in their button and icon.
    ''' </summary>
    Private Sub btnInbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInbox.Click
        pnlMailField.BringToFront()
        lblTitle.Image = My.Resources._10
        lblTitle.Text = sender.Text
        FillMessages(btnInbox.Tag, 0)
        intMessageFolder = btnInbox.Tag
        checkToOpen()
    End Sub
    Private Sub btnOutBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutBox.Click
        pnlMailField.BringToFront()
        lblTitle.Image = My.Resources._12
        lblTitle.Text = sender.Text
        FillMessages(btnOutBox.Tag, 0)
        intMessageFolder = btnOutBox.Tag
        checkToOpen()
    End Sub
    Private Sub btnSentItems_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSentItems.Click
        pnlMailField.BringToFront()
        lblTitle.Image = My.Resources._07
        lblTitle.Text = sender.Text
        FillMessages(btnSentItems.Tag, 0)
        intMessageFolder = btnSentItems.Tag
        checkToOpen()
    End Sub
    Private Sub btnDeleteItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteItems.Click
        pnlMailField.BringToFront()
        lblTitle.Image = My.Resources._06
        lblTitle.Text = sender.Text
        FillMessages(btnDeleteItems.Tag, 0)
        intMessageFolder = btnDeleteItems.Tag
        checkToOpen()
    End Sub
    Private Sub btnDrafts_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrafts.Click
        pnlMailField.BringToFront()
        lblTitle.Image = My.Resources._05
        lblTitle.Text = sender.Text
        FillMessages(btnDrafts.Tag, 0)
        intMessageFolder = btnDrafts.Tag
        checkToOpen()
    End Sub
#End Region
#Region "Menu"
#Region "new"
    ''' <summary>
    ''' Opens the compose form without a modal wait and leaves the message list unchanged.
    ''' </summary>
    Private Sub miNewMailMessage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miNewMailMessage.Click
        Dim frm As New frmCreateMessage(eMessageState.New)
        frm.Show()
    End Sub
    ''' <summary>
    ''' Show does not block, so LoadFolders runs at once and not after the news message form closes.
    ''' </summary>
    Private Sub mnuItemNewsMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNewsMessage.Click
        frmnewsMessage.Show()
        LoadFolders()
    End Sub
    ''' <summary>
    ''' Does nothing when no folder is selected. Otherwise the selected folder's Tag goes into the
    ''' shared intNodeID before the dialog opens. The selected node is kept so it can be reselected
    ''' after LoadFolders rebuilds the tree.
    ''' </summary>
    Private Sub mnuItemNewFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNewFolder1.Click
        If treeFolders.SelectedNode IsNot Nothing Then
            Dim treeNode As New TreeNode
            intNodeID = treeFolders.SelectedNode.Tag
            treeNode = treeFolders.SelectedNode
            frmFolder.ShowDialog()
            LoadFolders()
            treeFolders.SelectedNode = treeNode
            ' Lists the messages of the folder that was selected before the dialog, and shows the
            ' first row.
            FillMessages(intNodeID, 0)
        End If
    End Sub
    ''' <summary>
    ''' ShowDialog blocks, so the contacts are reloaded only after the properties dialog closes.
    ''' </summary>
    Private Sub mnuItemNewContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNewContact.Click
        frmProperties.ShowDialog()
        LoadContacts()
    End Sub
    ''' <summary>
    ''' If the message list does not have focus, opening is handed to loadSelecteditem. Otherwise it
    ''' acts only when exactly one message is selected. A selection of several does nothing.
    ''' </summary>
    Private Sub mnuItemOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemOpen.Click
        Try
            If lstViewMessages.Focused = False Then
                loadSelecteditem()
            Else

                If lstViewMessages.SelectedItems.Count = 1 Then
                    Dim intIndex As Integer = lstViewMessages.SelectedItems.Item(0).Index
                    Dim id As Integer = lstViewMessages.SelectedItems.Item(0).Tag
                    ' Marks the message as read and stores its id. The list is then redrawn with 0
                    ' as the second argument, whereas other handlers pass the row index they read.
                    ReadMsg(id)
                    intMessageID = id
                    FillMessages(intMessageFolder, 0)
                    lstViewMessages.Focus()
                    Dim openMessage As New frmOpenMessage(intMessageFolder, id)
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the other new-folder handler, but it opens a fresh frmFolder instance instead
    ''' of the default one.
    ''' </summary>
    Private Sub mnuItemFolderNew2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNewFolder2.Click
        If treeFolders.SelectedNode IsNot Nothing Then
            Dim frmFolder As New frmFolder
            Dim treeNode As New TreeNode
            intNodeID = treeFolders.SelectedNode.Tag
            treeNode = treeFolders.SelectedNode
            frmFolder.ShowDialog()
            LoadFolders()
            treeFolders.SelectedNode = treeNode
            FillMessages(intNodeID, 0)
        End If
    End Sub
#End Region
#Region "edit"
    ''' <summary>
    ''' Modal move dialog. Nothing is refreshed here after it closes.
    ''' </summary>
    Private Sub mnuItemrMoveFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemrMoveFolder.Click
        Dim frm As New frmEdit()
        frm.Text = "Move"
        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Runs the same code as the folder context menu's rename command.
    ''' </summary>
    Private Sub mnuItemRenameFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemRenameFolder.Click
        cmnuItemRenameFolder_Click(sender, e)
    End Sub
    Private Sub mnuItemDeleteFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemDeleteFolder.Click
        DeleteFolder()
    End Sub
    ''' <summary>
    ''' The same Delete command removes a folder when the folder tree is the active control, and
    ''' otherwise deletes the selected messages after a confirmation prompt.
    ''' </summary>
    Private Sub mnuItemDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemDelete.Click
        Try
            If conActiveControl Is treeFolders Then
                DeleteFolder()
            Else
                Dim result As DialogResult
                ' Message box options start at DefaultDesktopOnly and switch to RtlReading when
                ' the candidate's language is Arabic.
                Dim tmpOpt As MessageBoxOptions = MessageBoxOptions.DefaultDesktopOnly
                If objGlobalCandidate.CAN_Language = Language.Arabic Then
                    tmpOpt = MessageBoxOptions.RtlReading
                End If
                ' Prompt text comes from key 41. Each "###" in it is replaced with a carriage
                ' return to break lines.
                result = MessageBox.Show(objGlobalKeys.GetKey(41, TORVATECLanguage.[Nothing]).Replace("###", Chr(13)), _
                                         "Outlook Express", MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, tmpOpt)
                If result = Windows.Forms.DialogResult.Yes Then
                    ' Reading Item(0) throws when nothing is selected. The empty Catch absorbs
                    ' that, so the command silently does nothing. The first selected row's index
                    ' is reused to restore the position after the list is redrawn.
                    Dim intIndex As Integer = lstViewMessages.SelectedItems.Item(0).Index
                    Dim id As Integer = lstViewMessages.SelectedItems.Item(0).Tag
                    ' Every selected message is deleted, not only the first. DeleteMsg gets True
                    ' as its second argument when the current folder id is 7, and False for any
                    ' other folder.
                    If intMessageFolder = 7 Then
                        For Each it As ListViewItem In lstViewMessages.SelectedItems
                            DeleteMsg(it.Tag, True)
                        Next
                    Else
                        For Each it As ListViewItem In lstViewMessages.SelectedItems
                            DeleteMsg(it.Tag, False)
                        Next
                    End If

                    FillMessages(intMessageFolder, intIndex)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Acts only on a single selection. With zero or several rows selected nothing changes. The
    ''' list is redrawn at the same row index so the position is kept.
    ''' </summary>
    Private Sub mnuItemMarkAsRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemMarkAsRead.Click
        If lstViewMessages.SelectedItems Is Nothing = False Then
            If lstViewMessages.SelectedItems.Count = 1 Then
                Dim tmpIndex As Integer = lstViewMessages.SelectedItems.Item(0).Index
                Dim tmpID As Integer = lstViewMessages.SelectedItems.Item(0).Tag
                ReadMsg(tmpID)
                FillMessages(intMessageFolder, tmpIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirror of mark-as-read that calls MarkAsUnread instead. It has the same single-selection
    ''' rule and keeps the row position.
    ''' </summary>
    Private Sub mnuItemMarkAsUnread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemMarkAsUnread.Click
        If lstViewMessages.SelectedItems Is Nothing = False Then
            If lstViewMessages.SelectedItems.Count = 1 Then
                Dim tmpIndex As Integer = lstViewMessages.SelectedItems.Item(0).Index
                Dim tmpID As Integer = lstViewMessages.SelectedItems.Item(0).Tag
                MarkAsUnread(tmpID)
                FillMessages(intMessageFolder, tmpIndex)
            End If
        End If
    End Sub
#End Region
#Region "tools"
    Private Sub mnuItemAddressBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemAddressBook.Click
        frmAddressBook.Show()
    End Sub
    Private Sub mnuItemMailRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemMailRules.Click
        frmMessageRules.Show()
    End Sub
    Private Sub mnuItemNewsRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNewsRules.Click
        ' The tab is chosen before ShowDialog, so the rules dialog opens directly on the news
        ' rules page.
        frmMessageRules.tcMessageRules.SelectedTab = frmMessageRules.TpNewsRules
        frmMessageRules.TpNewsRules.Focus()
        frmMessageRules.ShowDialog()
    End Sub
    Private Sub mnuItemBlockedSenderList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemBlockedSenderList.Click
        ' Same approach as news rules, opening the rules dialog on the blocked senders page.
        frmMessageRules.tcMessageRules.SelectedTab = frmMessageRules.tpBlockedSender
        frmMessageRules.tpBlockedSender.Focus()
        frmMessageRules.ShowDialog()
    End Sub
    Private Sub mnuItemAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemAccounts.Click
        Dim frm As New frmInternetAccounts()
        frm.ShowDialog()
    End Sub
    Private Sub mnuItemOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemOptions.Click
        frmOptions.ShowDialog()
    End Sub
#End Region
#Region "message"
#Region "new"
    ''' <summary>
    ''' Show does not block, so the selected folder's list is refreshed as soon as the compose form
    ''' appears, before anything is written in it.
    ''' </summary>
    Private Sub mnuItemNewMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNewMessage.Click
        Dim frm As New frmCreateMessage(eMessageState.New)
        frm.Show()
        If treeFolders.SelectedNode Is Nothing = False Then
            FillMessages(treeFolders.SelectedNode.Tag, 0)
        End If
    End Sub
    Private Sub mnuItemNoStationary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNoStationary.Click
        Dim frm As New frmCreateMessage(eMessageState.New)
        frm.Show()
    End Sub
    Private Sub mnuItemWebPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemWebPage.Click
        Dim frm As New frmWebPage()
        frm.Show()
    End Sub
#End Region
#Region "replay & forward"
    ''' <summary>
    ''' Needs exactly one selected message. Its row is fetched, and msgFrom is appended to the To
    ''' box. The subject gets a "Re: " prefix, so "Hello" becomes "Re: Hello" and replying again
    ''' gives "Re: Re: Hello". If no row comes back, Rows(0) throws and the Catch ends the command
    ''' quietly.
    ''' </summary>
    Private Sub mnuItemReplayToSender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemReplayToSender.Click
        Try
            If lstViewMessages.SelectedItems.Count = 1 Then
                Dim tmpId As Integer = lstViewMessages.SelectedItems.Item(0).Tag
                Dim tblMessage As DataTable = GetOneMessage(tmpId)
                intMessageID = tmpId
                Dim frm As frmCreateMessage = New frmCreateMessage(eMessageState.Reply)
                frm.txtTo.Text &= tblMessage.Rows(0).Item("msgFrom")
                frm.txtSubject.Text = "Re: " & tblMessage.Rows(0).Item("msgSubject")
                frm.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reply-all delegates to reply-to-sender, so only the original sender's address is filled in.
    ''' </summary>
    Private Sub mnuItemReplayToAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemReplayToAll.Click
        mnuItemReplayToSender_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Prefixes "Fw: " to the subject, so "Hello" becomes "Fw: Hello". The To box is left empty.
    ''' </summary>
    Private Sub mnuItemForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemForward.Click
        Dim tblMessage As DataTable
        Try
            If lstViewMessages.SelectedItems.Count = 1 Then
                Dim tmpId As Integer = lstViewMessages.SelectedItems.Item(0).Tag
                tblMessage = GetOneMessage(tmpId)
                Dim frm As frmCreateMessage = New frmCreateMessage(eMessageState.Forwared)
                intMessageID = tmpId
                frm.txtSubject.Text = "Fw: " & tblMessage.Rows(0).Item("msgSubject")
                frm.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Stores the id and opens the compose form in the Forwared state, without setting any of its
    ''' fields here.
    ''' </summary>
    Private Sub mnuItemForwardAsAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemForwardAsAttachment.Click
        Try
            If lstViewMessages.SelectedItems.Count = 1 Then
                Dim tmpId As Integer = lstViewMessages.SelectedItems.Item(0).Tag

                intMessageID = tmpId
                Dim frm As frmCreateMessage = New frmCreateMessage(eMessageState.Forwared)
                frm.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Opens the rules dialog without passing the selected message to it.
    ''' </summary>
    Private Sub mnuItemCreateRuleFromMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemCreateRuleFromMessage.Click
        frmMessageRules.ShowDialog()
    End Sub
    ''' <summary>
    ''' Item(0) throws when nothing is selected, and the Catch absorbs it. Key 34's text has "@@@"
    ''' replaced by the sender's address and "###" by a carriage return. On Yes, the message is
    ''' moved to the folder named "Delete Items". The list is not redrawn here.
    ''' </summary>
    Private Sub mnuItemBlockSender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemBlockSender.Click
        Try
            Dim tmpid As Integer = lstViewMessages.SelectedItems.Item(0).Tag
            Dim tblMessage As DataTable = GetOneMessage(tmpid)
            Dim strSender As String = tblMessage.Rows(0).Item("msgFrom")
            Dim strMessage As String = objGlobalKeys.GetKey(34, TORVATECLanguage.[Nothing]).Replace("@@@", strSender)
            strMessage = strMessage.Replace("###", Chr(13))
            If MessageBox.Show(strMessage, "Outlook Express", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ChangeMsgFolder("Delete Items", tmpid)
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region
    Private Sub mnuItemAboutOutlookExpress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemAboutOutlookExpress.Click
        Dim frm As New frmAboutOutLookExpress()
        frm.Show()
    End Sub
#End Region
#Region "Message"


    ''' <summary>
    ''' Load runs in a fixed order. Layout and size come first, then the folder tree and folder
    ''' list, then contacts. The list columns are reduced to From and Subject before any rows are
    ''' filled. checkToOpen, the tip table and loadSelecteditem come next. The last step lists
    ''' whatever folder intMessageFolder holds at that point, starting at the first row.
    ''' </summary>
    Private Sub frmOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetSizeOfMe()
        Application.EnableVisualStyles()
        DisableCloseButton(Me)
        cmbView.SelectedIndex = 0
        loadLayout()
        LoadFolders()
        LoadFoldersToList()
        LoadContacts()
        lstViewMessages.Columns.Clear()
        lstViewMessages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFrom, Me.colSubject})
        checkToOpen()
        tblTip = getTip()
        loadSelecteditem()
        FillMessages(intMessageFolder, 0)
    End Sub
#End Region


End Class
