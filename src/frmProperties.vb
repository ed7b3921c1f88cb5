' Shows a contact's properties in a tabbed dialog, lets the user edit its fields and its e-mail,
' children, conference-server and digital-ID lists, and saves the result on OK. The form reads
' shared variables set before it opens. If strEditCase is "Edit", Load fetches contact
' intContactID through OutlookDB.GetContact and fills the controls with SetFieldsText; otherwise
' it removes the summary tab. OK builds a new OutlookContacts with getFieldsText and then updates
' or adds it. The default address is marked two ways: by the " (Default E-Mail)" suffix on its row
' text and by intDefaultEmailIndex, and getFieldsText relies on both agreeing.
Option Explicit On
Imports System.Data.SqlServerCe
Imports AgcaFile2
Imports JalriRix.StartupPath
Imports JalriRix.CvirtualDirDB
Imports JalriRix.CvirtualDirFiles
Imports JalriRix.CvirtualDir
Imports ComponentFactory.Krypton.Toolkit
Imports System.Text.RegularExpressions
Imports JalriRix.mdlVariables

Imports System.Data.OleDb
Imports JalriRix.Objects
Imports System.Drawing.Printing
Partial Public Class frmProperties
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Cancel clears the shared edit state as well as closing; the Closed handler resets the same
    ''' variables, so they are reset however the form closes.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()


        strEditCase = ""
        intContactID = 0
        intFolderID = 0
        intGroupID = 0
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The message text is looked up by key 29 in the global key table, with each "###" turned
        ' into a carriage return, and nothing is saved.
        If Me.comDisplay.Text = Nothing Then
            MessageBox.Show(GlobalDeclarations.objGlobalKeys.GetKey(29, AGCALanguage.[Nothing]).Replace("###", vbCr), "Properties", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If



        ' getFieldsText fills a fresh object from the controls; in Edit mode it overwrites contact
        ' intContactID, otherwise it is stored as a new contact with the shared folder and group
        ' IDs.
        Dim objItem As New OutlookContacts
        Dim objOutlookDB As New OutlookDB
        getFieldsText(objItem)
        If strEditCase = "Edit" Then objOutlookDB.UpdateContact(intContactID, objItem) Else objOutlookDB.Add(objItem)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each of the three name boxes rebuilds the display name, so a hand-typed display name is
    ''' replaced whenever a name part changes.
    ''' </summary>
    Private Sub txtFirst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFirst.TextChanged
        comDisplay.Text = getDisplayName()

    End Sub
    Private Sub txtMiddle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMiddle.TextChanged
        comDisplay.Text = getDisplayName()

    End Sub
    Private Sub txtLast_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLast.TextChanged
        comDisplay.Text = getDisplayName()

    End Sub
    ''' <summary>
    ''' Joins the trimmed parts with one space each, so an empty middle name leaves two spaces, e.g.
    ''' "Ann", "", "Lee" gives "Ann  Lee".
    ''' </summary>
    Public Function getDisplayName() As String
        getDisplayName = txtFirst.Text.Trim & " " & txtMiddle.Text.Trim & " " & txtLast.Text.Trim
    End Function

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' An empty box adds nothing; an address that fails IsValidEamil is added only if the user
        ' answers Yes to the key-30 prompt.
        Dim boolValidaeted As Boolean = False
        If txtEmailAddress.Text <> Nothing Then

            If IsValidEamil(txtEmailAddress.Text) Then
                boolValidaeted = True
            Else : If MessageBox.Show(GlobalDeclarations.objGlobalKeys.GetKey(30, AGCALanguage.[Nothing]).Replace("###", vbCr), "Properties", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then boolValidaeted = True
            End If

        End If
        If boolValidaeted Then

            ' The first address added to an empty list becomes the default.
            If lstEmails.Items.Count = 0 Then Call AddEmailsList(txtEmailAddress.Text, True) Else Call AddEmailsList(txtEmailAddress.Text, False)
        End If

    End Sub

    Private Sub txtEmailAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmailAddress.TextChanged
        ' Typing an address also makes Enter trigger Add rather than OK; the Leave handler hands
        ' Enter back to OK.
        If txtEmailAddress.Text = Nothing Then btnAdd.Enabled = False Else btnAdd.Enabled = True : AcceptButton = btnAdd
    End Sub
    Public Function IsValidEamil(ByVal strEmail As String) As Boolean
        Return Regex.IsMatch(strEmail, "\w+([-+.]\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*")
    End Function
    Private Sub txtEmailAddress_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmailAddress.Leave

        AcceptButton = Me.btnOK
    End Sub

    Private Sub btnPAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPAdd.Click
        ' The placeholder row is opened for in-place renaming by AddChildInList.
        Call AddChildInList("New Child")

    End Sub

    Private Sub frmProperties_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        txtS_Name.SelectAll()
        txtS_Name.Focus()
        ' Records the first selected e-mail row in the shared intSelectedIndex_lstEmails each time
        ' the form gains focus.
        If lstEmails.SelectedIndices.Count > 0 Then intSelectedIndex_lstEmails = lstEmails.SelectedIndices(0)

    End Sub

    Private Sub btnViewMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewMap.Click
        showMap(txtStreet.Text, txtCity.Text)

    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        If txtWebPage.Text <> "http://" Then
            If txtWebPage.Text.Contains("://") = False Then Process.Start("http://" & txtWebPage.Text.Trim) Else Process.Start(txtWebPage.Text.Trim)
        End If
    End Sub
    ''' <summary>
    ''' Removes the single selected child and selects a neighbour: the row that moved into the freed
    ''' index, or the previous row if the last one was removed. E.g. with 3 rows, removing index 2
    ''' leaves a count of 2 equal to that index, so row 1 is selected. With no row or several rows
    ''' selected, it only focuses the list.
    ''' </summary>
    Private Sub btnPRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPRemove.Click

        If lstChildren.SelectedItems.Count = 1 Then
            Dim intLastIndex As Integer = lstChildren.Items(lstChildren.SelectedIndices(0)).Index


            lstChildren.Items(lstChildren.SelectedIndices(0)).Remove()
            If lstChildren.Items.Count > 0 Then
                If lstChildren.Items.Count = intLastIndex Then lstChildren.Items(intLastIndex - 1).Selected = True Else lstChildren.Items(intLastIndex).Selected = True
            End If
        Else
            lstChildren.Focus()
        End If

        ' With no children left, Edit and Remove are disabled until AddChildInList re-enables
        ' them.
        If lstChildren.Items.Count = 0 Then btnPRemove.Enabled = False : btnPEdit.Enabled = False
    End Sub
    Private Sub txtNCServer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNCServer.TextChanged
        ' A conference server can be added only once a server name is typed.
        If txtNCServer.Text <> Nothing Then btnNAdd.Enabled = True Else btnNAdd.Enabled = False
    End Sub
    Private Sub btnNAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNAdd.Click
        ' The address comes from the combo that AddEmailsList fills with the contact's e-mail
        ' addresses.
        AddNetmeetingList(txtNCServer.Text, comNCAddress.Text)
    End Sub

    Private Sub btnNRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNRemove.Click
        ' With no server row selected, nothing is removed.
        If lstvNserverAddress.SelectedItems.Count > 0 Then lstvNserverAddress.Items.Remove(lstvNserverAddress.SelectedItems(0))
        ' Edit and Remove are re-enabled by AddNetmeetingList.
        If lstvNserverAddress.Items.Count = 0 Then btnNRemove.Enabled = False : btnNEdit.Enabled = False
    End Sub

    Private Sub btnNsetAsBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNsetAsBackup.Click

    End Sub
    Private Sub btnDImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDImport.Click

        Dim files As New OpenFileDialog

        files.Title = "This Dialog is to open specifc file"
        files.Filter = "Digital ID files(*.p7c,*.p7b,*.cer)|(*.p7c)(*.p7b)(*.cer)|All Files(*.*)|*.*"

        Dim res As DialogResult = files.ShowDialog

        If res = DialogResult.OK Then
        End If

    End Sub
    ''' <summary>
    ''' Both parts are trimmed, and if either is empty the key-31 message is shown and nothing
    ''' opens. Spaces become "+" for the query string, so "12 Main St" is sent as "12+Main+St".
    ''' </summary>
    Private Sub showMap(ByVal strStreet As String, ByVal strCity As String)
        strStreet = strStreet.Trim
        strCity = strCity.Trim
        If strStreet = Nothing Or strCity = Nothing Then MessageBox.Show(GlobalDeclarations.objGlobalKeys.GetKey(31, AGCALanguage.[Nothing]).Replace("###", vbCr), "Properties", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub
        strCity = strCity.Replace(" ", "+")
        strStreet = strStreet.Replace(" ", "+")
        Process.Start("http://www.expedia.com/pub/agent.dll?qscr=mcst&strt1=" & strStreet & "&city1=" & strCity & "&stnm1=&zipc1=&cnty1=5")
    End Sub

    Private Sub btnBGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBGo.Click
        ' Unlike the home-page button, this one also ignores empty text.
        If txtBWebPage.Text <> "http://" AndAlso txtBWebPage.Text <> "" Then
            If txtBWebPage.Text.Contains("://") = False Then Process.Start("http://" & txtBWebPage.Text.Trim) Else Process.Start(txtBWebPage.Text.Trim)
        End If
    End Sub
    Private Sub btnBViewMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBViewMap.Click
        showMap(txtBStreet.Text, txtBCity.Text)

    End Sub


    Private Sub comDEmailAdd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comDEmailAdd.TextChanged
        ' The combo is enabled only when it holds more than one address, since with one address
        ' there is nothing to choose.
        If comDEmailAdd.Items.Count > 1 Then
            comDEmailAdd.Enabled = True
        Else
            comDEmailAdd.Enabled = False
        End If

    End Sub


    Private Sub btnPEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPEdit.Click
        ' Starts an in-place rename of the single selected child; otherwise it only focuses the
        ' list.
        If lstChildren.SelectedItems.Count = 1 Then lstChildren.Items(lstChildren.SelectedIndices(0)).BeginEdit() Else lstChildren.Focus()

    End Sub
    Private Sub frmProperties_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Only in Edit mode is there a stored contact to load; a new contact starts blank and gets
        ' no summary page.
        If strEditCase = "Edit" Then
            Dim objItem As New OutlookContacts
            OutlookDB.GetContact(intContactID, objItem)
            SetFieldsText(objItem)
        Else : tabProperaties.TabPages.Remove(pagSummanry)
            ' Mono leaves the page that moves into the removed selected page's place hidden.
            pagName.Show()
        End If

    End Sub
    ''' <summary>
    ''' Copies every control into objItem's properties. The e-mail, children, digital-ID and server
    ''' lists are appended to the object's collections, and the dates are set only when their
    ''' pickers are checked.
    ''' </summary>
    Private Sub getFieldsText(ByRef objItem As OutlookContacts)

        With objItem
            .FirstName = txtFirst.Text
            .MiddleName = txtMiddle.Text
            .LastName = txtLast.Text
            .title = txtTitle.Text
            .NickName = txtNickName.Text
            For i As Integer = 0 To lstEmails.Items.Count - 1
                Dim str As String = lstEmails.Items(i).Text
                ' The row at intDefaultEmailIndex is saved with its display suffix removed and
                ' flagged as default; every other row is saved as non-default with its text as
                ' shown.
                If lstEmails.Items(i).Index = intDefaultEmailIndex Then
                    str = str.Replace(" (Default E-Mail)", "")
                    Dim email As New OutlookEmails(str, True)
                    .EmailAddress.Add(email)
                Else
                    Dim email As New OutlookEmails(str, False)

                    .EmailAddress.Add(email)
                End If
            Next
            .notes = txtNotes.Text
            .Spouse = txtSpouse.Text

            For i As Integer = 0 To lstChildren.Items.Count - 1
                .Children.Add(lstChildren.Items(i).Text)
            Next
            .Gender = comGender.Text
            ' An unchecked picker leaves Birthday (and Anniversary below) at whatever the new
            ' object holds.
            If dtpBirthday.Checked = True Then .Birthday = dtpBirthday.Value

            If dtpAnniversary.Checked = True Then .Anniversary = dtpAnniversary.Value


            .HomeStreet = txtStreet.Text
            .HomeCity = txtCity.Text
            .HomeState = txtState.Text
            .HomeZipCode = txtZipCode.Text
            .HomeCountry = txtCountry.Text
            .HomePhone = txtPhone.Text
            .homeFax = txtFax.Text
            .HomeMobile = txtMobile.Text
            .HomeWebPage = txtWebPage.Text
            .Company = txtBCompany.Text
            .BusinessStreet = txtBStreet.Text
            .BusinessCity = txtBCity.Text
            .BusinessState = txtBState.Text
            .BusinessZipCode = txtBZipCode.Text
            .BusinessCountry = txtBCountry.Text
            .JobTitle = txtBJob.Text
            .Departmant = txtBDept.Text
            .Office = txtBOffice.Text
            .BusinessPhone = txtBPhone.Text

            .BusinessFax = txtBFax.Text
            .Pager = txtBPager.Text
            .BusinessIpPager = txtBIPPhone.Text
            .BusinessWebPage = txtBWebPage.Text
            For i As Integer = 0 To lstDDigitalIDs.Items.Count - 1
                .DigitalIDs.Add(lstDDigitalIDs.Items(i))
            Next
            For i As Integer = 0 To lstvNserverAddress.Items.Count - 1
                ' The server name is the row text and the address is its second column, as added
                ' by AddNetmeetingList and SetFieldsText.
                Dim objItem2 As New OutlookNetMeeting(lstvNserverAddress.Items(i).Text, lstvNserverAddress.Items(i).SubItems(1).Text)
                .NetMeetings.Add(objItem2)
            Next

            ' Folder and group come from the shared IDs, which SetFieldsText refreshes when
            ' editing, so a saved contact stays in its folder and group.
            .FolderID = CObj(intFolderID)
            .GroupID = CObj(intGroupID)

        End With

    End Sub


    ''' <summary>
    ''' Fills every tab, including the summary tab, from a contact. It goes through AddEmailsList
    ''' and AddChildInList so the related buttons, combos and intDefaultEmailIndex are updated too.
    ''' The lists are appended to, not cleared, so a caller reloading an open form must clear them
    ''' first, as the label-edit handler does.
    ''' </summary>
    Public Sub SetFieldsText(ByVal objItem As OutlookContacts)
        With objItem
            txtFirst.Text = .FirstName
            txtMiddle.Text = .MiddleName
            txtLast.Text = .LastName
            txtTitle.Text = .title
            txtNickName.Text = .NickName
            For Each obje As OutlookEmails In .EmailAddress
                ' The stored default flag is passed on, so the default row gets its suffix, bold
                ' font and index.
                AddEmailsList(obje.Email, obje.[default])

            Next
            txtNotes.Text = .notes
            txtSpouse.Text = .Spouse
            For Each child As String In .Children
                AddChildInList(child)
            Next
            comGender.SelectedItem = .Gender
            ' A stored date that matches the marker in the condition or is before 1900 counts as
            ' absent: the picker is unchecked instead of set. Otherwise only the date part is
            ' kept.
            If .Birthday = "#1/1/2001#" Or .Birthday < "1/1/1900" Then dtpBirthday.Checked = False Else dtpBirthday.Value = CDate(.Birthday.ToShortDateString)
            If .Anniversary = "#1/1/2001#" Or .Anniversary < "1/1/1900" Then dtpAnniversary.Checked = False Else dtpAnniversary.Value = CDate(.Anniversary.ToShortDateString)

            txtStreet.Text = .HomeStreet
            txtCity.Text = .HomeCity
            txtState.Text = .HomeState
            txtZipCode.Text = .HomeZipCode
            txtCountry.Text = .HomeCountry
            txtPhone.Text = .HomePhone
            txtFax.Text = .homeFax
            txtMobile.Text = .HomeMobile
            txtWebPage.Text = CStr(.HomeWebPage)
            If .HomeWebPage = "http://" Then btnSHgo.Visible = False
            txtBCompany.Text = .Company
            txtBStreet.Text = .BusinessStreet
            txtBCity.Text = .BusinessCity
            txtBState.Text = .BusinessState
            txtBZipCode.Text = .BusinessZipCode
            txtBCountry.Text = .BusinessCountry

            txtBJob.Text = .JobTitle
            txtBDept.Text = .Departmant
            txtBOffice.Text = .Office
            txtBPhone.Text = .BusinessPhone

            txtBFax.Text = .BusinessFax
            txtBPager.Text = .Pager
            txtBIPPhone.Text = .BusinessIpPager
            txtBWebPage.Text = CStr(.BusinessWebPage)
            If .BusinessWebPage = "http://" Then btnSBgo.Visible = False
            For Each objItem_ As String In .DigitalIDs
                lstDDigitalIDs.Items.Add(objItem_)
            Next
            For Each objItem2 As OutlookNetMeeting In .NetMeetings
                lstvNserverAddress.Items.Add(objItem2.ConfranceName)
                lstvNserverAddress.Items(lstvNserverAddress.Items.Count - 1).SubItems.Add(objItem2.ConfranceIP)
            Next
            intFolderID = CInt(objItem.FolderID)
            intGroupID = CInt(objItem.GroupID)

            ' The summary name uses untrimmed parts joined by spaces, so an empty middle name
            ' leaves two spaces.
            txtS_Name.Text = .FirstName & " " & .MiddleName & " " & .LastName
            txtS_EmailAddress.Text = ""
            For Each email As OutlookEmails In .EmailAddress
                ' If more than one address is flagged as default, the last one shown wins.
                If email.[default] = True Then txtS_EmailAddress.Text = CStr(email.Email)
            Next
            txtS_HomePhone.Text = .HomePhone
            txtS_Pager.Text = .Pager
            txtS_Mobile.Text = .HomeMobile
            If .HomeWebPage = "http://" Then txtS_PersonalWP.Text = "" Else txtS_PersonalWP.Text = CStr(.HomeWebPage)
            txtS_BusinessPhone.Text = .BusinessPhone
            txtS_BusinessFax.Text = .BusinessFax
            txtS_jobTitle.Text = .JobTitle
            txtS_Department.Text = .Departmant
            txtS_Office.Text = .Office
            txtS_Company.Text = .Company
            If .BusinessWebPage = "http://" Then txtS_BusinessWP.Text = "" Else txtS_BusinessWP.Text = CStr(.BusinessWebPage)
        End With

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' Adds the row with image 0 and opens its label for editing. It always selects row 0 rather
    ''' than the new row, and it enables Edit and Remove, which btnPRemove disables when the list
    ''' empties.
    ''' </summary>
    Public Sub AddChildInList(ByVal ChildName As String)

        lstChildren.Items.Add(ChildName)
        lstChildren.Items(lstChildren.Items.Count - 1).ImageIndex = 0
        lstChildren.Items(lstChildren.Items.Count - 1).BeginEdit()
        lstChildren.Items(0).Selected = True
        If lstChildren.Items.Count > 0 Then
            btnPEdit.Enabled = True
            btnPRemove.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The server is the row text and the address its first sub-item, which getFieldsText reads
    ''' back as SubItems(1). The new row is selected and Remove and Edit are enabled.
    ''' </summary>
    Public Sub AddNetmeetingList(ByVal strServer As String, ByVal strAddress As String)
        lstvNserverAddress.Items.Add(strServer)
        lstvNserverAddress.Items(lstvNserverAddress.Items.Count - 1).SubItems.Add(strAddress)
        lstvNserverAddress.Items(lstvNserverAddress.Items.Count - 1).Selected = True
        If lstvNserverAddress.Items.Count > 0 Then
            btnNRemove.Enabled = True
            btnNEdit.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Besides adding the row, it offers the address in the conference-address combo, whose text
    ''' becomes the latest address, and in the digital-ID e-mail combo.
    ''' </summary>
    Public Sub AddEmailsList(ByVal strEmail As String, ByVal bolDefaultValue As Boolean)
        Dim StarTEmail As New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Dim objItem As System.Windows.Forms.ListViewItem = lstEmails.Items.Add(strEmail)
        ' The suffix is what SetAsDefault and BeforeLabelEdit look for, and getFieldsText strips
        ' it back off before saving; intDefaultEmailIndex records which row carries it.
        If bolDefaultValue = True Then lstEmails.Items(objItem.Index).Font = StarTEmail : _
        lstEmails.Items(objItem.Index).Text &= " (Default E-Mail)" : intDefaultEmailIndex = objItem.Index
        lstEmails.Columns(0).Width = 350
        lstEmails.Items(objItem.Index).StateImageIndex = 0
        lstEmails.Items(0).Selected = True
        comNCAddress.Items.Add(strEmail)
        comNCAddress.Text = strEmail
        comDEmailAdd.Items.Add(strEmail)
        btnEdit.Enabled = True
        btnRemove.Enabled = True
        btnSetAsDefault.Enabled = True

    End Sub
    Private Sub tabProperaties_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabProperaties.SelectedIndexChanged
        ' Pages are matched by reference, not index, because the summary page is removed for new
        ' contacts and the later pages then shift down by one.
        If tabProperaties.TabPages.Item(tabProperaties.SelectedIndex) Is pagSummanry Then
            txtS_Name.SelectAll()
            txtS_Name.Focus()
        ElseIf tabProperaties.TabPages.Item(tabProperaties.SelectedIndex) Is pagName Then
            If lstEmails.Items.Count > 0 Then lstEmails.Items(0).Selected = True

            txtFirst.SelectAll()
            txtFirst.Focus()
        ElseIf tabProperaties.TabPages.Item(tabProperaties.SelectedIndex) Is pagBusiness Then
            txtStreet.SelectAll()
            txtStreet.Focus()
        ElseIf tabProperaties.TabPages.Item(tabProperaties.SelectedIndex) Is pagHome Then
            txtBCompany.SelectAll()
            txtBCompany.Focus()

        ElseIf tabProperaties.TabPages.Item(tabProperaties.SelectedIndex) Is pagPersonal Then
            txtSpouse.SelectAll()
            txtSpouse.Focus()

        ElseIf tabProperaties.TabPages.Item(tabProperaties.SelectedIndex) Is pagOther Then
            txtNotes.SelectAll()
            txtNotes.Focus()

        ElseIf tabProperaties.TabPages.Item(tabProperaties.SelectedIndex) Is Me.pagNetMeeting Then
            If lstvNserverAddress.Items.Count > 0 Then lstvNserverAddress.Items(0).Selected = True
            txtNCServer.SelectAll()
            txtNCServer.Focus()
        ElseIf tabProperaties.TabPages.Item(tabProperaties.SelectedIndex) Is Me.pagDigitalIDs Then
            comDEmailAdd.SelectAll()
            comDEmailAdd.Focus()

        End If
    End Sub
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' Goes from the last row to the first so that removing a row does not shift the indices
        ' still to be checked; e.g. with rows 1 and 2 selected, row 2 goes first and row 1 keeps
        ' its index.
        For i As Integer = lstEmails.Items.Count - 1 To 0 Step -1
            If lstEmails.Items.Item(i).Selected = True Then lstEmails.Items.Remove(lstEmails.Items.Item(i))
        Next

    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Only a single selection can be renamed in place.
        If lstEmails.SelectedIndices.Count = 1 Then lstEmails.Items(lstEmails.SelectedIndices(0)).BeginEdit()

    End Sub

    ''' <summary>
    ''' Applies only when exactly one row is selected and it is not already the default.
    ''' </summary>
    Private Sub btnSetAsDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAsDefault.Click

        Dim StarTEmail As New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Dim NormalEmail As New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)

        If lstEmails.SelectedItems.Count = 1 Then
            If Not lstEmails.SelectedItems(0).Text.EndsWith(" (Default E-Mail)") Then
                ' The old default (any row) loses its suffix and bold font.
                For Each objRow As ListViewItem In lstEmails.Items : objRow.Text = objRow.Text.Replace(" (Default E-Mail)", "") : objRow.Font = NormalEmail : Next
                If lstEmails.SelectedIndices.Count = 1 Then
                    Dim strEmail As String = lstEmails.Items(lstEmails.SelectedIndices(0)).Text
                    lstEmails.Items(lstEmails.SelectedIndices(0)).Text = strEmail & " (Default E-Mail)"
                    lstEmails.Items(lstEmails.SelectedIndices(0)).Font = StarTEmail
                    ' Keeps the saved default in step with the row that now shows the suffix.
                    intDefaultEmailIndex = lstEmails.SelectedIndices(0)

                End If
            End If
        End If

    End Sub

    Private Sub btnDRemov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDRemov.Click
        ' Goes backwards for the same reason as the e-mail removal, so RemoveAt(i) does not shift
        ' rows that have not been checked yet.
        For i As Integer = lstDDigitalIDs.Items.Count - 1 To 0 Step -1
            If lstDDigitalIDs.GetSelected(i) = True Then lstDDigitalIDs.Items.RemoveAt(i)
        Next

    End Sub

    ''' <summary>
    ''' Starting an edit on the default row strips its suffix and bold font and sets CancelEdit. The
    ''' recursive call then finds no suffix and returns, and CancelEdit stays set, so that edit does
    ''' not open and the row is only unmarked.
    ''' </summary>
    Private Sub lstEmails_BeforeLabelEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles lstEmails.BeforeLabelEdit

        Dim NormalEmail As New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        If lstEmails.Items(e.Item).Text.EndsWith(" (Default E-Mail)") Then
            lstEmails.Items(e.Item).Text = Trim(Replace(lstEmails.Items(e.Item).Text, " (Default E-Mail)", ""))
            lstEmails.Items(e.Item).Font = NormalEmail
            e.CancelEdit = True
            lstEmails_BeforeLabelEdit(sender, e)
        Else

        End If
    End Sub

    ''' <summary>
    ''' After any e-mail label edit, every list and combo is cleared and, for a stored contact, the
    ''' whole form is reloaded from the database, text boxes included. When intContactID is 0 the
    ''' lists are left empty.
    ''' </summary>
    Private Sub lstEmails_AfterLabelEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles lstEmails.AfterLabelEdit
        lstEmails.Items.Clear()
        lstChildren.Items.Clear()
        comNCAddress.Items.Clear()
        lstvNserverAddress.Items.Clear()
        comDEmailAdd.Items.Clear()
        lstDDigitalIDs.Items.Clear()
        If intContactID <> 0 Then
            Dim objItem As New OutlookContacts
            OutlookDB.GetContact(intContactID, objItem)
            SetFieldsText(objItem)
        End If
    End Sub

    Private Sub btnSHgo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSHgo.Click
        If txtS_PersonalWP.Text = "" Then
        ElseIf txtS_PersonalWP.Text.Contains("://") Then
            Process.Start(txtS_PersonalWP.Text)
        Else
            Process.Start("http://" & txtS_PersonalWP.Text)

        End If
    End Sub

    Private Sub btnSBgo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBgo.Click
        If txtS_BusinessWP.Text <> "" Then
            If txtS_BusinessWP.Text.Contains("://") = False Then Process.Start("http://" & txtS_BusinessWP.Text) Else Process.Start(txtS_BusinessWP.Text)
        End If

    End Sub
    Private Sub frmProperties_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Resetting here means the next opening of the form starts in add mode with no contact,
        ' folder or group unless the caller sets them again.
        strEditCase = ""
        intContactID = 0
        intFolderID = 0
        intGroupID = 0
    End Sub

End Class
