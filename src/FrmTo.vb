''' <summary>
''' Lets the user pick message recipients from a folder's contacts and hands the chosen addresses
''' back through shared strings. Choosing a folder in the combo loads that folder's contacts into
''' lstContact. The To, Cc and Bcc buttons copy the selected contacts into three recipient lists,
''' each item's Tag holding the trimmed email. Ok joins the list Tags into strMessageTo,
''' strMessageCC and strMessageBCC, and Cancel blanks those strings. Adding or editing a contact
''' goes through the modal frmProperties, and the contact list is reloaded from the current folder
''' when it closes.
''' </summary>
Public Class FrmTo

    Private Sub FrmTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbContentIdentity.SelectedIndex = 1
        Dim allFolders As DataTable
        ' The folder table is bound with fld_id as the value, so SelectedValue is the folder id
        ' passed to GetByFolder below.
        allFolders = OutlookDB.getFolders()
        cmbContentIdentity.DataSource = allFolders
        cmbContentIdentity.ValueMember = "fld_id"
        cmbContentIdentity.DisplayMember = "fld_name"
        ' get contacts
        Dim myOutlookDB As New OutlookDB
        Dim allContacts As DataTable

        allContacts = OutlookDB.GetByFolder(cmbContentIdentity.SelectedValue)
        LoadContacts(allContacts)
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim frmFind As New frmFind
        ' Opens without waiting (not modal), and nothing here reads a result back from it.
        frmFind.Show()
    End Sub

    Private Sub btnCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancle.Click
        ' Clears all four shared results before closing, so the caller finds no recipients after a
        ' cancel.
        strMessageTo = ""
        strMessageCC = ""
        strMessageBCC = ""
        strMessageToID = ""
        Me.Close()
    End Sub

    Private Sub btnTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTo.Click
        For Each selectedContact As ListViewItem In lstContact.SelectedItems
            ' The contact's email (SubItems(1)) becomes the Tag, which btnOk joins into the
            ' address string.
            Dim itmTo As ListViewItem = lstMessageRecipientsTo.Items.Add(selectedContact.Text.Trim())
            itmTo.Tag = selectedContact.SubItems(1).Text.Trim()
            ' Only To items get the contact id as a second subitem, and btnOk reads it for
            ' strMessageToID; Cc and Bcc items carry no id.
            itmTo.SubItems.Add(selectedContact.Tag)
            itmTo.ImageIndex = 0
        Next
    End Sub

    Private Sub btnCc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCc.Click
        For Each selectedContact As ListViewItem In lstContact.SelectedItems
            Dim itmCc As ListViewItem = lstMessageRecipientsCc.Items.Add(selectedContact.Text.Trim())
            itmCc.Tag = selectedContact.SubItems(1).Text.Trim()
            itmCc.ImageIndex = 0
        Next
    End Sub

    Private Sub btnBcc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBcc.Click
        For Each selectedContact As ListViewItem In lstContact.SelectedItems
            Dim itmBcc As ListViewItem = lstMessageRecipientsBcc.Items.Add(selectedContact.Text.Trim())
            itmBcc.Tag = selectedContact.SubItems(1).Text.Trim()
            itmBcc.ImageIndex = 0
        Next
    End Sub

    Private Sub btnNewContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewContact.Click
        ' The shared edit mode and ids are set before the modal dialog opens, and once it returns
        ' the list is rebuilt from the selected folder.
        strEditCase = "New"
        intFolderID = 2
        intGroupID = 0
        frmProperties.ShowDialog()
        Dim myOutlookDB As New OutlookDB
        Dim allContacts As DataTable
        allContacts = OutlookDB.GetByFolder(cmbContentIdentity.SelectedValue)
        LoadContacts(allContacts)
    End Sub
    ''' <summary>
    ''' Clears and refills lstContact, one item per row: the text is the full name, subitem 1 the
    ''' email, and the Tag the cnt_id.
    ''' </summary>
    Private Sub LoadContacts(ByVal dtContacts As DataTable)
        '' load 
        lstContact.Items.Clear()
        For Each row As DataRow In dtContacts.Rows
            Dim id As Integer = row("cnt_id")
            ' The three name parts are joined with single spaces, so an empty middle name leaves
            ' two spaces, e.g. "Ann  Lee".
            Dim strname As String = row("cnt_FirstName") & " " & row("cnt_middleName") & " " & row("cnt_LastName")
            Dim ls As ListViewItem = lstContact.Items.Add(strname)

            Dim contact As New OutlookContacts
            ' Does one extra contact lookup per row just to find the email.
            OutlookDB.GetContact(id, contact)
            Dim strEmail As String = ""
            For Each oe As OutlookEmails In contact.EmailAddress
                ' The loop does not stop at a match, so if several emails are flagged default the
                ' last one wins, and with none the email stays "".
                If oe.Default = True Then
                    strEmail = oe.Email
                End If
            Next
            ls.SubItems.Add(strEmail)
            ls.Tag = id
            ls.ImageIndex = 0
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Editing acts only when exactly one contact is selected; the id comes from the item's Tag
        ' set in LoadContacts.
        If lstContact.SelectedItems.Count = 1 Then
            strEditCase = "Edit"
            intContactID = lstContact.Items(lstContact.SelectedIndices(0)).Tag
            intFolderID = 0
            intGroupID = 0
            frmProperties.ShowDialog()
            Dim myOutlookDB As New OutlookDB
            Dim allContacts As DataTable
            allContacts = OutlookDB.GetByFolder(cmbContentIdentity.SelectedValue)
            LoadContacts(allContacts)
            lstContact.Focus()
        End If
    End Sub

    Private Sub cmbContentIdentity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbContentIdentity.SelectedIndexChanged
        ' Any error from the lookup or load is swallowed, so a failed reload can leave the list
        ' empty or partly filled, since LoadContacts clears it first.
        Try
            Dim myOutlookDB As New OutlookDB
            Dim allContacts As DataTable
            allContacts = OutlookDB.GetByFolder(cmbContentIdentity.SelectedValue)
            LoadContacts(allContacts)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' Each Tag is appended with a trailing ";" and the last one is then removed. For example,
        ' a@x and b@y give "a@x;b@y;" and then "a@x;b@y". strMessageToID keeps its trailing ";".
        For Each recipientTo As ListViewItem In lstMessageRecipientsTo.Items
            strMessageTo &= recipientTo.Tag & ";"
            strMessageToID &= recipientTo.SubItems(1).Text & ";"
        Next
        ' In VB an empty string equals Nothing, so an empty To list skips the trim.
        If strMessageTo <> Nothing Then
            If strMessageTo.EndsWith(";") Then
                strMessageTo = strMessageTo.Remove(strMessageTo.Length - 1, 1)
            End If
        End If
        For Each recipientBcc As ListViewItem In lstMessageRecipientsBcc.Items
            strMessageBCC &= recipientBcc.Tag & ";"
        Next
        If strMessageBCC IsNot Nothing Then
            If strMessageBCC.EndsWith(";") Then
                strMessageBCC = strMessageBCC.Remove(strMessageBCC.Length - 1, 1)
            End If
        End If

        For Each recipientCc As ListViewItem In lstMessageRecipientsCc.Items
            strMessageCC &= recipientCc.Tag & ";"
        Next
        If strMessageCC IsNot Nothing Then
            If strMessageCC.EndsWith(";") Then
                strMessageCC = strMessageCC.Remove(strMessageCC.Length - 1, 1)
            End If
        End If
        Me.Close()
    End Sub

    Private Sub lstMessageRecipientsTo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstMessageRecipientsTo.KeyDown
        ' Delete removes every selected recipient from this list only; the other lists work the
        ' same way.
        If e.KeyData = Keys.Delete Then
            For Each recipientTo As ListViewItem In lstMessageRecipientsTo.SelectedItems
                lstMessageRecipientsTo.Items.Remove(recipientTo)
            Next
        End If
    End Sub

    Private Sub lstMessageRecipientsCc_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstMessageRecipientsCc.KeyDown
        If e.KeyData = Keys.Delete Then
            For Each recipientCc As ListViewItem In lstMessageRecipientsCc.SelectedItems
                lstMessageRecipientsCc.Items.Remove(recipientCc)
            Next
        End If
    End Sub

    Private Sub lstMessageRecipientsBcc_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstMessageRecipientsBcc.KeyDown
        If e.KeyData = Keys.Delete Then
            For Each recipientBcc As ListViewItem In lstMessageRecipientsBcc.SelectedItems
                lstMessageRecipientsBcc.Items.Remove(recipientBcc)
            Next
        End If
    End Sub

    Private Sub lstContact_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstContact.DoubleClick
        ' A double-click adds the selected contacts to the To list, the same as pressing To.
        Call btnTo_Click(sender, e)
    End Sub
End Class
