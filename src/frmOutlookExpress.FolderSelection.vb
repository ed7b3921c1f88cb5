' Handles the folder side of the mail window. Picking a node in the folder tree brings a panel to
' the front, sets the title image and text, loads that folder's messages through FillMessages and
' stores the folder id in intMessageFolder. checkToOpen then uses the message selection and that
' id to enable or disable message menus and toolbar buttons. Context menus set their items when
' they open, based on what lies under the mouse. Double-clicks on the contact and local-folder
' lists start a new message or reload a folder, and timer ticks slide two labels 10 pixels at a
' time.
Partial Public Class frmOutlookExpress
    Inherits System.Windows.Forms.Form

    'Outlook Express

    'Contacts

    Private Sub treeFolders_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeFolders.AfterSelect
        ' When bolActiveSelect is False the whole update is skipped. The flag is set back to True
        ' at the end either way, so a False value suppresses just one selection.
        If bolActiveSelect = True Then
            ' The match is on the node's display text, in English or Arabic. The five fixed mail
            ' folders map to ids 4 through 8, and any other node uses its Tag as the folder id.
            Select Case e.Node.Text
                Case "Outlook Express"
                    lblTitle.Image = My.Resources._12
                    pnlOut.BringToFront()
                Case "Local Folders", "مجلدات محليه"
                    lblTitle.Image = My.Resources._11
                    pnlLocalFolders.BringToFront()
                Case "Inbox", "علبة الوارد"
                    lblTitle.Image = My.Resources._10
                    pnlMailField.BringToFront()
                    ' FillMessages runs first because it selects the first message, and
                    ' checkToOpen below reads both that selection and the new intMessageFolder.
                    FillMessages(4)
                    intMessageFolder = 4
                Case "Outbox", "علبة الصادر"
                    lblTitle.Image = My.Resources._08
                    pnlMailField.BringToFront()
                    FillMessages(5)
                    intMessageFolder = 5
                Case "Sent Items", "عناصر مرسلة"
                    lblTitle.Image = My.Resources._07
                    pnlMailField.BringToFront()
                    FillMessages(6)
                    intMessageFolder = 6
                Case "Delete Items", "عناصر محذوفة"
                    lblTitle.Image = My.Resources._06
                    pnlMailField.BringToFront()
                    FillMessages(7)
                    intMessageFolder = 7
                Case "Drafts", "مسودات"
                    lblTitle.Image = My.Resources._05
                    pnlMailField.BringToFront()
                    FillMessages(8)
                    intMessageFolder = 8
                Case Else
                    lblTitle.Image = My.Resources._09
                    pnlMailField.BringToFront()
                    ' For example, a node tagged 12 loads folder 12. The "Outlook Express" and
                    ' "Local Folders" cases leave intMessageFolder and the message list as they
                    ' were.
                    FillMessages(CInt(treeFolders.SelectedNode.Tag))
                    intMessageFolder = CInt(treeFolders.SelectedNode.Tag)
            End Select
            ' This runs after the Select Case, so the message actions become enabled when the new
            ' folder has at least one message and its id is above 2.
            checkToOpen()
            lblTitle.Text = e.Node.Text

            ' The root node hides the message actions. Any other node shows them and appends its
            ' text to the caption, so Inbox gives "Outlook Express -Inbox".
            If e.Node.Text = "Outlook Express" Then
                tlbButtonReply.Visible = False
                tlbButtonReplyAll.Visible = False
                tlbButtonForward.Visible = False
                tlbButtonPrint.Visible = False
                tlbButtonDelete.Visible = False
                Me.Text = "Outlook Express"
            Else
                tlbButtonReply.Visible = True
                tlbButtonReplyAll.Visible = True
                tlbButtonForward.Visible = True
                tlbButtonPrint.Visible = True
                tlbButtonDelete.Visible = True
                Me.Text = "Outlook Express -" & e.Node.Text
            End If

            ' Tag is compared late-bound. Tag 2 is one of the two values that
            ' cmnuFolderOptions_Opening treats as an account node, and for it the new-folder items
            ' are disabled.
            If e.Node.Tag = 2 Then
                mnuItemNewFolder1.Enabled = False
                mnuItemNewFolder2.Enabled = False
                mnuItemFolder.Enabled = False
            Else
                mnuItemNewFolder1.Enabled = True
                mnuItemNewFolder2.Enabled = True
                mnuItemFolder.Enabled = True
            End If
        End If
        bolActiveSelect = True
    End Sub

    Private Sub timNextDecrease_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrNextDecrease.Tick
        ' The decrease timer takes over when the increase timer hands off, and it shrinks the
        ' label by 10 per tick until the width is no longer positive.
        If lblNext.Width > 0 Then
            lblNext.Width -= 10
        Else
            tmrNextDecrease.Enabled = False
        End If
    End Sub

    Private Sub timNextIncrease_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmNextIncrease.Tick
        ' Starting from width 0, it takes 16 ticks to reach 160. The next tick stops this timer
        ' and starts tmrNextDecrease, so the label opens and then closes.
        If lblNext.Width < 160 Then
            lblNext.Width += 10
        Else
            tmNextIncrease.Enabled = False
            tmrNextDecrease.Enabled = True
        End If
    End Sub

    Private Sub tmrPreviousDecrease_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrPreviousDecrease.Tick
        ' The label moves left 10 pixels per tick and stops once X is 34 or less.
        If lblPrevious.Location.X > 34 Then
            lblPrevious.Location = New Point(lblPrevious.Location.X - 10, lblPrevious.Location.Y)
        Else
            tmrPreviousDecrease.Enabled = False
        End If
    End Sub

    Private Sub timPreviousIncrease_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmPreviousIncrease.Tick
        'previous
        If lblPrevious.Location.X < 186 Then
            ' The label moves right 10 pixels per tick until X reaches 186, then both
            ' previous-label timers are turned off.
            lblPrevious.Location = New Point(lblPrevious.Location.X + 10, lblPrevious.Location.Y)
        Else
            tmrPreviousDecrease.Enabled = False
            tmPreviousIncrease.Enabled = False
        End If
    End Sub
    Private Sub lstSendRecive_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViewLocalFolders.SelectedIndexChanged
        ' Open is available only while an item in the local folders list is selected.
        If lstViewLocalFolders.SelectedItems.Count = 0 Then
            mnuItemOpen.Enabled = False
        Else
            mnuItemOpen.Enabled = True
        End If
    End Sub

    Private Sub cmnuFolderOptions_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmnuFolderOptions.Opening
        Try
            Dim mousePoint As New Point
            ' The node is found under the current cursor position rather than taken from
            ' SelectedNode.
            mousePoint = treeFolders.PointToClient(System.Windows.Forms.Control.MousePosition)
            Dim selectedNode As TreeNode
            selectedNode = treeFolders.GetNodeAt(mousePoint)

            ' Nodes tagged 2 or 3 get the account items in place of rename and delete. Every other
            ' node, or empty space, gets rename and delete.
            If selectedNode IsNot Nothing AndAlso (selectedNode.Tag = 2 Or selectedNode.Tag = 3) Then
                cmnuItemRenameFolder.Visible = False
                cmnuItemDeleteFolder.Visible = False

                cmnuItemRemoveAccount.Visible = True
                cmnuItemSetAsDefaultAccount.Visible = True
                cmnuItemSp2.Visible = True
                cmnuItemReadList.Visible = True
            Else
                cmnuItemRemoveAccount.Visible = False
                cmnuItemSetAsDefaultAccount.Visible = False
                cmnuItemSp2.Visible = False
                cmnuItemReadList.Visible = False

                cmnuItemRenameFolder.Visible = True
                cmnuItemDeleteFolder.Visible = True
            End If
            If selectedNode Is Nothing = False Then
                ' Nodes tagged 8 or lower, which include the fixed folders 4 through 8, cannot be
                ' renamed or deleted. A node tagged 9 can be. With no node under the cursor, both
                ' items are disabled.
                If selectedNode.Tag <= 8 Then
                    cmnuItemRenameFolder.Enabled = False
                    cmnuItemDeleteFolder.Enabled = False
                Else
                    cmnuItemRenameFolder.Enabled = True
                    cmnuItemDeleteFolder.Enabled = True
                End If
            Else
                cmnuItemRenameFolder.Enabled = False
                cmnuItemDeleteFolder.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnCloseContacts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseContacts.Click
        ' Writes False for layout entry 1 through OutlookDB, then loadLayout re-reads the stored
        ' layout so the change takes effect.
        OutlookDB.updatlayout(False, 1)
        loadLayout()
    End Sub
    Private Sub btnCloseFolderPanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseFolderPanel.Click
        ' Works the same way as the contacts close button, but for layout entry 6.
        OutlookDB.updatlayout(False, 6)
        loadLayout()
    End Sub
    Private Sub frmOutlookExpress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Any error from the Alt key processing is swallowed, so a key press never raises out
            ' of this handler.
            Me.ProcessCmdKey(Nothing, Keys.Alt)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lstViewContacts_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstViewContacts.KeyDown
        ' The Delete key reuses the context-menu delete handler and passes the key arguments as
        ' its event arguments.
        If e.KeyData = Keys.Delete Then
            cmnuItemDeleteContact_Click(sender, e)
        End If
    End Sub

    Private Sub lstViewContacts_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViewContacts.DoubleClick
        ' Only a single selection opens a message. If several addresses are flagged Default, the
        ' last one wins. If none is flagged, mail stays empty and nothing is added to To.
        If lstViewContacts.SelectedIndices.Count = 1 Then
            Dim contact As New OutlookContacts
            OutlookDB.GetContact(CInt(lstViewContacts.SelectedItems(0).Tag), contact)
            Dim mail As String = ""
            For Each address As OutlookEmails In contact.EmailAddress
                If address.[Default] = True Then mail = address.Email
            Next
            Dim c As New frmCreateMessage(eMessageState.[New])
            ' The address is appended with &=, so it joins whatever text the new form already
            ' holds in To.
            c.txtTo.Text &= mail
            c.Show()
        End If
    End Sub

    Private Sub lstViewSendAndRecive_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViewLocalFolders.DoubleClick
        If lstViewLocalFolders.SelectedItems.Count = 1 Then
            Dim msgIndex As Integer = 0
            ' The index of the currently selected message is passed as the second argument. The
            ' folder id comes from the double-clicked item's Tag.
            If lstViewMessages.SelectedItems.Count > 0 Then msgIndex = lstViewMessages.SelectedItems(0).Index
            FillMessages(lstViewLocalFolders.SelectedItems(0).Tag, msgIndex)
        End If
        ' This runs even when the double-click selected nothing, and then it only updates the
        ' title for whichever item is still selected.
        loadSelecteditem()
    End Sub
    Private Sub cmnuItemMessagesColumns_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmnuItemMessagesColumns.Opening
        Try
            Dim mousePoint As Point
            mousePoint = lstViewMessages.PointToClient(System.Windows.Forms.Control.MousePosition)
            Dim rcHeader As Rectangle
            ' The column header is approximated as the top 15 pixels of the list. Inside that band
            ' every column item is shown, and anywhere else all of them are hidden.
            rcHeader = New Rectangle(0, 0, lstViewMessages.Width, 15)
            If rcHeader.Contains(mousePoint) Then
                For Each item As ToolStripItem In cmnuItemMessagesColumns.Items
                    item.Visible = True
                Next
            Else
                For Each item As ToolStripItem In cmnuItemMessagesColumns.Items
                    item.Visible = False
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmnuItemMessageProperties_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmnuItemMessageProperties.Opening
        Try
            Dim mousePoint As New Point(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y)
            mousePoint = lstViewMessages.PointToClient(mousePoint)

            ' All items are made visible first, then hidden again when no message is selected.
            For Each item As Object In cmnuItemMessageProperties.Items
                item.Visible = True
            Next
            If lstViewMessages.SelectedItems.Count = 0 Then
                For Each item As Object In cmnuItemMessageProperties.Items
                    item.Visible = False
                Next
            Else

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmnuItemCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemCopy.Click
        ' conMnuMessageBody_Opening disables this item when nothing is selected, so when it is
        ' reached through the menu there is always selected text to copy.
        My.Computer.Clipboard.SetText(rtbMessageBody.SelectedText)
    End Sub

    Private Sub cmnuItemSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemSelectAll.Click
        rtbMessageBody.SelectAll()
    End Sub

    Private Sub conMnuMessageBody_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles conMnuMessageBody.Opening
        If rtbMessageBody.SelectionLength = 0 Then cmnuItemCopy.Enabled = False Else cmnuItemCopy.Enabled = True
    End Sub
    Private Sub lstViewMessages_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstViewMessages.MouseDown
        Try
            ' A left single click on a selection starts a drag. A double click is forwarded to
            ' lstViewMessages_DoubleClick.
            If lstViewMessages.SelectedItems.Count > 0 Then
                If e.Button = Windows.Forms.MouseButtons.Right Then
                    Dim mousePoint As New Point
                    mousePoint.X = e.X
                    mousePoint.Y = e.Y
                Else
                    Select Case e.Clicks
                        Case 1
                            If e.Button = Windows.Forms.MouseButtons.Left Then
                                Dim msgid As String = ""
                                For Each lviMessage As ListViewItem In lstViewMessages.SelectedItems
                                    ' The last subitem holds msgID because FillMessages appends it
                                    ' after the column subitems. Messages 15 and 22 give "15;22;".
                                    msgid &= lviMessage.SubItems(lviMessage.SubItems.Count - 1).Text & ";"
                                Next
                                lstViewMessages.DoDragDrop(msgid, DragDropEffects.Move)
                            End If
                        Case 2
                            lstViewMessages_DoubleClick(sender, e)
                    End Select

                End If
            Else

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Actions are enabled only when a message is selected and intMessageFolder is above 2. The
    ''' TypeOf check skips separators. New Message, New Message Using and Find are never changed
    ''' here, so they stay usable in both cases.
    ''' </summary>
    Private Sub checkToOpen()
        If lstViewMessages.SelectedItems.Count > 0 And intMessageFolder > 2 Then
            mnuItemOpen.Enabled = True
            For Each m As Object In mnuItemMessage.DropDownItems
                If TypeOf m Is ToolStripDropDownItem Then
                    If m IsNot mnuItemNewMessage And m IsNot mnuItemNewMessageUsing Then
                        m.Enabled = True
                    End If
                End If
            Next
            For Each m As Object In mnuItemEdit.DropDownItems
                If TypeOf m Is ToolStripDropDownItem Then
                    If m IsNot mnuItemFind Then
                        m.Enabled = True
                    End If
                End If
            Next
            tlbButtonReply.Enabled = True
            tlbButtonReplyAll.Enabled = True
            tlbButtonForward.Enabled = True
            tlbButtonPrint.Enabled = True
            tlbButtonDelete.Enabled = True
        Else
            mnuItemOpen.Enabled = False
            For Each m As Object In mnuItemMessage.DropDownItems
                If TypeOf m Is ToolStripDropDownItem Then
                    If m IsNot mnuItemNewMessage And m IsNot mnuItemNewMessageUsing Then
                        m.Enabled = False
                    End If
                End If
            Next
            For Each m As Object In mnuItemEdit.DropDownItems
                If TypeOf m Is ToolStripDropDownItem Then
                    If m IsNot mnuItemFind Then
                        m.Enabled = False
                    End If
                End If
            Next
            tlbButtonReply.Enabled = False
            tlbButtonReplyAll.Enabled = False
            tlbButtonForward.Enabled = False
            tlbButtonPrint.Enabled = False
            tlbButtonDelete.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' The first five items of lstViewLocalFolders are mapped by position to the same titles and
    ''' images as the tree's Inbox-to-Drafts cases. The list must hold items at those indices. Only
    ''' the title and panel change, not intMessageFolder.
    ''' </summary>
    Public Sub loadSelecteditem()
        If lstViewLocalFolders.Items(0).Selected Then
            lblTitle.Image = My.Resources._10
            lblTitle.Text = "Inbox"
            pnlMailField.BringToFront()
        ElseIf lstViewLocalFolders.Items(1).Selected Then
            lblTitle.Image = My.Resources._08
            lblTitle.Text = "Outbox"
            pnlMailField.BringToFront()
        ElseIf lstViewLocalFolders.Items(2).Selected Then
            lblTitle.Image = My.Resources._07
            lblTitle.Text = "Sent Items"
            pnlMailField.BringToFront()
        ElseIf lstViewLocalFolders.Items(3).Selected Then
            lblTitle.Image = My.Resources._06
            lblTitle.Text = "Delete Items"
            pnlMailField.BringToFront()
        ElseIf lstViewLocalFolders.Items(4).Selected Then
            lblTitle.Image = My.Resources._05
            lblTitle.Text = "Drafts"
            pnlMailField.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Builds one list row per message from OutlookDB.getMessages. Each column's header text is
    ''' passed to getColHeder, and element 1 of its result names the data column to read.
    ''' </summary>
    Public Sub FillMessages(ByVal intFolderID As Integer, Optional ByVal intSelectedItem As Integer = 0)
        '' intSelectedItem is the index of selected item before doubleclick
        '' it will be zero if user newly clicks the inbox
        Try
            ' Clearing the list first keeps row i of the table in line with item i of the list,
            ' which the Items(i) lookups below depend on.
            lstViewMessages.Items.Clear()
            lblTo.Text = Nothing
            lblFrom.Text = Nothing
            lblSubject.Text = Nothing
            Dim allMessages As DataTable = OutlookDB.getMessages(intFolderID)
            For i As Integer = 0 To allMessages.Rows.Count - 1
                '' to get the columns headers
                For c As Integer = 0 To lstViewMessages.Columns.Count - 1
                    Dim clsMassageTo As String = lstViewMessages.Columns(c).Text
                    If c = 0 Then
                        ' Column 0 creates the item, and its icon shows the msgRead flag: 4 when
                        ' read, 5 when unread.
                        Dim lviMessage As ListViewItem = lstViewMessages.Items.Add("" & allMessages.Rows(i).Item(getColHeder(clsMassageTo)(1)))
                        If CBool(allMessages.Rows(i).Item("msgRead")) = True Then
                            lviMessage.ImageIndex = 4
                        Else
                            lviMessage.ImageIndex = 5
                        End If
                    Else
                        ' The other columns add subitems in header order, so the subitems follow
                        ' the visible column order.
                        lstViewMessages.Items(i).SubItems.Add("" & allMessages.Rows(i).Item(getColHeder(clsMassageTo)(1)))
                    End If
                Next
                ' msgID is added as one more subitem beyond the columns and also stored in Tag.
                ' The drag code reads it from the last subitem.
                lstViewMessages.Items(i).SubItems.Add("" & allMessages.Rows(i).Item("msgID"))
                lstViewMessages.Items(i).Tag = allMessages.Rows(i).Item("msgID")
            Next
            ' Selecting the first message gives checkToOpen a selection to act on after a folder
            ' loads.
            If lstViewMessages.Items.Count > 0 Then
                lstViewMessages.Items(0).Selected = True
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
