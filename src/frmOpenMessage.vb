' Shows one stored message from a folder in its own window and lets the user step to neighbouring
' messages, reply, forward, delete or copy body text. The constructor loads the folder's message
' list once into DTALlMessages and finds the opened message's row. FillMessage then reads that
' message into the fields. Previous and Next move intPosition within that cached list, update
' intCurrentMessageID and the form's Tag, and refill. Reply and forward copy the current ID into
' the shared intMessageID before opening the compose form, and each toolbar button calls its
' matching menu handler.
Imports System.ComponentModel

Public Class frmOpenMessage

    Dim DTmsg As DataTable
    Dim DTALlMessages As DataTable
    ''' <summary>
    ''' Row index into DTALlMessages of the message on screen; Previous and Next keep it between 0
    ''' and the last row.
    ''' </summary>
    Dim intPosition As Integer
    Dim intFolderID As Integer
    Dim intCurrentMessageID As Integer

    Public Sub New(ByVal FolderID As Integer, ByVal MessageID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        intFolderID = FolderID
        intCurrentMessageID = MessageID
        ' The Tag carries the message ID so ShowMe can spot a window already showing this message.
        Me.Tag = MessageID
        DTALlMessages = OutlookDB.getMessages(intFolderID)
        ' If the same ID occurs twice, the last matching row wins. If none matches, intPosition
        ' stays 0 and the next line replaces the requested ID with the first row's.
        For i As Integer = 0 To DTALlMessages.Rows.Count - 1
            If DTALlMessages.Rows(i)("msgID") = intCurrentMessageID Then
                intPosition = i
            End If
        Next
        intCurrentMessageID = CInt(DTALlMessages.Rows(intPosition)("msgID"))
        FillMessage()
        ShowMe()
    End Sub

    Private Sub ShowMe()
        ' This form is not shown yet, so it is not in OpenForms. If another window has the same
        ' Tag, that window is brought forward and this one is never shown.
        For Each FRM As Form In Application.OpenForms
            If Me.Tag = FRM.Tag Then
                FRM.Activate()
                Exit Sub
            End If
        Next
        ' Passing frmOutlookExpress as owner keeps this window above the main window.
        Me.Show(frmOutlookExpress)
    End Sub

    Private Sub conMnuMessageBody_Opening(ByVal sender As Object, ByVal e As CancelEventArgs) Handles conMnuMessageBody.Opening
        ' Copy is offered only while some body text is selected.
        If rtbMessageBody.SelectionLength = 0 Then
            cmnuItemCopy.Enabled = False
        Else
            cmnuItemCopy.Enabled = True
        End If

    End Sub

    Private Sub cmnuItemCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmnuItemCopy.Click
        My.Computer.Clipboard.SetText(rtbMessageBody.SelectedText)
    End Sub

    Private Sub cmnuItemSelectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmnuItemSelectAll.Click
        rtbMessageBody.SelectAll()
    End Sub

    Private Sub FillMessage()
        ' ReadMsg runs before the main window's list is refilled, so the refilled list sees
        ' whatever ReadMsg changed for this message.
        OutlookDB.ReadMsg(intCurrentMessageID)
        intMessageID = intCurrentMessageID
        frmOutlookExpress.FillMessages(intFolderID, 0)
        ' Every field is cleared first, so a null column cannot leave text from the previously
        ' shown message.
        txtFrom.Text = ""
        txtTo.Text = ""
        txtSubject.Text = ""
        Me.Text = ""
        lstViewAttachments.Items.Clear()
        rtbMessageBody.Text = ""

        DTmsg = OutlookDB.GetOneMessage(intCurrentMessageID)
        txtFrom.Text = " " & DTmsg.Rows(0)("msgFrom")
        txtTo.Text = " " & DTmsg.Rows(0)("msgTo")
        Dim strSubject As String = " " & DTmsg.Rows(0)("msgSubject")
        ' The leading space means an empty or blank subject is only caught after Trim. For
        ' example, an empty subject gives " ", which becomes "No Subject".
        If strSubject.Trim = "" Then
            Me.Text = "No Subject"
            txtSubject.Text = "No Subject"
        Else
            Me.Text = strSubject
            txtSubject.Text = strSubject
        End If

        If Not DTmsg.Rows(0)("msgAttachment") Is DBNull.Value Then
            ' The column holds paths separated by semicolons. The trailing one is removed so Split
            ' yields no empty last item, and each item shows only the text after its last
            ' backslash. For example, "C:\a\x.txt;D:\y.doc;" lists "x.txt" and "y.doc".
            Dim cc As String = CStr(DTmsg.Rows(0)("msgAttachment"))
            If cc.EndsWith(";") Then cc = cc.Remove(cc.Length - 1, 1)
            Dim stringSeparators() As Char = {";"c}
            Dim stringSeparators2() As Char = {"\"c}
            Dim dd As String() = cc.Split(stringSeparators)
            For Each D As String In dd
                Dim aa As String() = D.Split(stringSeparators2)
                Dim lvwItem As ListViewItem = lstViewAttachments.Items.Add(aa(aa.Length - 1))
                lvwItem.ImageIndex = 0

            Next

            cc += ";"

            ' The field panel is 137 high when attachments are listed and 110 when there are none.
            pnlFields.Height = 137
        Else
            pnlFields.Height = 110
        End If

        If Not DTmsg.Rows(0)("msgBody") Is DBNull.Value Then
            rtbMessageBody.Text = CStr(DTmsg.Rows(0)("msgBody"))
        End If
    End Sub

    Private Sub mnuItemReplayToSender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemReplayToSender.Click
        ' The compose form quotes the message intMessageID names, which another window may have
        ' changed since this one was filled.
        intMessageID = intCurrentMessageID
        ' The reply goes to the stored sender. The subject is "Re: " plus the stored subject,
        ' without the leading space that FillMessage adds for display.
        Dim Frm As New frmCreateMessage(eMessageState.Reply)
        Frm.txtTo.Text += "" & DTmsg.Rows(0)("msgFrom")
        Frm.txtSubject.Text = "Re: " & DTmsg.Rows(0)("msgSubject")
        bolIsHide = True
        Frm.Show()
    End Sub

    Private Sub mnuItemReplayToAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemReplayToAll.Click
        intMessageID = intCurrentMessageID
        ' Fills the compose form the same way the reply-to-sender handler does.
        Dim Frm As New frmCreateMessage(eMessageState.Reply)
        Frm.txtTo.Text += "" & DTmsg.Rows(0)("msgFrom")
        Frm.txtSubject.Text = "Re: " & DTmsg.Rows(0)("msgSubject")
        bolIsHide = True
        Frm.Show()
    End Sub

    Private Sub mnuItemForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemForward.Click
        intMessageID = intCurrentMessageID
        Dim Frm As New frmCreateMessage(eMessageState.Forwared)
        ' A forward leaves the recipient empty and only prefixes the subject.
        Frm.txtSubject.Text = "Fw: " & DTmsg.Rows(0)("msgSubject")
        bolIsHide = True
        Frm.Show()
    End Sub

    Private Sub mnuItemDeleteMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemDeleteMessage.Click
        If MessageBox.Show(objGlobalKeys.GetKey(41, AGCALanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            ' Folder 7 passes True as DeleteMsg's second argument, and every other folder passes
            ' False.
            If intFolderID = 7 Then
                OutlookDB.DeleteMsg(intCurrentMessageID, True)
            Else
                OutlookDB.DeleteMsg(intCurrentMessageID, False)
            End If
            frmOutlookExpress.FillMessages(intFolderID, 0)
        End If
        ' The window closes whether or not the user confirmed the delete.
        Me.Close()
    End Sub

    Private Sub mnuItemPreviousMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemPreviousMessage.Click
        ' At the first row, Previous does nothing.
        If intPosition = 0 Then
            Exit Sub
        End If
        intPosition -= 1
        intCurrentMessageID = CInt(DTALlMessages.Rows(intPosition)("msgID"))
        ' The Tag follows the new message so that a later ShowMe matches this window against it.
        Me.Tag = intCurrentMessageID
        FillMessage()
    End Sub

    Private Sub mnuItemNextMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemNextMessage.Click
        ' At the last row of the cached list, Next does nothing.
        If intPosition = DTALlMessages.Rows.Count - 1 Then
            Exit Sub
        End If
        intPosition += 1
        intCurrentMessageID = CInt(DTALlMessages.Rows(intPosition)("msgID"))
        Me.Tag = intCurrentMessageID
        FillMessage()
    End Sub

    Private Sub mnuItemAddressBook_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuItemAddressBook.Click
        frmAddressBook.Show()
    End Sub

    Private Sub mnuItemClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuItemClose.Click
        Me.Close()
    End Sub


#Region "Toolbar"
    ''' <summary>
    ''' Each toolbar button just calls the matching menu handler, so the two stay in step.
    ''' </summary>
    Private Sub btnReply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReply.Click
        mnuItemReplayToSender_Click(sender, e)
    End Sub

    Private Sub btnReplyAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplyAll.Click
        mnuItemReplayToAll_Click(sender, e)
    End Sub

    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        mnuItemForward_Click(sender, e)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        mnuItemDeleteMessage_Click(sender, e)
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        mnuItemPreviousMessage_Click(sender, e)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        mnuItemNextMessage_Click(sender, e)
    End Sub

    Private Sub btnAddresses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddresses.Click
        mnuItemAddressBook_Click(sender, e)
    End Sub
#End Region

End Class
