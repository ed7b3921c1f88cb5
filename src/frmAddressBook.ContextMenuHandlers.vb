' Fills and runs the address book form's contact list and folder tree, using form-level state such
' as intCurrentGroupe, intCurrentFolder, strNameDispaly and strFolderName. fillAddresses reads
' rows from OutlookDB, either for the current group or for the current folder. It adds one
' ListView row per contact, with a tooltip built by GetSummary, and in folder view it appends that
' folder's groups with negative tags. The context menu Opening handlers enable or cancel items
' based on the selection and on whether the clipboard holds text. Most Click handlers forward to
' the matching main-menu handlers, and FolderProperties renames user folders through OutlookDB and
' then reloads the tree.
Imports Microsoft.Office.Interop

Partial Public Class frmAddressBook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the list from scratch. The subitems are laid out as 0 name, 1 default email, 2 and
    ''' 3 the fields named by the Tags of Columns(2) and Columns(3), and 4 the contact id. Any
    ''' exception is shown in a message box, and the list keeps whatever rows were added before the
    ''' failure.
    ''' </summary>
    Public Sub fillAddresses(ByVal lstView As ListView)
        Try
            lstView.Items.Clear()
            Dim db As New OutlookDB
            Dim dt As DataTable
            ' Zero means no group is selected, and then the folder's contacts are read instead.
            If intCurrentGroupe <> 0 Then
                dt = OutlookDB.GetByGroup(intCurrentGroupe)
            Else
                dt = OutlookDB.GetByFolder(intCurrentFolder)
            End If
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim objCon As OutlookContacts
                Dim item As New OutlookDB
                Dim objContact As New OutlookContacts
                ' Fills objContact's EmailAddress using the contact id in the row's first column.
                Call OutlookDB.GetEmails(dt.Rows(i)(0), objContact)
                ' A contact with no middle name gives a doubled space, e.g. "Ann  Lee ", and
                ' FullName always ends with a space.
                Dim FullName As String = dt.Rows(i).Item("cnt_FirstName") & " " & dt.Rows(i).Item("cnt_middleName") & " " & dt.Rows(i).Item("cnt_LastName") & " "
                Dim NameReverted As String = dt.Rows(i).Item("cnt_LastName") & ", " & dt.Rows(i).Item("cnt_FirstName") & " " & dt.Rows(i).Item("cnt_middleName")
                ' The display setting picks which of the two strings becomes the item text.
                If strNameDispaly = "FirstLast" Then
                    lstView.Items.Add(FullName)
                ElseIf strNameDispaly = "LastFirst" Then
                    lstView.Items.Add(NameReverted)
                End If
                ' o is the index of the item just added, and all later subitem and tag work
                ' targets that item.
                Dim o As Integer = lstView.Items.Count - 1
                ' Subitem 1 is reserved as empty text, so the email column stays in place when the
                ' contact has no default address.
                lstView.Items(o).SubItems.Add("")
                ' Only the first address flagged as default is shown; the loop stops there.
                For Each Email As OutlookEmails In objContact.EmailAddress
                    If Email.default = True Then

                        lstView.Items(o).SubItems(1).Text = Email.Email
                        Exit For
                    End If
                Next
                ' Each column's Tag holds a DataTable column name, so the field a column shows is
                ' changed by changing its Tag.
                Dim x As String = lstView.Columns(2).Tag
                Dim x1 As String = lstView.Columns(3).Tag
                ' Concatenating with "" turns a DBNull field into empty text instead of failing
                ' the conversion.
                lstView.Items(o).SubItems.Add("" & dt.Rows(i)(x))
                lstView.Items(o).SubItems.Add("" & dt.Rows(i)(x1))

                lstView.Items(o).SubItems.Add(dt.Rows(i).Item("cnt_id"))

                ' Image index 0 marks a contact row, and group rows below use index 1.
                lstView.Items(o).ImageIndex = 0
                lstView.Items(o).StateImageIndex = 0
                ' Contact rows carry the positive contact id, while group rows carry a negated
                ' group id, so the sign of Tag tells them apart.
                lstView.Items(o).Tag = dt.Rows(i).Item("cnt_id")
                objCon = New OutlookContacts
                ' Loads the full contact into the same objContact whose emails were read above,
                ' then GetSummary turns it into the hover text.
                Call OutlookDB.GetContact(lstView.Items(o).Tag, objContact)
                lstView.Items(o).ToolTipText = GetSummary(objContact)

            Next
            ' Groups are listed only in folder view, appended after all contacts.
            If intCurrentGroupe = 0 Then
                Dim dt1 As DataTable = OutlookDB.getGroups
                Dim lstViewItem As ListViewItem
                For Each dr As DataRow In dt1.Rows
                    ' Only groups whose folder id matches the current folder are added.
                    If dr("grp_fld_id") = intCurrentFolder Then
                        lstViewItem = New ListViewItem
                        lstViewItem = lstView.Items.Add(dr("grp_name"))
                        ' For example, group 5 gets Tag -5.
                        lstViewItem.Tag = CInt(dr("grp_id")) * -1
                        lstViewItem.ImageIndex = 1
                        lstViewItem.StateImageIndex = 1
                    End If
                Next
            End If
            ' The first row is selected so that selection-dependent menu items have a target.
            If lstView.Items.Count > 0 Then
                lstView.Items(0).Selected = True
            End If
            ' The count covers contacts and group rows together; the non-English branch uses an
            ' Arabic caption.
            If objGlobalCandidate.CAN_Language = Language.English Then
                lblStatus.Text = lstView.Items.Count & " Items"
            Else
                lblStatus.Text = lstView.Items.Count & " عنصر "
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Walks the top-level nodes of treeFolders looking for a Tag equal to intID and returns
    ''' Nothing when none matches. A node with descendants that doesn't match is handed to
    ''' getChiledNode together with the function's result variable, so the search can continue
    ''' beneath it.
    ''' </summary>
    Private Function getParentNode(ByVal intID As Integer) As TreeNode
        getParentNode = Nothing
        Dim tmpNode As TreeNode
        For Each tmpNode In treeFolders.Nodes
            If tmpNode.GetNodeCount(True) > 0 Then
                If tmpNode.Tag = intID Then
                    getParentNode = tmpNode
                    Exit For
                Else
                    getChiledNode(tmpNode, intID, getParentNode)
                End If
            Else
                If tmpNode.Tag = intID Then
                    getParentNode = tmpNode
                    Exit For
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Maps a column caption, in English or Arabic, to its ColumnHeader and context menu item. The
    ''' result is a two-element ArrayList: index 0 holds the header and index 1 holds the menu item.
    ''' </summary>
    Public Function getColHeder_MnuItem(ByVal strColText As String) As ArrayList
        Dim clHe As New ColumnHeader
        Dim mnuItem As ToolStripMenuItem = Nothing
        ' Removes "< " and "> " wherever they occur, so a caption such as "< Company" still
        ' matches "Company".
        strColText = strColText.Replace("< ", "")
        strColText = strColText.Replace("> ", "")
        ' Unmatched text returns a new, empty ColumnHeader and Nothing for the menu item.
        Select Case strColText
            Case "Home Phone", "هاتف المنزل"
                clHe = colHomePhone
                mnuItem = cmnuItemHomePhone
            Case "Business Phone", "هاتف المكتب"
                clHe = colBphone
                mnuItem = cmnuItemBusinessPhone
            Case "Pager", "جهاز النداء"
                clHe = colPager
                mnuItem = cmnuItemPager
            Case "Business Fax", "فاكس العمل"
                clHe = colBfax
                mnuItem = cmnuItemBusinessFax
            Case "Home Fax", "فاكس المنزل"
                clHe = colHomeFax
                mnuItem = cmnuItemHomeFax
            Case "Company", "الشركة"
                clHe = colCompany
                mnuItem = cmnuItemCompany
            Case "Job Title", "المسمى الوظيفي"
                clHe = colJobTitle
                mnuItem = cmnuItemJobTitle
            Case "Department", "القسم"
                clHe = colDepartment
                mnuItem = cmnuItemDepartment
            Case "Office", "المكتب"
                clHe = colOffice
                mnuItem = cmnuItemOffice
            Case "Birthday", "عيد الميلاد"
                clHe = colBirthday
                mnuItem = cmnuItemBirthday
            Case "Anniversary", "عيد الزواج"
                clHe = colAnnivrsary
                mnuItem = cmnuItemAnniversary
        End Select
        Dim x As New ArrayList
        x.Add(clHe)
        x.Add(mnuItem)
        getColHeder_MnuItem = x
    End Function
    ''' <summary>
    ''' Only nodes with a positive Tag open the dialog. Tags 1 and 2 get a read-only name and are
    ''' never renamed. Higher tags show the parent folder's name and can be renamed.
    ''' </summary>
    Private Sub FolderProperties(ByVal node As TreeNode)
        Try
            If Not node Is Nothing Then
                If node.Tag > 0 Then
                    Dim frm As New frmSharedContactsProperties
                    frm.txtfolderName.Text = node.Text
                    If objGlobalCandidate.CAN_Language = Language.English Then
                        frm.Text = node.Text & "Properties"
                    Else
                        frm.Text = " خصائص " & node.Text
                    End If
                    If node.Tag <= 2 Then
                        frm.txtfolderName.ReadOnly = True
                        frm.ShowDialog()

                    Else
                        If objGlobalCandidate.CAN_Language = Language.English Then
                            ' Reads node.Parent, so for a top-level node this throws and the catch
                            ' displays the message.
                            frm.lblParentFolder.Text = "This Folder was created by " & node.Parent.Text
                        Else
                            frm.lblParentFolder.Text = "  أنشئ هذا المجلد بواسطة  " & node.Parent.Text
                        End If
                        frm.ShowDialog()
                        ' A non-empty strFolderName after the dialog closes triggers the rename.
                        ' It is then reset, so a later dialog that leaves it empty won't rename
                        ' again.
                        If strFolderName <> "" Then
                            OutlookDB.ChangeFolderName(strFolderName, node.Tag)
                            strFolderName = ""
                            ' Rebuilds the tree from the database so the new name appears, then
                            ' reselects the node.
                            LoadFolders()
                        End If
                        treeFolders.SelectedNode = node
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The menu opens only over a node, and that node is selected first so the menu commands act on
    ''' it.
    ''' </summary>
    Private Sub cmnuTreeFolders_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmnuTreeFolders.Opening
        Dim NewPoint As System.Drawing.Point = treeFolders.PointToClient(Control.MousePosition)
        Dim Node As TreeNode = treeFolders.GetNodeAt(NewPoint)
        If Node Is Nothing Then
            e.Cancel = True
        Else
            treeFolders.SelectedNode = Node
            e.Cancel = False
            ' Comparing a string to Nothing with = is also true for an empty string, so empty
            ' clipboard text disables Paste.
            If My.Computer.Clipboard.GetText() = Nothing Then
                cmnuItemPasteTree.Enabled = False
            Else
                cmnuItemPasteTree.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copy, Properties and Delete need at least one selected row, while Paste follows the same
    ''' clipboard rule as the tree menu.
    ''' </summary>
    Private Sub cmnuLstViewContacts_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmnuLstViewContacts.Opening
        If lstViewContacts.SelectedItems.Count > 0 Then
            cmnuItemCopyContact.Enabled = True
            cmnuItemPropertiesContact.Enabled = True
            cmnuItemDeleteContact.Enabled = True
        Else
            cmnuItemCopyContact.Enabled = False
            cmnuItemPropertiesContact.Enabled = False
            cmnuItemDeleteContact.Enabled = False
        End If
        If My.Computer.Clipboard.GetText = Nothing Then
            cmnuItemPasteContact.Enabled = False
        Else
            cmnuItemPasteContact.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clicking the main part of the split button opens its drop-down, the same as clicking the
    ''' arrow.
    ''' </summary>
    Private Sub btnNewContact_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewContact.ButtonClick
        btnNewContact.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Each context menu item passes its sender and arguments to the main-menu handler, so both
    ''' menus share one implementation.
    ''' </summary>
    Private Sub cmnuItemNewContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemNewContact.Click
        mnuItemNewContact_Click(sender, e)
    End Sub

    Private Sub cmnuItemNewGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemNewGroup.Click
        mnuItemNewGroup_Click(sender, e)
    End Sub

    Private Sub cmnuItemNewFolde_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemNewFolde.Click
        mnuItemNewFolder_Click(sender, e)
    End Sub

    Private Sub cmnuItemNewContactTree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemNewContactTree.Click
        mnuItemNewContact_Click(sender, e)
    End Sub

    Private Sub cmnuItemNewGroupTree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemNewGroupTree.Click
        mnuItemNewGroup_Click(sender, e)
    End Sub

    Private Sub cmnuItemNewFolderTree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemNewFolderTree.Click
        mnuItemNewFolder_Click(sender, e)

    End Sub
    Private Sub cmnuItemContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemContact.Click
        mnuItemNewContact_Click(sender, e)
    End Sub

    Private Sub cmnuItemNewGroupContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemNewGroupContact.Click
        mnuItemNewGroup_Click(sender, e)
    End Sub

    Private Sub cmnuItemFolderContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemFolderContact.Click
        mnuItemNewFolder_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The tree and list Delete items both run the same main-menu delete handler.
    ''' </summary>
    Private Sub cmnuItemDeleteTree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemDeleteTree.Click
        mnuItemDelete_Click(sender, e)
    End Sub

    Private Sub cmnuItemDeleteContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemDeleteContact.Click
        mnuItemDelete_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The tree and list Properties items both call the same Properties routine.
    ''' </summary>
    Private Sub cmnuItemPropertiestTree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemPropertiestTree.Click
        Properties()

    End Sub

    Private Sub cmnuItemPropertiesContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemPropertiesContact.Click
        Properties()
    End Sub

    ''' <summary>
    ''' Both Find items reuse the main-menu Find People handler.
    ''' </summary>
    Private Sub cmnuItemFindContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemFindContact.Click
        FindPeopleToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub cmnuItemFindTree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemFindTree.Click
        FindPeopleToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub btnAction_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAction.ButtonClick
        btnAction.ShowDropDown()
    End Sub
    ''' <summary>
    ''' Builds the tooltip text in this order: full name, every email, personal section, business
    ''' section, notes. Fields are tested with = Nothing, which also treats empty strings as absent,
    ''' so blank fields are left out.
    ''' </summary>
    Private Function GetSummary(ByVal objItem As OutlookContacts) As String
        GetSummary = ""
        With objItem
            GetSummary = GetSummary & .FirstName & " " & .MiddleName & " " & .LastName & vbCrLf
            GetSummary += "E-mail Address(es):" & vbCrLf
            For Each j As OutlookEmails In .EmailAddress
                GetSummary += j.Email & vbCrLf
            Next j

            Dim SPace As String = ""
            GetSummary += "Personal Information:" & vbCrLf
            ' The home Address heading appears only when at least one of street, city, state or
            ' zip is present.
            If Not (.HomeStreet = Nothing And _
            .HomeCity = Nothing And .HomeState = Nothing And .HomeZipCode = Nothing) Then
                GetSummary += " Address:" & vbCrLf
                If Not .HomeStreet = Nothing Then GetSummary += .HomeStreet & vbCrLf
                If Not .HomeCity = Nothing Then GetSummary += .HomeCity & " "
                If Not .HomeState = Nothing Then GetSummary += .HomeState & " "
                If Not .HomeZipCode = Nothing Then GetSummary += .HomeZipCode
                GetSummary += vbCrLf
            End If
            If Not .HomePhone = Nothing Then GetSummary += " Phone: " & .HomePhone & vbCrLf
            If Not .homeFax = Nothing Then GetSummary += "Fax: " & .homeFax & vbCrLf
            If Not .HomeMobile = Nothing Then GetSummary += " Mobile: " & .HomeMobile & vbCrLf
            If Not .HomeWebPage = "http://" Then GetSummary += "Web Page: " & .HomeWebPage & vbCrLf
            GetSummary += "Business Information:" & vbCrLf
            If Not .title = Nothing Then GetSummary += "Title: " & .title & vbCrLf
            If Not .Departmant = Nothing Then GetSummary += "Department: " & .Departmant & vbCrLf
            If Not .Office = Nothing Then GetSummary += "Office: " & .Office & vbCrLf
            If Not .Company = Nothing Then GetSummary += "Company: " & .Company & vbCrLf
            ' Unlike the home section, the business Address heading is always written, even with
            ' no street, city or state.
            GetSummary += " Address:" & vbCrLf
            If Not .BusinessStreet = Nothing Then GetSummary += .BusinessStreet & vbCrLf
            If Not .BusinessCity = Nothing Then GetSummary += .BusinessCity & " "
            If Not .BusinessState = Nothing Then GetSummary += .BusinessState & " "
            If Not .BusinessPhone = Nothing Then GetSummary += "Phone: " & .BusinessPhone & vbCrLf
            If Not .BusinessFax = Nothing Then GetSummary += " Fax: " & .BusinessFax & vbCrLf
            If Not .Pager = Nothing Then GetSummary += "Pager: " & .Pager & vbCrLf
            If Not .BusinessWebPage = "http://" Then GetSummary += "Web Page: " & .BusinessWebPage & vbCrLf
            GetSummary += "Notes: " & vbCrLf
            ' The Notes heading is always present, and the note text is added only when it is not
            ' empty.
            If Not .notes = Nothing Then GetSummary += .notes & vbCrLf
        End With
    End Function
    ''' <summary>
    ''' Paste and Copy from either menu go through the shared main-menu handlers.
    ''' </summary>
    Private Sub cmnuItemPasteTree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemPasteTree.Click
        mnuItemPaste_Click(sender, e)
    End Sub

    Private Sub cmnuItemCopyContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemCopyContact.Click
        mnuItemCop_Click(sender, e)
    End Sub

    Private Sub cmnuItemPasteContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuItemPasteContact.Click
        mnuItemPaste_Click(sender, e)
    End Sub

End Class
