''' <summary>
''' A dialog that builds a new contact group under the folder in intParentNode. Members are listed
''' in lstvGroupMembers, and each item's Tag holds a contact ID. Members come either from the FrmTo
''' picker, which returns IDs through the shared strMessageToID, or from a name and email typed into
''' this form, which creates a contact at once. On OK the group is inserted first, and every listed
''' contact is then moved into the newest group and into intParentNode. Module-level globals such as
''' strEditCase, intFolderID, intGroupID and intContactID pass the edit mode to frmProperties.
''' </summary>
Public Class FrmPropertiesGroup
    ''' <summary>
    ''' The folder ID set before the form is shown; the group is inserted under it, and both new and
    ''' moved contacts are placed in it.
    ''' </summary>
    Public intParentNode As Integer

    Private Sub FrmPropertiesGroup_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtGroupName.Focus()

    End Sub

    Private Sub FrmPropertiesGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A name that is blank after trimming shows a warning, and the form stays open with
        ' nothing saved.
        If txtGroupName.Text.Trim = "" Then
            MessageBox.Show(objGlobalKeys.GetKey("key_empty_groupName", AGCALanguage.[Nothing]), "Address Book", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The insert must come before the loop, because each member's group is read back
            ' through getLastGroup.
            OutlookDB.insertGroup(txtGroupName.Text.Trim, intParentNode)
            For Each lst As ListViewItem In lstvGroupMembers.Items
                Call OutlookDB.ChangeGroup(lst.Tag, OutlookDB.getLastGroup)
                Call OutlookDB.ChangeContactFolder(lst.Tag, intParentNode)
            Next
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only the shared group name is cleared; contacts already created by btnAdd stay in the
        ' database.
        strGroupeName = Nothing
        Me.Close()
    End Sub

    Private Sub btnSelectMembers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectMembers.Click
        ' The shared picker is relabelled for member selection, with the English text for English
        ' and the Arabic text otherwise.
        If objGlobalCandidate.CAN_Language = Language.English Then
            FrmTo.btnTo.Text = "Select->"
            FrmTo.Label1.Text = "Members"
        Else
            FrmTo.btnTo.Text = "اختيار -> "
            FrmTo.Label1.Text = "لاعضاء"
        End If
        ' Cc and Bcc are hidden and the To list is lengthened to fill the space.
        FrmTo.btnCc.Visible = False
        FrmTo.btnBcc.Visible = False
        FrmTo.lstMessageRecipientsTo.Height = 222
        FrmTo.lstMessageRecipientsTo.BringToFront()

        ' The value is cleared before the dialog so that a value still empty afterwards means
        ' nothing was chosen.
        strMessageToID = ""
        FrmTo.ShowDialog()
        FrmTo.Dispose()
        If strMessageToID <> "" Then
            Dim str() As String = strMessageToID.Split(";")
            ' The IDs end with a ";", so Split leaves an empty last element that the loop skips.
            ' For "5;9;" the parts are {"5","9",""} and only indexes 0 and 1 are read.
            For I As Integer = 0 To str.Length - 2
                Dim objContact As New OutlookContacts
                OutlookDB.GetContact(str(I), objContact)
                Dim text As String = ""
                ' Arabic shows first then last name; any other language shows last then first.
                If objGlobalCandidate.CAN_Language = Language.Arabic Then
                    text = objContact.FirstName & " " & objContact.LastName
                Else
                    text = objContact.LastName & " " & objContact.FirstName
                End If
                Dim lst As ListViewItem = lstvGroupMembers.Items.Add(text)
                lst.Tag = str(I)
                lst.ImageIndex = 0
            Next
        End If
    End Sub

    Private Sub btnNewContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewContact.Click
        ' These globals tell frmProperties to create a new contact with folder 2 and group 0; the
        ' new contact is not added to this list.
        strEditCase = "New"
        intFolderID = 2
        intGroupID = 0
        frmProperties.ShowDialog()
        Dim objOutlookDB As New OutlookDB
    End Sub

    Private Sub btnProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProperties.Click
        If lstvGroupMembers.SelectedItems.Count = 1 Then
            strEditCase = "Edit"
            ' The selected item's Tag becomes the contact that frmProperties edits.
            intContactID = lstvGroupMembers.Items(lstvGroupMembers.SelectedIndices(0)).Tag
            intFolderID = 0
            intGroupID = 0
            frmProperties.ShowDialog()
            Dim objOutlookDB As New OutlookDB
            Me.lstvGroupMembers.Focus()
        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' Items leave only the list, so the contacts themselves are not changed in the database.
        For Each lst As ListViewItem In lstvGroupMembers.SelectedItems
            lstvGroupMembers.Items.Remove(lst)
        Next
    End Sub

    Private Sub lstvGroupMembers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstvGroupMembers.SelectedIndexChanged
        ' The buttons follow the total item count, not whether anything is selected.
        If lstvGroupMembers.Items.Count = 0 Then
            btnProperties.Enabled = False
            btnRemove.Enabled = False

        Else
            btnProperties.Enabled = True
            btnRemove.Enabled = True
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim blnIsEmail As Boolean = False

        If txtEmail.Text <> Nothing Then
            If System.Text.RegularExpressions.Regex.IsMatch(txtEmail.Text, "\w+([-+.]\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*") Then
                blnIsEmail = True
            Else
                If MessageBox.Show(objGlobalKeys.GetKey(21, AGCALanguage.[Nothing]).Replace("###", vbCr), "Properties", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.No Then
                    blnIsEmail = True
                End If
            End If
        End If
        ' Splitting on single spaces fills first, middle and last in order. For "Ann Lee", Lee
        ' becomes the last name. A missing part throws, which the empty Catch
        ' swallows. Fields not reached keep the "" set above.
        Dim arrName() As String = (txtName.Text.Trim).Split(" ")
        ' An empty email leaves blnIsEmail False, and focus returns to the email box.
        If blnIsEmail Then

            ' Fill Contact Information
            Dim Email = txtEmail.Text
            Dim objContact As New OutlookContacts

            objContact.FirstName = ""
            objContact.MiddleName = ""
            objContact.LastName = ""
            Try
                objContact.FirstName = arrName(0)
                If arrName.Length = 2 Then
                    objContact.LastName = arrName(1)
                Else
                    objContact.MiddleName = arrName(1)
                    objContact.LastName = arrName(2)
                End If
            Catch ex As Exception

            End Try
            ' The contact is saved right away in intParentNode with group 0, and its ID is then
            ' read back through getLastContact.
            Dim objOutlookEmails As New OutlookEmails(Email, True)
            objContact.EmailAddress.Add(objOutlookEmails)
            objContact.FolderID = intParentNode
            objContact.GroupID = 0
            OutlookDB.Add(objContact)
            Dim contactID As Integer = OutlookDB.getLastContact()
            Dim lst As ListViewItem
            ' The list shows the trimmed name, or the email when the name box is empty.
            If txtName.Text <> "" Then
                lst = lstvGroupMembers.Items.Insert(0, txtName.Text.Trim)
                lst.Tag = contactID
                lst.ImageIndex = 0
            Else
                lst = lstvGroupMembers.Items.Insert(0, Email)
                lst.Tag = contactID
                lst.ImageIndex = 0
            End If

            txtName.Text = ""
            txtEmail.Text = ""
            Me.lstvGroupMembers.Focus()
            lst.Selected = True
        Else
            Me.txtEmail.Focus()
        End If

    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged, txtEmail.TextChanged
        ' One handler serves both text boxes, and Add is enabled when either one has text.
        If txtName.Text = "" And txtEmail.Text = "" Then
            Me.btnAdd.Enabled = False
        Else
            Me.btnAdd.Enabled = True
        End If

    End Sub
End Class
