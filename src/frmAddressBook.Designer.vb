Partial Class frmAddressBook
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddressBook))
        Me.MainContainer = New System.Windows.Forms.SplitContainer()
        Me.treeFolders = New System.Windows.Forms.TreeView()
        Me.cmnuTreeFolders = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemNewContactTree = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemNewGroupTree = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemNewFolderTree = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemPasteTree = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemPropertiestTree = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemDeleteTree = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemFindTree = New System.Windows.Forms.ToolStripMenuItem()
        Me.imgListTreeFolders = New System.Windows.Forms.ImageList(Me.components)
        Me.lstViewContacts = New System.Windows.Forms.ListView()
        Me.colName = New System.Windows.Forms.ColumnHeader()
        Me.colEmail = New System.Windows.Forms.ColumnHeader()
        Me.colHomePhone = New System.Windows.Forms.ColumnHeader()
        Me.colBphone = New System.Windows.Forms.ColumnHeader()
        Me.colPager = New System.Windows.Forms.ColumnHeader()
        Me.colMobile = New System.Windows.Forms.ColumnHeader()
        Me.colBfax = New System.Windows.Forms.ColumnHeader()
        Me.colHomeFax = New System.Windows.Forms.ColumnHeader()
        Me.colJobTitle = New System.Windows.Forms.ColumnHeader()
        Me.colDepartment = New System.Windows.Forms.ColumnHeader()
        Me.colOffice = New System.Windows.Forms.ColumnHeader()
        Me.colBirthday = New System.Windows.Forms.ColumnHeader()
        Me.colAnnivrsary = New System.Windows.Forms.ColumnHeader()
        Me.colCompany = New System.Windows.Forms.ColumnHeader()
        Me.colID = New System.Windows.Forms.ColumnHeader()
        Me.cmnuLstViewContacts = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemNewGroupContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemFolderContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemCopyContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemPasteContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemActionContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemPropertiesContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemDeleteContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemFindContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.imgListContactsLarg = New System.Windows.Forms.ImageList(Me.components)
        Me.imgListContacts = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlSearch = New System.Windows.Forms.Panel()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.AddressBookMainMenu = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNewContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNewGroup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNewFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemCop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfileToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.FindPeopleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemToolbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemStatusBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemFoldersAndGroups = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemLargeIcon = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemSmallIcon = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemSortBy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemName = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailAddressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemInfo1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemInfo2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.FirstNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.AscendingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescendingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemAccounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ActionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemSendMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendMailToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NothingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemDial = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsAndIndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutAddressBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.conMnuUserInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemHomePhone = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemBusinessPhone = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemPager = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemBusinessFax = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemHomeFax = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemCompany = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemJobTitle = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemDepartment = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemOffice = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemBirthday = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemAnniversary = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddressBookToolbar = New System.Windows.Forms.ToolStrip()
        Me.btnNewContact = New System.Windows.Forms.ToolStripSplitButton()
        Me.cmnuItemNewContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemNewGroup = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemNewFolde = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnProperties = New System.Windows.Forms.ToolStripButton()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.btnFindPeople = New System.Windows.Forms.ToolStripButton()
        Me.ptnPrint = New System.Windows.Forms.ToolStripButton()
        Me.btnAction = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddressBookStatusbar = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MainContainer.Panel1.SuspendLayout()
        Me.MainContainer.Panel2.SuspendLayout()
        Me.MainContainer.SuspendLayout()
        Me.cmnuTreeFolders.SuspendLayout()
        Me.cmnuLstViewContacts.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        Me.AddressBookMainMenu.SuspendLayout()
        Me.conMnuUserInfo.SuspendLayout()
        Me.AddressBookToolbar.SuspendLayout()
        Me.AddressBookStatusbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainContainer
        '
        resources.ApplyResources(Me.MainContainer, "MainContainer")
        Me.MainContainer.Name = "MainContainer"
        '
        'MainContainer.Panel1
        '
        Me.MainContainer.Panel1.Controls.Add(Me.treeFolders)
        '
        'MainContainer.Panel2
        '
        Me.MainContainer.Panel2.Controls.Add(Me.lstViewContacts)
        Me.MainContainer.Panel2.Controls.Add(Me.pnlSearch)
        '
        'treeFolders
        '
        Me.treeFolders.AllowDrop = True
        Me.treeFolders.ContextMenuStrip = Me.cmnuTreeFolders
        resources.ApplyResources(Me.treeFolders, "treeFolders")
        Me.treeFolders.FullRowSelect = True
        Me.treeFolders.HideSelection = False
        Me.treeFolders.ImageList = Me.imgListTreeFolders
        Me.treeFolders.Name = "treeFolders"
        '
        'cmnuTreeFolders
        '
        Me.cmnuTreeFolders.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ToolStripMenuItem20, Me.cmnuItemPasteTree, Me.ToolStripMenuItem21, Me.cmnuItemPropertiestTree, Me.cmnuItemDeleteTree, Me.ToolStripMenuItem22, Me.cmnuItemFindTree})
        Me.cmnuTreeFolders.Name = "cmnuTreeFolders"
        resources.ApplyResources(Me.cmnuTreeFolders, "cmnuTreeFolders")
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemNewContactTree, Me.cmnuItemNewGroupTree, Me.cmnuItemNewFolderTree})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        '
        'cmnuItemNewContactTree
        '
        Me.cmnuItemNewContactTree.Name = "cmnuItemNewContactTree"
        resources.ApplyResources(Me.cmnuItemNewContactTree, "cmnuItemNewContactTree")
        '
        'cmnuItemNewGroupTree
        '
        Me.cmnuItemNewGroupTree.Name = "cmnuItemNewGroupTree"
        resources.ApplyResources(Me.cmnuItemNewGroupTree, "cmnuItemNewGroupTree")
        '
        'cmnuItemNewFolderTree
        '
        Me.cmnuItemNewFolderTree.Name = "cmnuItemNewFolderTree"
        resources.ApplyResources(Me.cmnuItemNewFolderTree, "cmnuItemNewFolderTree")
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        resources.ApplyResources(Me.ToolStripMenuItem20, "ToolStripMenuItem20")
        '
        'cmnuItemPasteTree
        '
        Me.cmnuItemPasteTree.Name = "cmnuItemPasteTree"
        resources.ApplyResources(Me.cmnuItemPasteTree, "cmnuItemPasteTree")
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        resources.ApplyResources(Me.ToolStripMenuItem21, "ToolStripMenuItem21")
        '
        'cmnuItemPropertiestTree
        '
        Me.cmnuItemPropertiestTree.Name = "cmnuItemPropertiestTree"
        resources.ApplyResources(Me.cmnuItemPropertiestTree, "cmnuItemPropertiestTree")
        '
        'cmnuItemDeleteTree
        '
        Me.cmnuItemDeleteTree.Name = "cmnuItemDeleteTree"
        resources.ApplyResources(Me.cmnuItemDeleteTree, "cmnuItemDeleteTree")
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        resources.ApplyResources(Me.ToolStripMenuItem22, "ToolStripMenuItem22")
        '
        'cmnuItemFindTree
        '
        Me.cmnuItemFindTree.Name = "cmnuItemFindTree"
        resources.ApplyResources(Me.cmnuItemFindTree, "cmnuItemFindTree")
        '
        'imgListTreeFolders
        '
        Me.imgListTreeFolders.ImageStream = CType(resources.GetObject("imgListTreeFolders.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListTreeFolders.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListTreeFolders.Images.SetKeyName(0, "ContactFindFolder.gif")
        Me.imgListTreeFolders.Images.SetKeyName(1, "ContactFindOpenedFolder.gif")
        Me.imgListTreeFolders.Images.SetKeyName(2, "ContactFindGroup.gif")
        Me.imgListTreeFolders.Images.SetKeyName(3, "ContactShared.gif")
        '
        'lstViewContacts
        '
        Me.lstViewContacts.AllowDrop = True
        Me.lstViewContacts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName, Me.colEmail, Me.colHomePhone, Me.colBphone, Me.colPager, Me.colMobile, Me.colBfax, Me.colHomeFax, Me.colJobTitle, Me.colDepartment, Me.colOffice, Me.colBirthday, Me.colAnnivrsary, Me.colCompany, Me.colID})
        Me.lstViewContacts.ContextMenuStrip = Me.cmnuLstViewContacts
        resources.ApplyResources(Me.lstViewContacts, "lstViewContacts")
        Me.lstViewContacts.FullRowSelect = True
        Me.lstViewContacts.HideSelection = False
        Me.lstViewContacts.LargeImageList = Me.imgListContactsLarg
        Me.lstViewContacts.Name = "lstViewContacts"
        Me.lstViewContacts.ShowItemToolTips = True
        Me.lstViewContacts.SmallImageList = Me.imgListContacts
        Me.lstViewContacts.UseCompatibleStateImageBehavior = False
        '
        'colName
        '
        resources.ApplyResources(Me.colName, "colName")
        '
        'colEmail
        '
        resources.ApplyResources(Me.colEmail, "colEmail")
        '
        'colHomePhone
        '
        Me.colHomePhone.Tag = "cnt_HomePhon"
        resources.ApplyResources(Me.colHomePhone, "colHomePhone")
        '
        'colBphone
        '
        Me.colBphone.Tag = "cnt_BusinessPhone"
        resources.ApplyResources(Me.colBphone, "colBphone")
        '
        'colPager
        '
        Me.colPager.Tag = "cnt_Page"
        resources.ApplyResources(Me.colPager, "colPager")
        '
        'colMobile
        '
        resources.ApplyResources(Me.colMobile, "colMobile")
        '
        'colBfax
        '
        Me.colBfax.Tag = "cnt_BusinessFax"
        resources.ApplyResources(Me.colBfax, "colBfax")
        '
        'colHomeFax
        '
        Me.colHomeFax.Tag = "cnt_homeFax"
        resources.ApplyResources(Me.colHomeFax, "colHomeFax")
        '
        'colJobTitle
        '
        Me.colJobTitle.Tag = "cnt_JobTitle"
        resources.ApplyResources(Me.colJobTitle, "colJobTitle")
        '
        'colDepartment
        '
        Me.colDepartment.Tag = "cnt_Departmant"
        resources.ApplyResources(Me.colDepartment, "colDepartment")
        '
        'colOffice
        '
        Me.colOffice.Tag = "cnt_Office"
        resources.ApplyResources(Me.colOffice, "colOffice")
        '
        'colBirthday
        '
        Me.colBirthday.Tag = "cnt_Birthday"
        resources.ApplyResources(Me.colBirthday, "colBirthday")
        '
        'colAnnivrsary
        '
        Me.colAnnivrsary.Tag = "cnt_Anniversary"
        resources.ApplyResources(Me.colAnnivrsary, "colAnnivrsary")
        '
        'colCompany
        '
        Me.colCompany.Tag = "cnt_Company"
        resources.ApplyResources(Me.colCompany, "colCompany")
        '
        'colID
        '
        resources.ApplyResources(Me.colID, "colID")
        '
        'cmnuLstViewContacts
        '
        Me.cmnuLstViewContacts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem26, Me.ToolStripSeparator1, Me.cmnuItemCopyContact, Me.cmnuItemPasteContact, Me.ToolStripSeparator2, Me.cmnuItemActionContact, Me.ToolStripMenuItem34, Me.cmnuItemPropertiesContact, Me.cmnuItemDeleteContact, Me.ToolStripSeparator3, Me.cmnuItemFindContact})
        Me.cmnuLstViewContacts.Name = "cmnuLstViewContacts"
        resources.ApplyResources(Me.cmnuLstViewContacts, "cmnuLstViewContacts")
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemContact, Me.cmnuItemNewGroupContact, Me.cmnuItemFolderContact})
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        resources.ApplyResources(Me.ToolStripMenuItem26, "ToolStripMenuItem26")
        '
        'cmnuItemContact
        '
        Me.cmnuItemContact.Name = "cmnuItemContact"
        resources.ApplyResources(Me.cmnuItemContact, "cmnuItemContact")
        '
        'cmnuItemNewGroupContact
        '
        Me.cmnuItemNewGroupContact.Name = "cmnuItemNewGroupContact"
        resources.ApplyResources(Me.cmnuItemNewGroupContact, "cmnuItemNewGroupContact")
        '
        'cmnuItemFolderContact
        '
        Me.cmnuItemFolderContact.Name = "cmnuItemFolderContact"
        resources.ApplyResources(Me.cmnuItemFolderContact, "cmnuItemFolderContact")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'cmnuItemCopyContact
        '
        Me.cmnuItemCopyContact.Name = "cmnuItemCopyContact"
        resources.ApplyResources(Me.cmnuItemCopyContact, "cmnuItemCopyContact")
        '
        'cmnuItemPasteContact
        '
        Me.cmnuItemPasteContact.Name = "cmnuItemPasteContact"
        resources.ApplyResources(Me.cmnuItemPasteContact, "cmnuItemPasteContact")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'cmnuItemActionContact
        '
        Me.cmnuItemActionContact.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28})
        Me.cmnuItemActionContact.Name = "cmnuItemActionContact"
        resources.ApplyResources(Me.cmnuItemActionContact, "cmnuItemActionContact")
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        resources.ApplyResources(Me.ToolStripMenuItem23, "ToolStripMenuItem23")
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25})
        resources.ApplyResources(Me.ToolStripMenuItem24, "ToolStripMenuItem24")
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        resources.ApplyResources(Me.ToolStripMenuItem25, "ToolStripMenuItem25")
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        resources.ApplyResources(Me.ToolStripMenuItem27, "ToolStripMenuItem27")
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        resources.ApplyResources(Me.ToolStripMenuItem28, "ToolStripMenuItem28")
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        resources.ApplyResources(Me.ToolStripMenuItem34, "ToolStripMenuItem34")
        '
        'cmnuItemPropertiesContact
        '
        Me.cmnuItemPropertiesContact.Name = "cmnuItemPropertiesContact"
        resources.ApplyResources(Me.cmnuItemPropertiesContact, "cmnuItemPropertiesContact")
        '
        'cmnuItemDeleteContact
        '
        Me.cmnuItemDeleteContact.Name = "cmnuItemDeleteContact"
        resources.ApplyResources(Me.cmnuItemDeleteContact, "cmnuItemDeleteContact")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'cmnuItemFindContact
        '
        Me.cmnuItemFindContact.Name = "cmnuItemFindContact"
        resources.ApplyResources(Me.cmnuItemFindContact, "cmnuItemFindContact")
        '
        'imgListContactsLarg
        '
        Me.imgListContactsLarg.ImageStream = CType(resources.GetObject("imgListContactsLarg.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListContactsLarg.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListContactsLarg.Images.SetKeyName(0, "Contact2.gif")
        Me.imgListContactsLarg.Images.SetKeyName(1, "ContactGroup.gif")
        '
        'imgListContacts
        '
        Me.imgListContacts.ImageStream = CType(resources.GetObject("imgListContacts.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListContacts.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListContacts.Images.SetKeyName(0, "Contact.gif")
        Me.imgListContacts.Images.SetKeyName(1, "ContactFindGroup.gif")
        '
        'pnlSearch
        '
        Me.pnlSearch.Controls.Add(Me.txtSearch)
        Me.pnlSearch.Controls.Add(Me.lblSearch)
        resources.ApplyResources(Me.pnlSearch, "pnlSearch")
        Me.pnlSearch.Name = "pnlSearch"
        '
        'txtSearch
        '
        resources.ApplyResources(Me.txtSearch, "txtSearch")
        Me.txtSearch.Name = "txtSearch"
        '
        'lblSearch
        '
        resources.ApplyResources(Me.lblSearch, "lblSearch")
        Me.lblSearch.Name = "lblSearch"
        '
        'AddressBookMainMenu
        '
        resources.ApplyResources(Me.AddressBookMainMenu, "AddressBookMainMenu")
        Me.AddressBookMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.AddressBookMainMenu.Name = "AddressBookMainMenu"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemNewContact, Me.mnuItemNewGroup, Me.mnuItemNewFolder, Me.ToolStripMenuItem1, Me.mnuItemProperties, Me.mnuItemDelete, Me.ToolStripMenuItem2, Me.ImportToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ToolStripMenuItem3, Me.PrintToolStripMenuItem, Me.ToolStripMenuItem4, Me.mnuItemExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'mnuItemNewContact
        '
        Me.mnuItemNewContact.Name = "mnuItemNewContact"
        resources.ApplyResources(Me.mnuItemNewContact, "mnuItemNewContact")
        '
        'mnuItemNewGroup
        '
        Me.mnuItemNewGroup.Name = "mnuItemNewGroup"
        resources.ApplyResources(Me.mnuItemNewGroup, "mnuItemNewGroup")
        '
        'mnuItemNewFolder
        '
        Me.mnuItemNewFolder.Name = "mnuItemNewFolder"
        resources.ApplyResources(Me.mnuItemNewFolder, "mnuItemNewFolder")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'mnuItemProperties
        '
        Me.mnuItemProperties.Name = "mnuItemProperties"
        resources.ApplyResources(Me.mnuItemProperties, "mnuItemProperties")
        '
        'mnuItemDelete
        '
        Me.mnuItemDelete.Name = "mnuItemDelete"
        resources.ApplyResources(Me.mnuItemDelete, "mnuItemDelete")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        resources.ApplyResources(Me.ImportToolStripMenuItem, "ImportToolStripMenuItem")
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        resources.ApplyResources(Me.ExportToolStripMenuItem, "ExportToolStripMenuItem")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        resources.ApplyResources(Me.PrintToolStripMenuItem, "PrintToolStripMenuItem")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'mnuItemExit
        '
        Me.mnuItemExit.Name = "mnuItemExit"
        resources.ApplyResources(Me.mnuItemExit, "mnuItemExit")
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemCop, Me.mnuItemPaste, Me.ToolStripMenuItem6, Me.mnuItemSelectAll, Me.ProfileToolStripMenuItem, Me.mnuItemProfile, Me.ToolStripMenuItem7, Me.FindPeopleToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        resources.ApplyResources(Me.EditToolStripMenuItem, "EditToolStripMenuItem")
        '
        'mnuItemCop
        '
        Me.mnuItemCop.Name = "mnuItemCop"
        resources.ApplyResources(Me.mnuItemCop, "mnuItemCop")
        '
        'mnuItemPaste
        '
        Me.mnuItemPaste.Name = "mnuItemPaste"
        resources.ApplyResources(Me.mnuItemPaste, "mnuItemPaste")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'mnuItemSelectAll
        '
        Me.mnuItemSelectAll.Name = "mnuItemSelectAll"
        resources.ApplyResources(Me.mnuItemSelectAll, "mnuItemSelectAll")
        '
        'ProfileToolStripMenuItem
        '
        Me.ProfileToolStripMenuItem.Name = "ProfileToolStripMenuItem"
        resources.ApplyResources(Me.ProfileToolStripMenuItem, "ProfileToolStripMenuItem")
        '
        'mnuItemProfile
        '
        Me.mnuItemProfile.Name = "mnuItemProfile"
        resources.ApplyResources(Me.mnuItemProfile, "mnuItemProfile")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'FindPeopleToolStripMenuItem
        '
        Me.FindPeopleToolStripMenuItem.Name = "FindPeopleToolStripMenuItem"
        resources.ApplyResources(Me.FindPeopleToolStripMenuItem, "FindPeopleToolStripMenuItem")
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemToolbar, Me.mnuItemStatusBar, Me.mnuItemFoldersAndGroups, Me.ToolStripMenuItem8, Me.mnuItemLargeIcon, Me.mnuItemSmallIcon, Me.mnuItemList, Me.mnuItemDetails, Me.ToolStripMenuItem9, Me.mnuItemSortBy, Me.ToolStripMenuItem10, Me.mnuItemRefresh})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        '
        'mnuItemToolbar
        '
        Me.mnuItemToolbar.Checked = True
        Me.mnuItemToolbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuItemToolbar.Name = "mnuItemToolbar"
        resources.ApplyResources(Me.mnuItemToolbar, "mnuItemToolbar")
        '
        'mnuItemStatusBar
        '
        Me.mnuItemStatusBar.Checked = True
        Me.mnuItemStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuItemStatusBar.Name = "mnuItemStatusBar"
        resources.ApplyResources(Me.mnuItemStatusBar, "mnuItemStatusBar")
        '
        'mnuItemFoldersAndGroups
        '
        Me.mnuItemFoldersAndGroups.Checked = True
        Me.mnuItemFoldersAndGroups.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuItemFoldersAndGroups.Name = "mnuItemFoldersAndGroups"
        resources.ApplyResources(Me.mnuItemFoldersAndGroups, "mnuItemFoldersAndGroups")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'mnuItemLargeIcon
        '
        Me.mnuItemLargeIcon.Checked = True
        Me.mnuItemLargeIcon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuItemLargeIcon.Name = "mnuItemLargeIcon"
        resources.ApplyResources(Me.mnuItemLargeIcon, "mnuItemLargeIcon")
        '
        'mnuItemSmallIcon
        '
        Me.mnuItemSmallIcon.Name = "mnuItemSmallIcon"
        resources.ApplyResources(Me.mnuItemSmallIcon, "mnuItemSmallIcon")
        '
        'mnuItemList
        '
        Me.mnuItemList.Name = "mnuItemList"
        resources.ApplyResources(Me.mnuItemList, "mnuItemList")
        '
        'mnuItemDetails
        '
        Me.mnuItemDetails.Name = "mnuItemDetails"
        resources.ApplyResources(Me.mnuItemDetails, "mnuItemDetails")
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        '
        'mnuItemSortBy
        '
        Me.mnuItemSortBy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemName, Me.EmailAddressToolStripMenuItem, Me.mnuItemInfo1, Me.mnuItemInfo2, Me.ToolStripMenuItem11, Me.FirstNameToolStripMenuItem, Me.LastNameToolStripMenuItem, Me.ToolStripMenuItem12, Me.AscendingToolStripMenuItem, Me.DescendingToolStripMenuItem})
        Me.mnuItemSortBy.Name = "mnuItemSortBy"
        resources.ApplyResources(Me.mnuItemSortBy, "mnuItemSortBy")
        '
        'mnuItemName
        '
        Me.mnuItemName.Checked = True
        Me.mnuItemName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuItemName.Name = "mnuItemName"
        resources.ApplyResources(Me.mnuItemName, "mnuItemName")
        '
        'EmailAddressToolStripMenuItem
        '
        Me.EmailAddressToolStripMenuItem.Name = "EmailAddressToolStripMenuItem"
        resources.ApplyResources(Me.EmailAddressToolStripMenuItem, "EmailAddressToolStripMenuItem")
        '
        'mnuItemInfo1
        '
        resources.ApplyResources(Me.mnuItemInfo1, "mnuItemInfo1")
        Me.mnuItemInfo1.Name = "mnuItemInfo1"
        '
        'mnuItemInfo2
        '
        resources.ApplyResources(Me.mnuItemInfo2, "mnuItemInfo2")
        Me.mnuItemInfo2.Name = "mnuItemInfo2"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        '
        'FirstNameToolStripMenuItem
        '
        Me.FirstNameToolStripMenuItem.Checked = True
        Me.FirstNameToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FirstNameToolStripMenuItem.Name = "FirstNameToolStripMenuItem"
        resources.ApplyResources(Me.FirstNameToolStripMenuItem, "FirstNameToolStripMenuItem")
        '
        'LastNameToolStripMenuItem
        '
        Me.LastNameToolStripMenuItem.Name = "LastNameToolStripMenuItem"
        resources.ApplyResources(Me.LastNameToolStripMenuItem, "LastNameToolStripMenuItem")
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        resources.ApplyResources(Me.ToolStripMenuItem12, "ToolStripMenuItem12")
        '
        'AscendingToolStripMenuItem
        '
        Me.AscendingToolStripMenuItem.Checked = True
        Me.AscendingToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AscendingToolStripMenuItem.Name = "AscendingToolStripMenuItem"
        resources.ApplyResources(Me.AscendingToolStripMenuItem, "AscendingToolStripMenuItem")
        '
        'DescendingToolStripMenuItem
        '
        Me.DescendingToolStripMenuItem.Name = "DescendingToolStripMenuItem"
        resources.ApplyResources(Me.DescendingToolStripMenuItem, "DescendingToolStripMenuItem")
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        'mnuItemRefresh
        '
        Me.mnuItemRefresh.Name = "mnuItemRefresh"
        resources.ApplyResources(Me.mnuItemRefresh, "mnuItemRefresh")
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemAccounts, Me.ToolStripMenuItem13, Me.ActionToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        resources.ApplyResources(Me.ToolsToolStripMenuItem, "ToolsToolStripMenuItem")
        '
        'mnuItemAccounts
        '
        Me.mnuItemAccounts.Name = "mnuItemAccounts"
        resources.ApplyResources(Me.mnuItemAccounts, "mnuItemAccounts")
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        resources.ApplyResources(Me.ToolStripMenuItem13, "ToolStripMenuItem13")
        '
        'ActionToolStripMenuItem
        '
        Me.ActionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemSendMail, Me.SendMailToToolStripMenuItem, Me.mnuItemDial, Me.InternetToolStripMenuItem})
        Me.ActionToolStripMenuItem.Name = "ActionToolStripMenuItem"
        resources.ApplyResources(Me.ActionToolStripMenuItem, "ActionToolStripMenuItem")
        '
        'mnuItemSendMail
        '
        Me.mnuItemSendMail.Name = "mnuItemSendMail"
        resources.ApplyResources(Me.mnuItemSendMail, "mnuItemSendMail")
        '
        'SendMailToToolStripMenuItem
        '
        Me.SendMailToToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NothingToolStripMenuItem})
        resources.ApplyResources(Me.SendMailToToolStripMenuItem, "SendMailToToolStripMenuItem")
        Me.SendMailToToolStripMenuItem.Name = "SendMailToToolStripMenuItem"
        '
        'NothingToolStripMenuItem
        '
        Me.NothingToolStripMenuItem.Name = "NothingToolStripMenuItem"
        resources.ApplyResources(Me.NothingToolStripMenuItem, "NothingToolStripMenuItem")
        '
        'mnuItemDial
        '
        Me.mnuItemDial.Name = "mnuItemDial"
        resources.ApplyResources(Me.mnuItemDial, "mnuItemDial")
        '
        'InternetToolStripMenuItem
        '
        Me.InternetToolStripMenuItem.Name = "InternetToolStripMenuItem"
        resources.ApplyResources(Me.InternetToolStripMenuItem, "InternetToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsAndIndexToolStripMenuItem, Me.ToolStripMenuItem14, Me.AboutAddressBookToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'ContentsAndIndexToolStripMenuItem
        '
        Me.ContentsAndIndexToolStripMenuItem.Name = "ContentsAndIndexToolStripMenuItem"
        resources.ApplyResources(Me.ContentsAndIndexToolStripMenuItem, "ContentsAndIndexToolStripMenuItem")
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        resources.ApplyResources(Me.ToolStripMenuItem14, "ToolStripMenuItem14")
        '
        'AboutAddressBookToolStripMenuItem
        '
        Me.AboutAddressBookToolStripMenuItem.Name = "AboutAddressBookToolStripMenuItem"
        resources.ApplyResources(Me.AboutAddressBookToolStripMenuItem, "AboutAddressBookToolStripMenuItem")
        '
        'conMnuUserInfo
        '
        Me.conMnuUserInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemHomePhone, Me.cmnuItemBusinessPhone, Me.cmnuItemPager, Me.cmnuItemBusinessFax, Me.cmnuItemHomeFax, Me.cmnuItemCompany, Me.cmnuItemJobTitle, Me.cmnuItemDepartment, Me.cmnuItemOffice, Me.cmnuItemBirthday, Me.cmnuItemAnniversary})
        Me.conMnuUserInfo.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.conMnuUserInfo, "conMnuUserInfo")
        '
        'cmnuItemHomePhone
        '
        Me.cmnuItemHomePhone.Name = "cmnuItemHomePhone"
        resources.ApplyResources(Me.cmnuItemHomePhone, "cmnuItemHomePhone")
        '
        'cmnuItemBusinessPhone
        '
        Me.cmnuItemBusinessPhone.Name = "cmnuItemBusinessPhone"
        resources.ApplyResources(Me.cmnuItemBusinessPhone, "cmnuItemBusinessPhone")
        '
        'cmnuItemPager
        '
        Me.cmnuItemPager.Name = "cmnuItemPager"
        resources.ApplyResources(Me.cmnuItemPager, "cmnuItemPager")
        '
        'cmnuItemBusinessFax
        '
        Me.cmnuItemBusinessFax.Name = "cmnuItemBusinessFax"
        resources.ApplyResources(Me.cmnuItemBusinessFax, "cmnuItemBusinessFax")
        '
        'cmnuItemHomeFax
        '
        Me.cmnuItemHomeFax.Name = "cmnuItemHomeFax"
        resources.ApplyResources(Me.cmnuItemHomeFax, "cmnuItemHomeFax")
        '
        'cmnuItemCompany
        '
        Me.cmnuItemCompany.Name = "cmnuItemCompany"
        resources.ApplyResources(Me.cmnuItemCompany, "cmnuItemCompany")
        '
        'cmnuItemJobTitle
        '
        Me.cmnuItemJobTitle.Name = "cmnuItemJobTitle"
        resources.ApplyResources(Me.cmnuItemJobTitle, "cmnuItemJobTitle")
        '
        'cmnuItemDepartment
        '
        Me.cmnuItemDepartment.Name = "cmnuItemDepartment"
        resources.ApplyResources(Me.cmnuItemDepartment, "cmnuItemDepartment")
        '
        'cmnuItemOffice
        '
        Me.cmnuItemOffice.Name = "cmnuItemOffice"
        resources.ApplyResources(Me.cmnuItemOffice, "cmnuItemOffice")
        '
        'cmnuItemBirthday
        '
        Me.cmnuItemBirthday.Name = "cmnuItemBirthday"
        resources.ApplyResources(Me.cmnuItemBirthday, "cmnuItemBirthday")
        '
        'cmnuItemAnniversary
        '
        Me.cmnuItemAnniversary.Name = "cmnuItemAnniversary"
        resources.ApplyResources(Me.cmnuItemAnniversary, "cmnuItemAnniversary")
        '
        'AddressBookToolbar
        '
        resources.ApplyResources(Me.AddressBookToolbar, "AddressBookToolbar")
        Me.AddressBookToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNewContact, Me.btnProperties, Me.btnDelete, Me.btnFindPeople, Me.ptnPrint, Me.btnAction})
        Me.AddressBookToolbar.Name = "AddressBookToolbar"
        '
        'btnNewContact
        '
        resources.ApplyResources(Me.btnNewContact, "btnNewContact")
        Me.btnNewContact.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemNewContact, Me.cmnuItemNewGroup, Me.cmnuItemNewFolde})
        Me.btnNewContact.Image = My.Resources.Resources.ContactNew
        Me.btnNewContact.Name = "btnNewContact"
        '
        'cmnuItemNewContact
        '
        Me.cmnuItemNewContact.Name = "cmnuItemNewContact"
        resources.ApplyResources(Me.cmnuItemNewContact, "cmnuItemNewContact")
        '
        'cmnuItemNewGroup
        '
        Me.cmnuItemNewGroup.Name = "cmnuItemNewGroup"
        resources.ApplyResources(Me.cmnuItemNewGroup, "cmnuItemNewGroup")
        '
        'cmnuItemNewFolde
        '
        Me.cmnuItemNewFolde.Name = "cmnuItemNewFolde"
        resources.ApplyResources(Me.cmnuItemNewFolde, "cmnuItemNewFolde")
        '
        'btnProperties
        '
        Me.btnProperties.Image = My.Resources.Resources.ContactProperties
        resources.ApplyResources(Me.btnProperties, "btnProperties")
        Me.btnProperties.Name = "btnProperties"
        '
        'btnDelete
        '
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.Image = My.Resources.Resources.ContactDelete
        Me.btnDelete.Name = "btnDelete"
        '
        'btnFindPeople
        '
        Me.btnFindPeople.Image = My.Resources.Resources.ContactFindPeople
        resources.ApplyResources(Me.btnFindPeople, "btnFindPeople")
        Me.btnFindPeople.Name = "btnFindPeople"
        '
        'ptnPrint
        '
        resources.ApplyResources(Me.ptnPrint, "ptnPrint")
        Me.ptnPrint.Image = My.Resources.Resources.ContactsPrint
        Me.ptnPrint.Name = "ptnPrint"
        '
        'btnAction
        '
        resources.ApplyResources(Me.btnAction, "btnAction")
        Me.btnAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.btnAction.Image = My.Resources.Resources.ContactAction
        Me.btnAction.Name = "btnAction"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        resources.ApplyResources(Me.ToolStripMenuItem15, "ToolStripMenuItem15")
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem17})
        resources.ApplyResources(Me.ToolStripMenuItem16, "ToolStripMenuItem16")
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        resources.ApplyResources(Me.ToolStripMenuItem17, "ToolStripMenuItem17")
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        resources.ApplyResources(Me.ToolStripMenuItem18, "ToolStripMenuItem18")
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        resources.ApplyResources(Me.ToolStripMenuItem19, "ToolStripMenuItem19")
        '
        'AddressBookStatusbar
        '
        Me.AddressBookStatusbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        resources.ApplyResources(Me.AddressBookStatusbar, "AddressBookStatusbar")
        Me.AddressBookStatusbar.Name = "AddressBookStatusbar"
        '
        'lblStatus
        '
        resources.ApplyResources(Me.lblStatus, "lblStatus")
        Me.lblStatus.Name = "lblStatus"
        '
        'frmAddressBook
        '
        Me.AllowDrop = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MainContainer)
        Me.Controls.Add(Me.AddressBookStatusbar)
        Me.Controls.Add(Me.AddressBookToolbar)
        Me.Controls.Add(Me.AddressBookMainMenu)
        Me.Name = "frmAddressBook"
        Me.MainContainer.Panel1.ResumeLayout(False)
        Me.MainContainer.Panel2.ResumeLayout(False)
        Me.MainContainer.ResumeLayout(False)
        Me.cmnuTreeFolders.ResumeLayout(False)
        Me.cmnuLstViewContacts.ResumeLayout(False)
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        Me.AddressBookMainMenu.ResumeLayout(False)
        Me.AddressBookMainMenu.PerformLayout()
        Me.conMnuUserInfo.ResumeLayout(False)
        Me.AddressBookToolbar.ResumeLayout(False)
        Me.AddressBookToolbar.PerformLayout()
        Me.AddressBookStatusbar.ResumeLayout(False)
        Me.AddressBookStatusbar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
