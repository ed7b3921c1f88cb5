' Builds and drives the main mail window's folder tree, contact list and message list from the
' OutlookDB tables, and applies the saved layout flags to its panels and toolbars. Folder rows
' become tree nodes and list items whose Tag holds fld_ID, and later handlers compare those tags
' with fixed ids (3, 5, 7, 8) to decide whether to delete, move, refuse or compose. The drag
' handlers work as a set: DragOver selects the node under the cursor, DragDrop moves the dropped
' message ids into that node's folder and stores it in intMessageFolder, and FillAfterDrop refills
' the list from that field on the next idle pass. Focus handlers record the active control and
' enable or disable the New Folder menu items, and the context-menu handlers forward to the main
' menu handlers.
#Region " Imports "
Imports System.Data.OleDb
#End Region

Partial Public Class frmOutlookExpress
    Inherits System.Windows.Forms.Form

#Region " Declarations "
    ''' <summary>
    ''' Rebuilds the whole folder tree from the folder table, then expands every node. Any exception
    ''' is caught and ignored, so a failure leaves the tree with whatever nodes were added before
    ''' it.
    ''' </summary>
    Public Sub LoadFolders()
        Try
            Dim i As Integer
            treeFolders.Nodes.Clear()
            Dim dtFolders As DataTable = OutlookDB.GetOutFolders()

            For i = 0 To dtFolders.Rows.Count - 1
                ' A parent id of 0 marks a top-level folder; every other row is attached beneath
                ' the node returned for its parent id.
                If dtFolders.Rows(i)("fld_Parent") = 0 Then
                    Dim NwSubNode As New TreeNode
                    NwSubNode = treeFolders.Nodes.Add(dtFolders.Rows(i)("fld_Name"))
                    ' The tag carries the folder id that DeleteFolder, DragDrop and other handlers
                    ' compare against fixed ids.
                    NwSubNode.Tag = dtFolders.Rows(i)("fld_ID")
                    NwSubNode.ImageIndex = dtFolders.Rows(i)("fld_img")
                    NwSubNode.SelectedImageIndex = dtFolders.Rows(i)("fld_img")
                Else
                    Dim NwSubNodeParent As New TreeNode
                    ' The lookup is handed the tree as built so far in this loop, so the new node
                    ' goes under whatever node it returns for that parent id at this point.
                    NwSubNodeParent = InternetDB.GetParentNode(dtFolders.Rows(i)("fld_Parent"), treeFolders)
                    Dim NwSubNode As New TreeNode
                    NwSubNode = NwSubNodeParent.Nodes.Add(CStr(dtFolders.Rows(i)("fld_Name")))
                    NwSubNode.Tag = dtFolders.Rows(i)("fld_ID")
                    NwSubNode.ImageIndex = dtFolders.Rows(i)("fld_img")
                    NwSubNode.SelectedImageIndex = dtFolders.Rows(i)("fld_img")
                End If
            Next
            ' Nodes is a collection and is not Nothing even when no rows were read, so the tree is
            ' expanded on every successful pass.
            If treeFolders.Nodes IsNot Nothing Then
                treeFolders.ExpandAll()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ' Load contacts to be display on the listview from database
    Public Sub LoadContacts()
        Try
            lstViewContacts.Items.Clear()
            Dim dtblContacts As DataTable = OutlookDB.GetAllContacts()

            For Each dr As DataRow In dtblContacts.Rows
                ' The three name parts are always joined with single spaces, so an empty middle
                ' name leaves two spaces between first and last name.
                Dim contactName As String = dr("cnt_FirstName") & " " & dr("cnt_middleName") & " " & dr("cnt_LastName")
                Dim lstItem As ListViewItem = lstViewContacts.Items.Add(contactName)
                lstItem.Tag = dr("cnt_id")
                ' Every contact uses the first image in the list's image list.
                lstItem.ImageIndex = 0
            Next
        Catch ex As Exception
        End Try
    End Sub
    ' Configuration to set columns of listview and latter set it up.
    Public Function getColHeder(ByVal strColText As String) As ArrayList
        ' Returns a two-item ArrayList: item 0 is the form's column header for the heading text
        ' and item 1 is the message field name used as its tag. If no case matches, item 0 is this
        ' new empty header and item 1 is the empty tag.
        Dim objColumn As New ColumnHeader
        Dim strTag As String = ""
        ' Removing the "< " and "> " markers lets a heading that carries one still match. For
        ' example, "< From" becomes "From" and yields colFrom with "msgFrom".
        strColText = strColText.Replace("< ", "")
        strColText = strColText.Replace("> ", "")
        Select Case strColText
            Case "!"
                objColumn = colPriority
                strTag = "msgProirity"
            Case "Attachment", "&"
                objColumn = colAttachment
                strTag = "msgAttachment"
            Case "Flag", "%"
                objColumn = colFlag
                strTag = "msfFalg"
            ' Each column accepts either its English heading or the alternative heading text given
            ' beside it.
            Case "From", "من"
                objColumn = colFrom
                strTag = "msgFrom"
            Case "Subject", "موضوع"
                objColumn = colSubject
                strTag = "msgSubject"
            Case "Received", "إستلام"
                objColumn = colRecevied
                strTag = "msgRecieved"
            Case "Accounts", "حساب"
                objColumn = colAccounts
                strTag = "msgAccount"
            Case "Size", "حجم"
                objColumn = colSize
                strTag = "msgSize"
            Case "Sent", "تاريخ الارسال"
                objColumn = colSent
                strTag = "msgSent"
            Case "To", "إلى"
                objColumn = colTo
                strTag = "msgTo"
            Case "Watch/Ignore", "مراقبة و تجاهل"
                objColumn = colWatchIgnore
                strTag = "msgWatchIgnor"
            Case "msgID"
                objColumn = colMsgId
                strTag = "msgID"
        End Select
        Dim objArrayList As New ArrayList
        objArrayList.Add(objColumn)
        objArrayList.Add(strTag)
        Return objArrayList
    End Function
    ' Load the folders to be display on the list view from database 
    Private Sub LoadFoldersToList()
        Try
            lstViewLocalFolders.Items.Clear()

            Dim i As Integer
            Dim dtFolders As DataTable = OutlookDB.GetOutFolders()
            ' The loop starts at index 2, so the first two rows of the folder table never appear
            ' in the local-folders list.
            For i = 2 To dtFolders.Rows.Count - 1
                Dim lstItem As ListViewItem = lstViewLocalFolders.Items.Add(dtFolders.Rows(i)("fld_Name"))
                lstItem.ImageIndex = dtFolders.Rows(i)("fld_img")
                lstItem.Tag = dtFolders.Rows(i)("fld_ID")
            Next
        Catch ex As Exception

        End Try
    End Sub
    ' Load layout of outlookclient from databae.
    Public Sub loadLayout()
        Try
            ' The layout table is read by row position, not by key: rows 1 to 4 and 6 drive single
            ' controls, and rows 0 and 5 together choose how the local-folders split panel is
            ' shown. At least seven rows are needed, otherwise the exception is swallowed and the
            ' remaining settings are not applied.
            Dim dtLayout As DataTable = OutlookDB.getLayout()
            If Not (dtLayout Is Nothing) Then
                ' The stored flag means the panel is shown, so it is negated to get the collapsed
                ' state.
                spnlTools.Panel1Collapsed = Not (dtLayout.Rows(1)("layout_status"))
                tlbHowToView.Visible = dtLayout.Rows(2)("layout_status")
                tlTitle.Visible = dtLayout.Rows(3)("layout_status")
                stsOutlook.Visible = dtLayout.Rows(4)("layout_status")
                OutlookToolBar.Visible = dtLayout.Rows(6)("layout_status")
                ' Both flags off hides the split panel entirely and collapses the side area.
                If Not dtLayout.Rows(0)("layout_status") And Not dtLayout.Rows(5)("layout_status") Then
                    spnlLocalFolders.Visible = False
                    pnlFoldersAndContactssAndContacts.Panel1Collapsed = True
                    spnlLocalFolders.Panel1.Dock = DockStyle.None
                    spnlLocalFolders.Panel2.Dock = DockStyle.None
                ElseIf dtLayout.Rows(0)("Layout_status") And Not dtLayout.Rows(5)("layout_status") Then
                    spnlLocalFolders.Visible = True
                    spnlLocalFolders.Panel2.Show()
                    spnlLocalFolders.Panel1.Hide()
                    spnlLocalFolders.Panel2.Dock = DockStyle.Fill
                    pnlFoldersAndContactssAndContacts.Panel1Collapsed = False
                ElseIf Not (dtLayout.Rows(0)("layout_status") And dtLayout.Rows(5)("layout_status")) Then
                    spnlLocalFolders.Visible = True
                    spnlLocalFolders.Panel1.Show()
                    spnlLocalFolders.Panel2.Hide()
                    spnlLocalFolders.Panel1.Dock = DockStyle.Fill
                    pnlFoldersAndContactssAndContacts.Panel1Collapsed = False
                Else
                    ' Both flags on shows both halves, and the split panel itself fills its
                    ' container.
                    spnlLocalFolders.Visible = True
                    spnlLocalFolders.Panel1.Show()
                    spnlLocalFolders.Panel2.Show()
                    spnlLocalFolders.Dock = DockStyle.Fill
                    spnlLocalFolders.Panel1.Dock = DockStyle.None
                    spnlLocalFolders.Panel2.Dock = DockStyle.None
                    pnlFoldersAndContactssAndContacts.Panel1Collapsed = False
                End If

                ' The view combo box always follows the visibility of its toolbar.
                If tlbHowToView.Visible = True Then
                    cmbView.Visible = True
                Else
                    cmbView.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Alt+F4 is intercepted: a localized text (key 35, with "###" turned into line breaks) is
        ' shown and True is returned. This marks the key as handled, so the default close action
        ' does not run.
        If (keyData = (Keys.F4 Or Keys.Alt)) Then
            TorvatecMessage.Show(objGlobalKeys.GetKey(35, TORVATECLanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", MessageBoxIcon.None, MsgBoxStyle.Exclamation, False)
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
#End Region
#Region " Functions For Treeview "
    ' Delete folder from database
    Private Sub DeleteFolder()
        ' Only folders with an id above 8 are affected. A folder whose parent node has tag 7 is
        ' deleted from the database after confirmation; any other folder is moved under folder 7
        ' instead. Both paths reload the tree so the node list matches the database.
        Try
            Dim strQuestion() As String
            Dim strFolderName As String = treeFolders.SelectedNode.Text
            Dim intFolderId = treeFolders.SelectedNode.Tag
            If Not treeFolders.SelectedNode Is Nothing Then
                If intFolderId > 8 Then
                    If treeFolders.SelectedNode.Parent.Tag = 7 Then
                        Dim strMsg As String
                        ' The localized question is split on "@" so the folder name can be
                        ' inserted between the halves. For "A@B" the message is A + name + B; with
                        ' no "@" only the text before it is shown.
                        strQuestion = objGlobalKeys.GetKey(36, TORVATECLanguage.[Nothing]).Split("@")
                        If strQuestion.Length > 1 Then
                            strMsg = strQuestion(0) + strFolderName + strQuestion(1)
                        Else
                            strMsg = strQuestion(0)
                        End If
                        strMsg = strMsg.Replace("###", vbCrLf)
                        If MessageBox.Show(strMsg, "Outlook Express", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                            OutlookDB.DeleteOutFolder(intFolderId)
                            LoadFolders()
                        End If
                    Else
                        Dim strMsg As String
                        ' This text marks the folder name position with "@@@" rather than "@", and
                        ' both texts use "###" for line breaks.
                        strMsg = objGlobalKeys.GetKey(37, TORVATECLanguage.[Nothing]).Replace("@@@", strFolderName)
                        strMsg = strMsg.Replace("###", vbCrLf)
                        If MessageBox.Show(strMsg, "Outlook Express", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                            OutlookDB.MoveFolder(intFolderId, 7)
                            LoadFolders()
                        End If
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region " Size Of Me "
    Private Sub SetSizeOfMe()
        ' Places the form at the screen's top-left corner at full screen width. The height leaves
        ' room for frmQuestion's height plus 30 pixels.
        Me.Location = New Point(0, 0)
        Me.Width = My.Computer.Screen.Bounds.Width
        Me.Height = My.Computer.Screen.Bounds.Height - frmQuestion.Height - 30
    End Sub
#End Region

    Private Sub treeFolders_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treeFolders.DragOver
        Try
            ' Drag coordinates are in screen space and must be converted before GetNodeAt can find
            ' the node under the cursor.
            Dim curTargetPoint As Point = New Point(e.X, e.Y)
            curTargetPoint = treeFolders.PointToClient(curTargetPoint)
            Dim selectNode As TreeNode = treeFolders.GetNodeAt(curTargetPoint)
            ' The flag is cleared around the drag-driven selection and set back to True on every
            ' path, including when no node is under the cursor and Expand throws.
            bolActiveSelect = False
            treeFolders.SelectedNode = selectNode
            selectNode.Expand()
            ' Move is offered only for text data when the source allows exactly Move, matching
            ' DragEnter; otherwise the effect is left unchanged.
            If e.Data.GetDataPresent(DataFormats.StringFormat) And e.AllowedEffect = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            End If
            bolActiveSelect = True
        Catch ex As Exception
            bolActiveSelect = True
        End Try
    End Sub
    Private Sub treeFolders_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treeFolders.DragEnter
        If e.Data.GetDataPresent(DataFormats.StringFormat) And e.AllowedEffect = DragDropEffects.Move Then
            ' Focusing the tree on entry also raises GotFocus, which records the tree as the
            ' active control.
            treeFolders.Focus()
            e.Effect = DragDropEffects.Move
        End If
    End Sub

    Private Sub treeFolders_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles treeFolders.KeyDown
        ' Delete goes through the same handler as the Delete menu item, which is also used by the
        ' message list's Delete key.
        If e.KeyData = Keys.Delete Then
            mnuItemDelete_Click(sender, e)
        End If
    End Sub

    Private Sub treeFolders_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles treeFolders.GotFocus
        ' Records the tree as the active control. The New Folder items stay enabled only until the
        ' tree loses focus.
        conActiveControl = treeFolders
        mnuItemNewFolder1.Enabled = True
        mnuItemNewFolder2.Enabled = True
    End Sub

    Private Sub treeFolders_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles treeFolders.LostFocus
        mnuItemNewFolder1.Enabled = False
        mnuItemNewFolder2.Enabled = False
    End Sub

    Private Sub treeFolders_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles treeFolders.DragDrop
        Try
            Dim messages As String = ""
            If e.Data.GetDataPresent(DataFormats.StringFormat) Then
                ' The dropped text is a list of message ids, each followed by ";".
                messages = e.Data.GetData(DataFormats.Text).ToString()
            End If
            If messages <> "" Then
                Dim curTargetPoint As Point = New Point(e.X, e.Y)
                curTargetPoint = treeFolders.PointToClient(curTargetPoint)
                Dim selectNode As TreeNode = treeFolders.GetNodeAt(curTargetPoint)
                If Not selectNode Is Nothing Then
                    ' Folder id 5 refuses the drop, and ids 3 and below open a new message window
                    ' instead of moving anything.
                    If selectNode.Tag = 5 Then
                        e.Effect = DragDropEffects.None
                    ElseIf selectNode.Tag <= 3 Then
                        Dim frmCreate As New frmCreateMessage(eMessageState.New)
                        frmCreate.Show()
                    Else
                        ' The last character is dropped before splitting, which removes the
                        ' trailing separator. For example, "12;15;" becomes "12;15" and moves
                        ' messages 12 and 15 to the target folder.
                        messages = Microsoft.VisualBasic.Left(messages, Len(messages) - 1)
                        Dim ArrMessage As String() = messages.Split(";")
                        For Each st As String In ArrMessage
                            OutlookDB.MoveMsg(st, selectNode.Tag)
                        Next
                        ' Populate the Messages
                        intMessageFolder = treeFolders.SelectedNode.Tag
                        ' The list's refill is deferred to the Idle handler below instead of being
                        ' done here.
                        lstViewMessages.Focus()
                        AddHandler Application.Idle, AddressOf FillAfterDrop
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The drop arrives while the list is still handling the press that began the drag, which
    ''' breaks on a refilled list; so the list is refilled once the program is idle again.
    ''' </summary>
    Private Sub FillAfterDrop(ByVal sender As Object, ByVal e As EventArgs)
        ' The handler unhooks itself before refilling, so each drop causes one refill rather than
        ' one on every later idle pass.
        RemoveHandler Application.Idle, AddressOf FillAfterDrop
        ' The folder comes from intMessageFolder, which the drop handler or lnkReadMail sets
        ' before this runs.
        FillMessages(intMessageFolder, 0)
    End Sub

    Private Sub lstViewMessages_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstViewMessages.KeyDown
        If e.KeyData = Keys.Delete Then
            mnuItemDelete_Click(sender, e)
        End If
    End Sub

    Private Sub lstViewMessages_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViewMessages.SelectedIndexChanged
        Try
            ' The preview is updated only for a single selection, and a tag of 0 is treated as a
            ' row without a message.
            checkToOpen()
            If lstViewMessages.SelectedItems.Count = 1 Then
                Dim msgID As Integer = CInt(lstViewMessages.SelectedItems(0).Tag)
                If msgID = 0 Then
                    Return
                End If
                Dim dtblMsg As DataTable = OutlookDB.GetOneMessage(msgID)
                lblFrom.Text = "" & dtblMsg.Rows(0)("msgFrom")
                lblTo.Text = "" & dtblMsg.Rows(0)("msgTo")
                lblSubject.Text = "" & dtblMsg.Rows(0)("msgSubject")
                ' The body is checked for DBNull separately and the box is cleared, so the
                ' previous message's text does not remain.
                If Not dtblMsg.Rows(0)("msgBody") Is DBNull.Value Then
                    rtbMessageBody.Text = dtblMsg.Rows(0)("msgBody")
                Else
                    rtbMessageBody.Clear()
                End If
                ' intMsgId is updated only after the preview fields are filled, so a failed lookup
                ' leaves the previous id in place.
                intMsgId = msgID
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lstViewMessages_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lstViewMessages.ColumnClick
        ' Sorting is delegated to ListViewComparer with the clicked header, its index and the
        ' list, starting from SortOrder.None.
        Call ListViewComparer.ColSorter(lstViewMessages.Columns(e.Column), e.Column, lstViewMessages, SortOrder.None)
    End Sub

    Private Sub lstViewMessages_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViewMessages.GotFocus
        conActiveControl = lstViewMessages
    End Sub

    Private Sub lstViewMessages_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViewMessages.DoubleClick
        mnuItemOpen_Click(sender, e)
    End Sub

    Private Sub lstViewMessages_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstViewMessages.DragEnter
        ' Any drag over the message list is offered Move, without checking the data format.
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            ' The timer is enabled before the upper-limit check, so it starts even when the index
            ' is already at the cap.
            tmNextIncrease.Enabled = True
            ' The tip index stops at 98. For example, from 97 one click shows row 98, and further
            ' clicks return without changing the text.
            If intCountTip >= 98 Then
                Return
            End If
            intCountTip += 1
            ' The Arabic text comes from the lang_ar column, and other languages read
            ' tooltip_Text.
            lblTipsInfo.Text = tblTip.Rows(intCountTip)("lang_ar")
        Else
            tmNextIncrease.Enabled = True
            If intCountTip >= 98 Then
                Return
            End If
            intCountTip += 1
            lblTipsInfo.Text = tblTip.Rows(intCountTip)("tooltip_Text")

        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            ' The index cannot go below 0. Unlike btnNext, the timer here is enabled only after a
            ' step back has actually happened.
            If intCountTip <= 0 Then
                Return
            End If
            intCountTip -= 1
            lblTipsInfo.Text = tblTip.Rows(intCountTip)("lang_ar")
            tmPreviousIncrease.Enabled = True
        Else
            If intCountTip <= 0 Then
                Return
            End If
            intCountTip -= 1
            lblTipsInfo.Text = tblTip.Rows(intCountTip)("tooltip_Text")
            tmPreviousIncrease.Enabled = True

        End If
    End Sub

    Private Sub lnkTips_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkTips.ButtonClick
        ' The tips panel and its link are shown and hidden oppositely, and btnCloseTips_Click
        ' reverses this.
        pnlTipsOfDay.Visible = True
        lnkTips.Visible = False
    End Sub

    Private Sub btnCloseTips_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseTips.Click
        pnlTipsOfDay.Visible = False
        lnkTips.Visible = True
    End Sub

    Private Sub lnkFindMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkFindMessage.Click
        frmFindMessage.Show()
    End Sub

    Private Sub lnkFindPeople_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFindPeople.LinkClicked
        frmFind.Show()
    End Sub

    Private Sub lnkOpentheAddress_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOpentheAddress.LinkClicked
        frmAddressBook.Show()
    End Sub

    Private Sub lnkReadMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkReadMail.LinkClicked
        lblTitle.Image = My.Resources._10
        ' Opening the mail view fills the list from folder 4 and stores 4 in intMessageFolder, so
        ' later refills use the same folder.
        pnlMailField.BringToFront()
        mnuItemNewFolder1.Enabled = True
        mnuItemNewFolder2.Enabled = True
        FillMessages(4, 0)
        intMessageFolder = 4
    End Sub

    Private Sub cmnuItemOpenMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemOpenMessage.Click
        ' Each context-menu item forwards to its main-menu handler, so both menus share one
        ' implementation.
        mnuItemOpen_Click(sender, e)
    End Sub

    Private Sub cmnuItemReplyToSender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemReplyToSender.Click
        mnuItemReplayToSender_Click(sender, e)
    End Sub

    Private Sub cmnuItemReplyToAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemReplyToAll.Click
        mnuItemReplayToAll_Click(sender, e)
    End Sub

    Private Sub cmnuItemForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemForward.Click
        mnuItemForward_Click(sender, e)
    End Sub

    Private Sub cmnuItemForwardAsAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemForwardAsAttachment.Click
        mnuItemForwardAsAttachment_Click(sender, e)
    End Sub

    Private Sub cmnuItemMarkAsRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemMarkAsRead.Click
        mnuItemMarkAsRead_Click(sender, e)
    End Sub

    Private Sub cmnuItemMarkAsUnread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemMarkAsUnread.Click
        mnuItemMarkAsUnread_Click(sender, e)
    End Sub

    Private Sub cmnuItemMoveToFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemMoveToFolder.Click
        ' The edit form is set up with a title and prompt for moving messages before it is shown.
        frmEdit.Text = "Move"
        frmEdit.lblInfo.Text = "Move the item(s) to selected Folder:"
        frmEdit.Show()
    End Sub
End Class
