''' <summary>
''' Runs a people-search dialog. The Look In choice decides which input fields, which tab and which
''' provider picture are shown, and Add builds readable criteria lines into a list. Find Now trims
''' the text boxes and passes them to OutlookDB.FindContact. FillAddresses then turns each matching
''' row into a list view item holding the name, default e-mail, two phone-style columns and the
''' contact id. Choosing Properties or double-clicking a single result copies that id, along with
''' the caller's folder and group, into shared variables before the properties dialog opens.
''' </summary>
Public Class frmFind
    ''' <summary>
    ''' Holds the advanced tab page so it can be taken off and put back on tbcPeople; RemoveTab and
    ''' AddTap replace the initial empty page with tbpadvance.
    ''' </summary>
    Private objtab As New TabPage
    ''' <summary>
    ''' Starts at 1 and counts criteria lines plus one; any value above 1 makes the next added line
    ''' start with "And ".
    ''' </summary>
    Private intCount As Integer = 1
    Private strinfo As String
    ''' <summary>
    ''' Set by the caller and handed on unchanged to intFolderID and intGroupID when Properties
    ''' opens a contact.
    ''' </summary>
    Public intCurrentFolder As Integer
    Public intCurrentGroupe As Integer
    ' The fields under result columns 2 and 3; the address book sets its own, other callers keep
    ' these, which fit the columns' own headers (Business Phone, Home Phone).
    Public strcolName2 As String = "cnt_BusinessPhone"
    Public strcolName3 As String = "cnt_HomePhon"
#Region " Methods "
    ''' <summary>
    ''' Address Book mode: shows the address, phone and other fields, ends with the picture hidden
    ''' and keeps the website button off.
    ''' </summary>
    Private Sub SetAddress()
        lblAddress.Visible = True
        txtAddress.Visible = True
        lblPhone.Visible = True
        txtPhone.Visible = True
        lblOther.Visible = True
        txtOther.Visible = True
        picView.Visible = True
        picView.Visible = False
        btnWebSite.Enabled = False

    End Sub
    ''' <summary>
    ''' Hides the extra fields and disables the website button; the three directory setters call it
    ''' first and then show their picture.
    ''' </summary>
    Private Sub SetActiveDirectory()
        lblAddress.Visible = False
        txtAddress.Visible = False
        lblPhone.Visible = False
        txtPhone.Visible = False
        lblOther.Visible = False
        txtOther.Visible = False
        btnWebSite.Enabled = False
    End Sub
    ''' <summary>
    ''' Image 0 belongs to this directory, 1 to VeriSign and 2 to WhoWhere, so the order of images
    ''' in imlView must match.
    ''' </summary>
    Private Sub SetBigfoot()
        Call SetActiveDirectory()
        picView.Visible = True
        picView.Image = imlView.Images.Item(0)
        btnWebSite.Enabled = True

    End Sub
    Private Sub setVeriSign()
        Call SetActiveDirectory()
        picView.Visible = True
        picView.Image = imlView.Images.Item(1)
        btnWebSite.Enabled = True
    End Sub
    Private Sub setWhoWhere()
        Call SetActiveDirectory()
        picView.Visible = True
        picView.Image = imlView.Images.Item(2)
        btnWebSite.Enabled = True

    End Sub
    Private Sub RemoveTab()
        ' Removes the tab only while more than one page exists, so choosing Address Book again
        ' does not remove it a second time.
        If tbcPeople.TabPages.Count > 1 Then
            objtab = tbpadvance
            tbcPeople.TabPages.Remove(objtab)
        End If
    End Sub
    Private Sub AddTap()
        ' Adds the tab back only when a single page is left, so switching between directories
        ' never adds it twice.
        If tbcPeople.TabPages.Count < 2 Then
            objtab = tbpadvance
            tbcPeople.TabPages.Add(objtab)
        End If
    End Sub
    Private Sub cmbLookIn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLookIn.SelectedIndexChanged
        If cmbLookIn.SelectedItem = "Address Book" Then
            Call SetAddress()
            Call RemoveTab()
        Else
            ' The tab is restored before the Select Case, so an item matching no case still gets
            ' the tab but keeps its current field layout.
            Call AddTap()
            Select Case cmbLookIn.SelectedItem
                Case "Active Directory" : Call SetActiveDirectory()
                Case "Bigfoot Internet Directory Service" : Call SetBigfoot()
                Case "VeriSign Internet Directory Service" : Call setVeriSign()
                Case "WhoWhere Internet Directory Service" : Call setWhoWhere()
            End Select
        End If
    End Sub
    Private Sub txtInfoCriteria_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInfoCriteria.TextChanged
        If txtInfoCriteria.Text = "" Then
            btnAdd.Enabled = False
        Else
            btnAdd.Enabled = True
        End If
    End Sub
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If intCount > 1 Then
            ' Example: subject "Name", verb "contains" and text "Smith" with intCount at 2 give
            ' "And Name contains Smith"; at 1 the "And " is left off.
            strinfo = "And " & cmbSubject.SelectedItem & " " & cmbVerbs.SelectedItem & " " & txtInfoCriteria.Text
            lstSearchCriteria.Items.Add(strinfo)
        Else
            strinfo = cmbSubject.SelectedItem & " " & cmbVerbs.SelectedItem & " " & txtInfoCriteria.Text
            lstSearchCriteria.Items.Add(strinfo)
        End If
        intCount += 1
    End Sub
    Private Sub lstSearchCriteria_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSearchCriteria.SelectedIndexChanged
        If lstSearchCriteria.SelectedItem Is Nothing Then
            btnRemove.Enabled = False
        Else
            btnRemove.Enabled = True
        End If
    End Sub
    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        lstSearchCriteria.Items.Remove(lstSearchCriteria.SelectedItem)
        ' Keeps intCount in step with the list so the "And " rule still follows the number of
        ' remaining lines.
        intCount -= 1
    End Sub
    Private Sub frmFind_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so both combo boxes go back to their first item each time the
        ' form comes to the front.
        cmbSubject.SelectedIndex = 0
        cmbVerbs.SelectedIndex = 0
    End Sub
    Private Sub ClearText()
        ' Only text boxes placed directly on the first tab page are cleared; text boxes inside
        ' nested containers are not reached by this loop.
        For Each Ctr As Control In tbcPeople.TabPages(0).Controls
            If TypeOf Ctr Is TextBox Then
                Ctr.Text = ""
            End If
        Next
    End Sub
    Private Sub btnClearAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearAll.Click
        ClearText()
    End Sub
    Private Sub lstSearchCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSearchCriteria.KeyDown
        If e.KeyCode = Keys.Delete AndAlso lstSearchCriteria.SelectedItem IsNot Nothing Then
            lstSearchCriteria.Items.Remove(lstSearchCriteria.SelectedItem)
            intCount -= 1
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub frmFind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbLookIn.Text = "Address Book"
        lstAddresses.Visible = False
        ' 262 is the collapsed height that hides the results area; searchInAddressBook raises it
        ' to 416 once matches are found.
        Me.Height = 262

    End Sub

    Private Sub btnFindNow_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindNow.Click
        searchInAddressBook()
    End Sub
    Private Sub FillAddresses(ByVal dtContacts As DataTable)

        For i As Integer = 0 To dtContacts.Rows.Count - 1
            Dim clsContact As OutlookContacts = New OutlookContacts
            ' Fills clsContact with the contact's e-mail entries, keyed by the value in the row's
            ' first column.
            OutlookDB.GetEmails(dtContacts.Rows(i).Item(0), clsContact)
            Dim strName As String = dtContacts.Rows(i).Item("cnt_FirstName") & " " & dtContacts.Rows(i).Item("cnt_middleName") & " " & dtContacts.Rows(i).Item("cnt_LastName") & " "
            lstAddresses.Items.Add(strName)
            Dim intitem As Integer = lstAddresses.Items.Count - 1
            ' Reserves sub-item 1 for the e-mail; it is set from the first entry marked default
            ' and stays empty if no entry has that mark.
            lstAddresses.Items.Item(intitem).SubItems.Add("")
            For Each objEMail As OutlookEmails In clsContact.EmailAddress
                If objEMail.default = True Then
                    lstAddresses.Items.Item(intitem).SubItems.Item(1).Text = objEMail.Email
                    Exit For
                End If
            Next
            ' Prefixing "" turns the column value into text before it is added; the column names
            ' come from strcolName2 and strcolName3.
            lstAddresses.Items.Item(intitem).SubItems.Add("" & dtContacts.Rows(i).Item(strcolName2))
            lstAddresses.Items.Item(intitem).SubItems.Add("" & dtContacts.Rows(i).Item(strcolName3))
            ' The contact id lands at sub-item 4, which is the position Properties reads back.
            lstAddresses.Items.Item(intitem).SubItems.Add(dtContacts.Rows(i).Item("cnt_id"))
            lstAddresses.Items.Item(intitem).ImageIndex = 0
        Next
    End Sub

    Private Sub searchInAddressBook()
        lstAddresses.Items.Clear()
        Dim strName As String = txtName.Text.Trim
        Dim strEmail As String = txtEmail.Text.Trim
        Dim strAddress As String = txtAddress.Text.Trim
        Dim strPhone As String = txtPhone.Text.Trim
        Dim strOther As String = txtOther.Text.Trim

        ' If all five fields are empty after trimming, the search is skipped and message key 24 is
        ' shown, with each "###" replaced by a carriage return.
        If strName = Nothing And strEmail = Nothing And strAddress = Nothing And strPhone = Nothing And strOther = Nothing Then
            MessageBox.Show(objGlobalKeys.GetKey(24, AGCALanguage.Nothing).Replace("###", Chr(13)), "Find People", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim dtContacts As DataTable
        dtContacts = OutlookDB.FindContact(strName, strEmail, strAddress, strPhone, strOther)

        ' When there are no matches, message key 25 is shown and the list's visibility and the
        ' form height are left as they were.
        If dtContacts.Rows.Count = 0 Then
            lstAddresses.Items.Clear()
            MessageBox.Show(objGlobalKeys.GetKey(25, AGCALanguage.Nothing).Replace("###", Chr(13)), "Find People", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        Else
            FillAddresses(dtContacts)
            lstAddresses.Visible = True
            Me.Height = 416
        End If

    End Sub
    Private Sub advancedSearch()

    End Sub
#End Region

    Private Sub btnProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProperties.Click
        Properties()
    End Sub
    Private Sub Properties()
        ' Acts only when exactly one row is selected; with no selection or several selected rows,
        ' nothing happens.
        If lstAddresses.SelectedItems.Count = 1 Then
            strEditCase = "Edit"
            ' Sub-item 4 holds cnt_id, which FillAddresses placed there as text; it is assigned to
            ' intContactID.
            intContactID = lstAddresses.Items(lstAddresses.SelectedIndices(0)).SubItems(4).Text
            intFolderID = intCurrentFolder
            intGroupID = intCurrentGroupe
            ' The dialog is modal, so focus goes back to the results list only after frmProperties
            ' closes.
            My.Forms.frmProperties.ShowDialog()
            lstAddresses.Focus()
        End If
    End Sub

    Private Sub lstAddresses_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAddresses.DoubleClick
        Properties()
    End Sub

    Private Sub lstAddresses_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAddresses.SelectedIndexChanged

    End Sub
End Class
