Imports System.Drawing
Imports System.Reflection

''' <summary>
''' The simulated Outlook Express address book (Part_30, English). The mail window is started as
''' Part_30.StartPart starts it, on the part's mail database (AGCA Files\04000203.dat put in the
''' temp folder as the exam strip puts it), and the address book is opened from its toolbar.
''' Seeded: folder 1 Shared Contacts with Education (40), John (33), Mary (54), Peter (47) and
''' Sarah (31), and the group Training Team (1: John, Mary); folder 2 Main Identity's Contacts
''' with Linda (58).
''' </summary>
Public Class AddressBookTests
    Implements IDisposable

    Private ReadOnly strMailDB As String = Path.GetTempPath() & "04000203.accdb"
    Private ReadOnly lstTimers As New List(Of Timer)
    Private exInDialog As Exception

    Public Sub New()
        FreshDatabase()
        objGlobalCandidate = New Candidate("C100", "Demo", Language.English, Level.Foundation)
        File.Copy(Path.Combine(ProgramFolder, "AGCA Files", "04000203.dat"), strMailDB, True)
        Call New Part_30().StartPart(30)
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopWaiting()
        lstTimers.ForEach(Sub(tmr) tmr.Dispose())
        Application.OpenForms.OfType(Of frmCreateMessage)().ToList().ForEach(Sub(frm) frm.Dispose())
        Forms.frmNewCall = Nothing
        Forms.frmFind = Nothing
        Forms.FrmTo = Nothing
        Forms.frmNewOutlookFolder = Nothing
        Forms.FrmPropertiesGroup = Nothing
        Forms.frmProperties = Nothing
        Forms.frmAddressBook = Nothing
        Forms.frmOutlookExpress = Nothing
        Forms.frmQuestion = Nothing
        File.Delete(strMailDB)
        If exInDialog IsNot Nothing Then Throw exInDialog
    End Sub

#Region " Helpers "

    Private Shared Function OpenAddressBook() As frmAddressBook
        Forms.frmOutlookExpress.tlbButtonAddressesBook.PerformClick()
        Application.DoEvents()
        Return Forms.frmAddressBook
    End Function

    ''' <summary>
    ''' Does the work on the next dialog of type T (see WhenShown). A dialog still open 3 s later
    ''' (the program broke) is closed, with any message box over it, so a failing test ends; an
    ''' error in the work fails the test when it is disposed.
    ''' </summary>
    Private Sub OnDialog(Of T As Form)(ByVal work As Action(Of T))
        WhenShown(Of T)(Sub(frm)
                            Try
                                work(frm)
                            Catch ex As Exception
                                If exInDialog Is Nothing Then exInDialog = ex
                            End Try
                            Dim tmr As New Timer With {.Interval = 3000}
                            AddHandler tmr.Tick, Sub()
                                                     If frm.IsDisposed OrElse Not frm.Visible Then tmr.Stop() : Return
                                                     Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType.Name = "MessageBoxForm").ToList().ForEach(Sub(f) f.DialogResult = DialogResult.Cancel)
                                                     frm.Close()
                                                 End Sub
                            lstTimers.Add(tmr)
                            tmr.Start()
                        End Sub)
    End Sub

    ''' <summary>Answers the next message boxes in order; the list gets the text of each.</summary>
    Private Function AnswerMessages(ByVal ParamArray arrResults() As DialogResult) As List(Of String)
        Dim lstTexts As New List(Of String)
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 Dim frm As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType.Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None)
                                 If frm Is Nothing OrElse lstTexts.Count = arrResults.Length Then Return
                                 lstTexts.Add(CStr(frm.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)))
                                 frm.DialogResult = arrResults(lstTexts.Count - 1)
                             End Sub
        lstTimers.Add(tmr)
        tmr.Start()
        Return lstTexts
    End Function

    ''' <summary>
    ''' Delete and Properties act on the pane that last got the focus. Under Xvfb with no window
    ''' manager a second window never gets it, so the focus event is raised as a click raises it.
    ''' </summary>
    Private Shared Sub GiveFocus(ByVal ctl As Control)
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Drags the list's drag text ("id;" per contact, "-id;" per group, as the list's MouseDown
    ''' builds it) over the node and drops it there, through the tree's own handlers.
    ''' </summary>
    Private Shared Sub Drop(ByVal book As frmAddressBook, ByVal strDrag As String, ByVal strNode As String)
        Dim rctNode As Rectangle = Node(book, strNode).Bounds
        Dim ptScreen As Point = book.treeFolders.PointToScreen(New Point(rctNode.X + 5, rctNode.Y + rctNode.Height \ 2))
        Dim e As New DragEventArgs(New DataObject(strDrag), 0, ptScreen.X, ptScreen.Y, DragDropEffects.Move, DragDropEffects.Move)
        For Each strEvent As String In {"OnDragOver", "OnDragDrop"}
            GetType(Control).GetMethod(strEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(book.treeFolders, {e})
        Next
    End Sub

    Private Shared Function Nodes(ByVal col As TreeNodeCollection) As IEnumerable(Of TreeNode)
        Return col.Cast(Of TreeNode)().SelectMany(Function(n) {n}.Concat(Nodes(n.Nodes)))
    End Function

    Private Shared Function Node(ByVal book As frmAddressBook, ByVal strText As String) As TreeNode
        Return Nodes(book.treeFolders.Nodes).Single(Function(n) n.Text = strText)
    End Function

    ''' <summary>The rows' ids: cnt_id for a contact, -grp_id for a group.</summary>
    Private Shared Function Tags(ByVal lst As ListView) As Integer()
        Return lst.Items.Cast(Of ListViewItem)().Select(Function(i) CInt(i.Tag)).ToArray()
    End Function

    Private Shared Sub SelectOnly(ByVal lst As ListView, ByVal ParamArray arrTags() As Integer)
        For Each itm As ListViewItem In lst.Items
            itm.Selected = arrTags.Contains(CInt(itm.Tag))
        Next
    End Sub

    Private Shared Function Contact(ByVal intID As Integer) As OutlookContacts
        Dim objContact As New OutlookContacts
        OutlookDB.GetContact(intID, objContact)
        Return objContact
    End Function

    Private Shared Function Emails(ByVal objContact As OutlookContacts) As String()
        Return objContact.EmailAddress.Cast(Of OutlookEmails)().Select(Function(e) CStr(e.Email) & If(CBool(e.default), " (default)", "")).ToArray()
    End Function

    Private Shared Function Ids(ByVal tbl As DataTable, ByVal strColumn As String) As Integer()
        Return tbl.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(strColumn))).ToArray()
    End Function

#End Region

    <Fact>
    Public Sub AddressBookOpensOnTheFirstFolderInEachView()
        Dim book As frmAddressBook = OpenAddressBook()
        Assert.True(book.Visible)
        Assert.Equal({"Shared Contacts", "Training Team", "Main Identity's Contacts"}, Nodes(book.treeFolders.Nodes).Select(Function(n) n.Text))
        Assert.Equal({1, -1, 2}, Nodes(book.treeFolders.Nodes).Select(Function(n) CInt(n.Tag)))
        Assert.Same(book.treeFolders.Nodes(0), book.treeFolders.SelectedNode)
        Assert.Equal({40, 33, 54, 47, 31, -1}, Tags(book.lstViewContacts))
        Assert.Equal({"Mary  Jones ", "mjones@training.example", "", "Valtezo Training Centre", "54"},
                     book.lstViewContacts.Items(2).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
        Assert.Equal("6 Items", book.lblStatus.Text)
        book.txtSearch.Text = "ma"
        Assert.Equal({54}, book.lstViewContacts.SelectedItems.Cast(Of ListViewItem)().Select(Function(i) CInt(i.Tag)))
        book.txtSearch.Text = "["

        Dim arrItems As ToolStripMenuItem() = {book.mnuItemLargeIcon, book.mnuItemSmallIcon, book.mnuItemList, book.mnuItemDetails}
        Dim arrViews As View() = {View.LargeIcon, View.SmallIcon, View.List, View.Details}
        For i As Integer = 0 To 3
            arrItems(i).PerformClick()
            Assert.Equal(arrViews(i), book.lstViewContacts.View)
            Assert.Equal({arrItems(i)}, arrItems.Where(Function(m) m.Checked))
        Next
    End Sub

    <Fact>
    Public Sub NewContactIsSavedListedAndChangedThroughProperties()
        Dim book As frmAddressBook = OpenAddressBook()
        OnDialog(Of frmProperties)(Sub(frm)
                                       frm.txtFirst.Text = "Anna"
                                       frm.txtLast.Text = "Lee"
                                       For Each strEmail As String In {"anna@home.example", "alee@training.example"}
                                           frm.txtEmailAddress.Text = strEmail
                                           frm.btnAdd.PerformClick()
                                       Next
                                       frm.lstEmails.Items(0).Selected = False
                                       frm.lstEmails.Items(1).Selected = True
                                       frm.btnSetAsDefault.PerformClick()
                                       ' With no business page, Go on the Summary and on Business opens nothing.
                                       frm.btnSBgo.PerformClick()
                                       frm.tabProperaties.SelectedTab = frm.pagBusiness
                                       frm.txtBWebPage.Text = ""
                                       frm.btnBGo.PerformClick()
                                       ' Remove with no server row selected (a click on empty list space) keeps the row.
                                       frm.tabProperaties.SelectedTab = frm.pagNetMeeting
                                       frm.txtNCServer.Text = "ils.training.example"
                                       frm.btnNAdd.PerformClick()
                                       frm.lstvNserverAddress.Items(0).Selected = False
                                       frm.btnNRemove.PerformClick()
                                       frm.txtWebPage.Text = "http://anna.home.example"
                                       frm.txtBWebPage.Text = "http://www.training.example"
                                       ' A digital ID, as a stored contact brings one (Import adds none).
                                       frm.lstDDigitalIDs.Items.Add("Anna Lee")
                                       frm.btnOK.PerformClick()
                                   End Sub)
        book.mnuItemNewContact.PerformClick()
        Dim intID As Integer = OutlookDB.getLastContact()
        Dim objSaved As OutlookContacts = Contact(intID)
        Assert.Equal({"Anna", "Lee", "http://anna.home.example", "http://www.training.example"}, {objSaved.FirstName, objSaved.LastName, objSaved.HomeWebPage, objSaved.BusinessWebPage})
        Assert.Equal({"anna@home.example", "alee@training.example (default)"}, Emails(objSaved))
        Assert.Equal({1, 0}, {CInt(objSaved.FolderID), CInt(objSaved.GroupID)})
        Assert.Equal({"ils.training.example"}, objSaved.NetMeetings.Cast(Of OutlookNetMeeting)().Select(Function(n) n.ConfranceName))
        Assert.Equal("alee@training.example", book.lstViewContacts.Items.Cast(Of ListViewItem)().Single(Function(i) CInt(i.Tag) = intID).SubItems(1).Text)

        Dim arrShown As String() = Nothing
        OnDialog(Of frmProperties)(Sub(frm)
                                       arrShown = {frm.txtFirst.Text, frm.txtLast.Text, frm.lstEmails.Items(0).Text, frm.lstEmails.Items(1).Text, frm.txtWebPage.Text, frm.txtBWebPage.Text}
                                       frm.txtLast.Text = "Lee-Smith"
                                       frm.txtBWebPage.Text = "http://www.lee.example"
                                       frm.tabProperaties.SelectedTab = frm.pagDigitalIDs
                                       frm.lstDDigitalIDs.SelectedIndex = 0
                                       frm.btnDRemov.PerformClick()
                                       frm.btnOK.PerformClick()
                                   End Sub)
        SelectOnly(book.lstViewContacts, intID)
        GiveFocus(book.lstViewContacts)
        book.btnProperties.PerformClick()
        Assert.Equal({"Anna", "Lee", "anna@home.example", "alee@training.example (Default E-Mail)", "http://anna.home.example", "http://www.training.example"}, arrShown)
        Assert.Equal(intID, OutlookDB.getLastContact())
        objSaved = Contact(intID)
        Assert.Equal({"Lee-Smith", "http://www.lee.example"}, {objSaved.LastName, objSaved.BusinessWebPage})
        Assert.Empty(objSaved.DigitalIDs)
        Assert.Equal({"anna@home.example", "alee@training.example (default)"}, Emails(objSaved))
        Assert.Equal("Anna  Lee-Smith ", book.lstViewContacts.Items.Cast(Of ListViewItem)().Single(Function(i) CInt(i.Tag) = intID).Text)
    End Sub

    <Fact>
    Public Sub NewGroupOfChosenMembersNewFolderAndDropsOntoThem()
        Dim book As frmAddressBook = OpenAddressBook()
        Dim arrMembers As String() = Nothing
        OnDialog(Of FrmPropertiesGroup)(Sub(frm)
                                            frm.txtGroupName.Text = "Quick Group"
                                            OnDialog(Of FrmTo)(Sub(frmPick)
                                                                   SelectOnly(frmPick.lstContact, 31, 47)
                                                                   frmPick.btnTo.PerformClick()
                                                                   frmPick.btnOk.PerformClick()
                                                               End Sub)
                                            frm.btnSelectMembers.PerformClick()
                                            arrMembers = frm.lstvGroupMembers.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
                                            frm.btnOK.PerformClick()
                                        End Sub)
        book.mnuItemNewGroup.PerformClick()
        Assert.Equal({"Brown Sarah", "Clark Peter"}, arrMembers.OrderBy(Function(s) s))
        Dim intGroup As Integer = OutlookDB.getLastGroup()
        Assert.Equal(-intGroup, CInt(Node(book, "Quick Group").Tag))
        Assert.Equal("Shared Contacts", Node(book, "Quick Group").Parent.Text)
        Assert.Equal({31, 47}, Ids(OutlookDB.GetByGroup(intGroup), "cnt_id").OrderBy(Function(i) i))

        book.treeFolders.SelectedNode = Node(book, "Main Identity's Contacts")
        OnDialog(Of frmNewOutlookFolder)(Sub(frm)
                                             frm.txtFolderName.Text = "Suppliers"
                                             frm.btnOK.PerformClick()
                                         End Sub)
        book.mnuItemNewFolder.PerformClick()
        Assert.Equal("Main Identity's Contacts", Node(book, "Suppliers").Parent.Text)
        Assert.Single(OutlookDB.getFolders().Select("fld_name = 'Suppliers' AND fld_parent_id = 2"))

        ' Linda (folder 2) onto Training Team: she joins it, in its folder 1. John with the whole
        ' group onto folder 2: he leaves the group, and the group moves.
        Dim arrListed As Integer() = Tags(book.lstViewContacts)
        Drop(book, "58;", "Training Team")
        Assert.Equal({1, 1}, {CInt(Contact(58).FolderID), CInt(Contact(58).GroupID)})
        ' The list is left alone until the drag has ended, then shows the group dropped on.
        Assert.Equal(arrListed, Tags(book.lstViewContacts))
        Application.RaiseIdle(EventArgs.Empty)
        Assert.Equal(Ids(OutlookDB.GetByGroup(1), "cnt_id"), Tags(book.lstViewContacts))
        Drop(book, "33;-1;", "Main Identity's Contacts")
        Application.RaiseIdle(EventArgs.Empty)
        Assert.Contains(33, Tags(book.lstViewContacts))
        Assert.Equal({2, 0}, {CInt(Contact(33).FolderID), CInt(Contact(33).GroupID)})
        Assert.Equal("Main Identity's Contacts", Node(book, "Training Team").Parent.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesContactGroupAndFolderButNotTheFixedFolders()
        OutlookDB.insertFolder("Suppliers", 2)
        OutlookDB.insertFolder("Local", 3)
        OutlookDB.Add(New OutlookContacts With {.FirstName = "Omar", .FolderID = 4})
        Dim book As frmAddressBook = OpenAddressBook()
        Dim lstTexts As List(Of String) = AnswerMessages(DialogResult.Yes, DialogResult.Yes, DialogResult.OK, DialogResult.OK, DialogResult.Yes)

        SelectOnly(book.lstViewContacts, 40)
        GiveFocus(book.lstViewContacts)
        book.btnDelete.PerformClick()
        ' Only the row's absence: under Mono, LoadFolders' Nodes.Clear moves the tree's selection
        ' to folder 2 (raising AfterSelect), and the book then shows that folder.
        Assert.DoesNotContain(40, Tags(book.lstViewContacts))
        Assert.Equal({33, 54, 47, 31}, Ids(OutlookDB.GetByFolder(1), "cnt_id"))

        GiveFocus(book.treeFolders)
        book.treeFolders.SelectedNode = Node(book, "Training Team")
        book.mnuItemDelete.PerformClick()
        Assert.Equal(0, OutlookDB.getGroups().Rows.Count)
        Assert.Equal({0, 0}, {CInt(Contact(33).GroupID), CInt(Contact(54).GroupID)})

        For Each strFolder As String In {"Shared Contacts", "Main Identity's Contacts", "Suppliers"}
            book.treeFolders.SelectedNode = Node(book, strFolder)
            book.mnuItemDelete.PerformClick()
        Next
        Assert.Equal({"Shared Contacts", "Main Identity's Contacts"}, Nodes(book.treeFolders.Nodes).Select(Function(n) n.Text))
        Assert.Equal({1, 2}, Ids(OutlookDB.getFolders(), "fld_id"))
        Assert.Equal({31, 33, 47, 54, 58}, Ids(OutlookDB.GetAllContacts(), "cnt_id").OrderBy(Function(i) i))
        Assert.Equal({objGlobalKeys.GetKey(38).Replace("###", Chr(13)), objGlobalKeys.GetKey(23).Replace("###", Chr(13)),
                      objGlobalKeys.GetKey(43), objGlobalKeys.GetKey(43), objGlobalKeys.GetKey(22).Replace("@@@", "Suppliers")}, lstTexts)
    End Sub

    <Fact>
    Public Sub FindPeopleByNameAndEmailOpensPropertiesAndAsksForCriteria()
        Dim book As frmAddressBook = OpenAddressBook()
        Dim lstTexts As List(Of String) = AnswerMessages(DialogResult.OK, DialogResult.OK)
        Dim lstFound As New List(Of String())
        Dim strPropertiesOf As String = Nothing
        Dim found = Function(frm As frmFind) frm.lstAddresses.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray()
        OnDialog(Of frmFind)(Sub(frm)
                                 frm.txtName.Text = "john"
                                 frm.btnFindNow.PerformClick()
                                 lstFound.Add(found(frm))
                                 frm.btnClearAll.PerformClick()
                                 frm.txtEmail.Text = "home.example"
                                 frm.btnFindNow.PerformClick()
                                 lstFound.Add(found(frm))
                                 OnDialog(Of frmProperties)(Sub(frmContact)
                                                                strPropertiesOf = frmContact.txtFirst.Text & " " & frmContact.txtS_EmailAddress.Text
                                                                frmContact.btnCancel.PerformClick()
                                                            End Sub)
                                 frm.lstAddresses.Items(1).Selected = True
                                 frm.btnProperties.PerformClick()
                                 frm.btnClearAll.PerformClick()
                                 frm.btnFindNow.PerformClick()
                                 frm.txtName.Text = "nobody"
                                 frm.btnFindNow.PerformClick()
                                 lstFound.Add(found(frm))
                                 frm.btnClose.PerformClick()
                             End Sub)
        book.FindPeopleToolStripMenuItem.PerformClick()
        Dim strJohn As String = "John  Smith |jsmith@training.example|+44 20 7946 0555|Valtezo Training Centre|33"
        Assert.Equal({strJohn}, lstFound(0))
        Assert.Equal({strJohn, "Mary  Jones |mjones@training.example||Valtezo Training Centre|54"}, lstFound(1))
        Assert.Equal("Mary mjones@training.example", strPropertiesOf)
        Assert.Empty(lstFound(2))
        Assert.Equal({objGlobalKeys.GetKey(24).Replace("###", Chr(13)), objGlobalKeys.GetKey(25).Replace("###", Chr(13))}, lstTexts)
    End Sub

    <Fact>
    Public Sub ToListsContactsByFolderAndContactsPaneMailsTheDefaultAddress()
        Dim main As frmOutlookExpress = Forms.frmOutlookExpress
        main.tlbButtonCreateMail.PerformButtonClick()
        Dim frmMessage As frmCreateMessage = Application.OpenForms.OfType(Of frmCreateMessage)().Single()
        Dim lstListed As New List(Of Integer())
        OnDialog(Of FrmTo)(Sub(frm)
                               lstListed.Add(Tags(frm.lstContact))
                               SelectOnly(frm.lstContact, 33, 54)
                               frm.btnTo.PerformClick()
                               frm.cmbContentIdentity.SelectedIndex = 1
                               lstListed.Add(Tags(frm.lstContact))
                               frm.btnOk.PerformClick()
                           End Sub)
        frmMessage.btnTo.PerformClick()
        Assert.Equal({40, 33, 54, 47, 31}, lstListed(0))
        Assert.Equal({58}, lstListed(1))
        Assert.Equal("jsmith@training.example;mjones@training.example;", frmMessage.txtTo.Text)

        SelectOnly(main.lstViewContacts, 54)
        main.cmnuItemSendMail.PerformClick()
        Dim frmToMary As frmCreateMessage = Application.OpenForms.OfType(Of frmCreateMessage)().Single(Function(f) f IsNot frmMessage)
        Assert.True(frmToMary.Visible)
        Assert.Equal("mjones@training.example", frmToMary.txtTo.Text)

        AnswerMessages(DialogResult.Yes)
        SelectOnly(main.lstViewContacts, 33, 54)
        main.cmnuItemDeleteContact.PerformClick()
        Assert.Equal({31, 40, 47, 58}, Ids(OutlookDB.GetAllContacts(), "cnt_id").OrderBy(Function(i) i))
    End Sub

    <Fact>
    Public Sub DialListsEveryContactWithTheirNumbers()
        OutlookDB.Add(New OutlookContacts With {.FirstName = "Zoe", .FolderID = 2})
        Dim book As frmAddressBook = OpenAddressBook()
        Dim arrContacts As String() = Nothing
        Dim lstNumbers As New List(Of String())
        OnDialog(Of frmNewCall)(Sub(frm)
                                    arrContacts = frm.comContacts.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Name"))).ToArray()
                                    For Each intIndex As Integer In {0, 1, 6}
                                        frm.comContacts.SelectedIndex = intIndex
                                        lstNumbers.Add(frm.comPhoneNumber.Items.Cast(Of String)().ToArray())
                                    Next
                                    frm.btnClose.PerformClick()
                                End Sub)
        book.mnuItemDial.PerformClick()
        Assert.Equal({"Education  Consultation", "John  Smith", "Linda  White", "Mary  Jones", "Peter  Clark", "Sarah  Brown", "Zoe  "}, arrContacts)
        Assert.Equal({"Business: +44 20 7946 0140"}, lstNumbers(0))
        Assert.Equal({"Business Fax: +44 20 7946 0199", "Business: +44 20 7946 0112", "Home: +44 20 7946 0555", "Mobile: +44 7700 900112"}, lstNumbers(1))
        Assert.Equal({"No Phone Numbers Available"}, lstNumbers(2))
    End Sub

    ''' <summary>The guards: a contact, group or folder with no name is not saved, and No keeps a contact.</summary>
    <Fact>
    Public Sub NothingIsSavedWithoutANameNorDeletedWithoutAYes()
        Dim book As frmAddressBook = OpenAddressBook()
        Dim lstTexts As List(Of String) = AnswerMessages(DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.No)
        OnDialog(Of frmProperties)(Sub(frm)
                                       frm.btnOK.PerformClick()
                                       frm.btnCancel.PerformClick()
                                   End Sub)
        book.mnuItemNewContact.PerformClick()
        OnDialog(Of FrmPropertiesGroup)(Sub(frm)
                                            frm.txtGroupName.Text = " "
                                            frm.btnOK.PerformClick()
                                            frm.btnCancel.PerformClick()
                                        End Sub)
        book.mnuItemNewGroup.PerformClick()
        OnDialog(Of frmNewOutlookFolder)(Sub(frm)
                                             frm.txtFolderName.Text = " "
                                             frm.btnOK.PerformClick()
                                             frm.btnCancel.PerformClick()
                                         End Sub)
        book.mnuItemNewFolder.PerformClick()
        SelectOnly(book.lstViewContacts, 40)
        GiveFocus(book.lstViewContacts)
        book.btnDelete.PerformClick()

        Assert.Equal({objGlobalKeys.GetKey(29).Replace("###", vbCr), objGlobalKeys.GetKey("key_empty_groupName"),
                      objGlobalKeys.GetKey(27).Replace("###", vbCr), objGlobalKeys.GetKey(38).Replace("###", Chr(13))}, lstTexts)
        Assert.Equal({31, 33, 40, 47, 54, 58}, Ids(OutlookDB.GetAllContacts(), "cnt_id").OrderBy(Function(i) i))
        Assert.Equal(1, OutlookDB.getGroups().Rows.Count)
        Assert.Equal(2, OutlookDB.getFolders().Rows.Count)
    End Sub

    ''' <summary>Find People's rules: the name in either order and any case, any of a contact's
    ''' addresses, the address, phone and other fields, and every filled field at once.</summary>
    <Fact>
    Public Sub FindMatchesEveryFilledFieldInAnyNameOrderAndAnyAddress()
        Dim find = Function(strName As String, strEmail As String, strAddress As String, strPhone As String, strOther As String) Ids(OutlookDB.FindContact(strName, strEmail, strAddress, strPhone, strOther), "cnt_id")
        Assert.Equal({33}, find("SMITH john", "", "", "", ""))
        Assert.Equal({33, 54}, find("", "HOME.example", "", "", ""))
        Assert.Equal({33, 54}, find("", "", "king street", "", ""))
        Assert.Equal({58}, find("", "", "", "0158", ""))
        Assert.Equal({33}, find("jo", "", "", "", "administration"))
    End Sub

End Class
