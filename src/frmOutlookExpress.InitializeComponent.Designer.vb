Partial Class frmOutlookExpress

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.OutLookMenu = New System.Windows.Forms.MenuStrip()
        Me.miFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.miNewMailMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNewsMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemNewFolder1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemNewContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFileSaveAsAttachments = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFileSaveAsStationery = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNewFolder2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemrMoveFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemRenameFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemDeleteFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.miFolderCompact = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFolderCompactAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.miFileImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.miImportAddressBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.miImportOtherAddress = New System.Windows.Forms.ToolStripMenuItem()
        Me.miImportMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.miMailAccount = New System.Windows.Forms.ToolStripMenuItem()
        Me.miImportNewsAccount = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFileExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.miExportAddressBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.miExportMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.miFilePrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.miFileSwitchIdentity = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemIdentities = New System.Windows.Forms.ToolStripMenuItem()
        Me.miIdentitiesAddNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.miIdentitiesManage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.miFileWorkOffline = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFileExitAndLogOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEditCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEditSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemFindMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFindMessageInThisFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFindFindNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemFindPeople = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFindTextInTheMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.miEditMoveToFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEditCopyToFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEditEmptyDeleteItems = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemMarkAsRead = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemMarkAsUnread = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEditMarkConversation = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEditMarkAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.miView = New System.Windows.Forms.ToolStripMenuItem()
        Me.miViewCurrentview = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCurrentShowAllMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCurrentHideRead = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCurrentHideReadOrIgnore = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.miCurrentCustomize = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCurrentDefineViews = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.miCurrentGroupMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.miViewSortBy = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSortByPriority = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSortByAttachment = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSortByFlag = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSortByFrom = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSortBySubject = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSortbyRecived = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.miSortAscending = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSortDescending = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColumnsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderoolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miviewEncoding = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.miViewPrevious = New System.Windows.Forms.ToolStripMenuItem()
        Me.miViewNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.miViewGoToFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.miViewExpand = New System.Windows.Forms.ToolStripMenuItem()
        Me.miViewCollapse = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.miViewStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.miViewRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemSendAndRecevie = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.miToolsSyncronizeAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemAddressBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.miToolsAddSender = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemMessageRules = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemMailRules = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNewsRules = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemBlockedSenderList = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemAccounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNewMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNewMessageUsing = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemNoStationary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemWebPage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemReplayToSender = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemReplayToAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemForward = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemForwardAsAttachment = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemCreateRuleFromMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemBlockSender = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.FlagMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WatchConversationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IgnoreConversationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.CombineAndDecodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsAndIndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.MicrosoftOnWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrequentlyAskedQuestionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.SendFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BestOfWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchTheWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.HotmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSNHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuItemAboutOutlookExpress = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutlookToolBar = New System.Windows.Forms.ToolStrip()
        Me.tlbButtonCreateMail = New System.Windows.Forms.ToolStripSplitButton()
        Me.LeavesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SunFlowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearDayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectStationaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.tmnuItemNoStationary = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmnuItemWebPage = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbButtonReply = New System.Windows.Forms.ToolStripButton()
        Me.tlbButtonReplyAll = New System.Windows.Forms.ToolStripButton()
        Me.tlbButtonForward = New System.Windows.Forms.ToolStripButton()
        Me.tlSp1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbButtonPrint = New System.Windows.Forms.ToolStripButton()
        Me.tlbButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.tlsp2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbButtonSendRecive = New System.Windows.Forms.ToolStripButton()
        Me.tlSp3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbButtonAddressesBook = New System.Windows.Forms.ToolStripButton()
        Me.tlbButtonFind = New System.Windows.Forms.ToolStripButton()
        Me.tlbHowToView = New System.Windows.Forms.ToolStrip()
        Me.lblView = New System.Windows.Forms.ToolStripLabel()
        Me.cmbView = New System.Windows.Forms.ToolStripComboBox()
        Me.tlTitle = New System.Windows.Forms.ToolStrip()
        Me.lblTitle = New System.Windows.Forms.ToolStripLabel()
        Me.lblMainIdentity = New System.Windows.Forms.ToolStripLabel()
        Me.stsOutlook = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblWorkingOnline = New System.Windows.Forms.ToolStripStatusLabel()
        Me.spnlTools = New System.Windows.Forms.SplitContainer()
        Me.tlbMessagesExplorer = New System.Windows.Forms.ToolStrip()
        Me.btnInbox = New System.Windows.Forms.ToolStripButton()
        Me.btnOutBox = New System.Windows.Forms.ToolStripButton()
        Me.btnSentItems = New System.Windows.Forms.ToolStripButton()
        Me.btnDeleteItems = New System.Windows.Forms.ToolStripButton()
        Me.btnDrafts = New System.Windows.Forms.ToolStripButton()
        Me.pnlFoldersAndContactssAndContacts = New System.Windows.Forms.SplitContainer()
        Me.spnlLocalFolders = New System.Windows.Forms.SplitContainer()
        Me.treeFolders = New System.Windows.Forms.TreeView()
        Me.tlFolders = New System.Windows.Forms.ToolStrip()
        Me.lblFolders = New System.Windows.Forms.ToolStripLabel()
        Me.btnCloseFolderPanel = New System.Windows.Forms.ToolStripButton()
        Me.lstViewContacts = New System.Windows.Forms.ListView()
        Me.tlContacts = New System.Windows.Forms.ToolStrip()
        Me.btnContacts = New System.Windows.Forms.ToolStripSplitButton()
        Me.btnCloseContacts = New System.Windows.Forms.ToolStripButton()
        Me.pnlOut = New System.Windows.Forms.Panel()
        Me.lblinfo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lnkInbox = New System.Windows.Forms.LinkLabel()
        Me.lnkCreatemail = New System.Windows.Forms.LinkLabel()
        Me.lnkReadMail = New System.Windows.Forms.LinkLabel()
        Me.lnkSetUpNewsgroup = New System.Windows.Forms.LinkLabel()
        Me.lnkOpentheAddress = New System.Windows.Forms.LinkLabel()
        Me.lnkFindPeople = New System.Windows.Forms.LinkLabel()
        Me.chbstartup = New System.Windows.Forms.CheckBox()
        Me.pnlTipsOfDay = New System.Windows.Forms.Panel()
        Me.lblNext = New System.Windows.Forms.Label()
        Me.lblPrevious = New System.Windows.Forms.Label()
        Me.lblTipsInfo = New System.Windows.Forms.Label()
        Me.tlControl = New System.Windows.Forms.ToolStrip()
        Me.btnPrevious = New System.Windows.Forms.ToolStripButton()
        Me.lblsp = New System.Windows.Forms.ToolStripLabel()
        Me.btnNext = New System.Windows.Forms.ToolStripButton()
        Me.tlTipOfDay = New System.Windows.Forms.ToolStrip()
        Me.lblTips = New System.Windows.Forms.ToolStripLabel()
        Me.btnCloseTips = New System.Windows.Forms.ToolStripButton()
        Me.tlTipsControl = New System.Windows.Forms.ToolStrip()
        Me.btnIdentities = New System.Windows.Forms.ToolStripSplitButton()
        Me.lnkFindMessage = New System.Windows.Forms.ToolStripButton()
        Me.lnkTips = New System.Windows.Forms.ToolStripSplitButton()
        Me.pnlMailField = New System.Windows.Forms.SplitContainer()
        Me.lstViewMessages = New System.Windows.Forms.ListView()
        Me.colPriority = New System.Windows.Forms.ColumnHeader()
        Me.colAttachment = New System.Windows.Forms.ColumnHeader()
        Me.colFlag = New System.Windows.Forms.ColumnHeader()
        Me.colFrom = New System.Windows.Forms.ColumnHeader()
        Me.colSubject = New System.Windows.Forms.ColumnHeader()
        Me.colRecevied = New System.Windows.Forms.ColumnHeader()
        Me.colAccounts = New System.Windows.Forms.ColumnHeader()
        Me.colSize = New System.Windows.Forms.ColumnHeader()
        Me.colSent = New System.Windows.Forms.ColumnHeader()
        Me.colTo = New System.Windows.Forms.ColumnHeader()
        Me.colWatchIgnore = New System.Windows.Forms.ColumnHeader()
        Me.colMsgId = New System.Windows.Forms.ColumnHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblSubject = New System.Windows.Forms.Label()
        Me.rtbMessageBody = New System.Windows.Forms.RichTextBox()
        Me.pnlLocalFolders = New System.Windows.Forms.Panel()
        Me.lstViewLocalFolders = New System.Windows.Forms.ListView()
        Me.colFolder = New System.Windows.Forms.ColumnHeader()
        Me.colUnread = New System.Windows.Forms.ColumnHeader()
        Me.colTotal = New System.Windows.Forms.ColumnHeader()
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.cmnuItemMessageProperties = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemOpenMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemReplyToSender = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemReplyToAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemForward = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemForwardAsAttachment = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemMarkAsRead = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemMarkAsUnread = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemMoveToFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemCopyToFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemDeleteMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemAddSenderToAddresses = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemPropertiesMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuFolderOptions = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemOpenFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemFindFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemSp1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemRemoveAccount = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemSetAsDefaultAccount = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemReadList = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemSp2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemNewFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemRenameFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemDeleteFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemAddToOutlook = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemPropertiesFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuFind = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemFindMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemInThisFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemFindNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemPeople = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemTextInThisMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemMessagesColumns = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SortAscendingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortDescendingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ColumnsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuContactsProperties = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemSendMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemDeleteContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemNewContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemFindPeople = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemAddressBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemPropertiesContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuNewContact = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemNewContact2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuToolbar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemToolBars = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemViewsBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemCustomize = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuMainMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemToolBarsMainMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuItemViewsBarMainMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.conMnuMessageBody = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.imgListFolders = New System.Windows.Forms.ImageList(Me.components)
        Me.imgListMessages = New System.Windows.Forms.ImageList(Me.components)
        Me.imlContact = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrNextDecrease = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPreviousDecrease = New System.Windows.Forms.Timer(Me.components)
        Me.tmNextIncrease = New System.Windows.Forms.Timer(Me.components)
        Me.tmPreviousIncrease = New System.Windows.Forms.Timer(Me.components)
        Me.tmrActivate = New System.Windows.Forms.Timer(Me.components)
        Me.OutLookMenu.SuspendLayout()
        Me.OutlookToolBar.SuspendLayout()
        Me.tlbHowToView.SuspendLayout()
        Me.tlTitle.SuspendLayout()
        Me.stsOutlook.SuspendLayout()
        Me.spnlTools.SuspendLayout()
        Me.spnlTools.Panel2.SuspendLayout()
        Me.spnlTools.Panel1.SuspendLayout()
        Me.tlbMessagesExplorer.SuspendLayout()
        Me.pnlFoldersAndContactssAndContacts.SuspendLayout()
        Me.pnlFoldersAndContactssAndContacts.Panel2.SuspendLayout()
        Me.pnlFoldersAndContactssAndContacts.Panel1.SuspendLayout()
        Me.spnlLocalFolders.SuspendLayout()
        Me.spnlLocalFolders.Panel2.SuspendLayout()
        Me.spnlLocalFolders.Panel1.SuspendLayout()
        Me.tlFolders.SuspendLayout()
        Me.tlContacts.SuspendLayout()
        Me.pnlOut.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlTipsOfDay.SuspendLayout()
        Me.tlControl.SuspendLayout()
        Me.tlTipOfDay.SuspendLayout()
        Me.tlTipsControl.SuspendLayout()
        Me.pnlMailField.SuspendLayout()
        Me.pnlMailField.Panel2.SuspendLayout()
        Me.pnlMailField.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlLocalFolders.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        Me.cmnuItemMessageProperties.SuspendLayout()
        Me.cmnuFolderOptions.SuspendLayout()
        Me.cmnuFind.SuspendLayout()
        Me.cmnuItemMessagesColumns.SuspendLayout()
        Me.cmnuContactsProperties.SuspendLayout()
        Me.cmnuNewContact.SuspendLayout()
        Me.cmnuToolbar.SuspendLayout()
        Me.cmnuMainMenu.SuspendLayout()
        Me.conMnuMessageBody.SuspendLayout()
        Me.SuspendLayout()
        Me.OutLookMenu.Name = "OutLookMenu"
        Me.OutLookMenu.Items.AddRange(New System.Windows.Forms.ToolStripMenuItem() {Me.miFile, Me.mnuItemEdit, Me.miView, Me.mnuItemTools, Me.mnuItemMessage, Me.HelpToolStripMenuItem})
        Me.OutLookMenu.ContextMenuStrip = Me.cmnuMainMenu
        Me.OutLookMenu.Location = New System.Drawing.Point(0, 0)
        Me.OutLookMenu.Size = New System.Drawing.Size(1016, 24)
        Me.OutLookMenu.TabIndex = 0
        Me.miFile.Name = "miFile"
        Me.miFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemNew, Me.mnuItemOpen, Me.mnuItemSaveAs, Me.miFileSaveAsAttachments, Me.miFileSaveAsStationery, Me.ToolStripSeparator1, Me.mnuItemFolder, Me.ToolStripSeparator2, Me.miFileImport, Me.miFileExport, Me.ToolStripSeparator3, Me.miFilePrint, Me.ToolStripSeparator4, Me.miFileSwitchIdentity, Me.mnuItemIdentities, Me.ToolStripSeparator5, Me.mnuItemProperties, Me.ToolStripSeparator6, Me.miFileWorkOffline, Me.miFileExitAndLogOff, Me.mnuItemExit})
        Me.miFile.Text = "&File"
        Me.mnuItemNew.Name = "mnuItemNew"
        Me.mnuItemNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miNewMailMessage, Me.mnuItemNewsMessage, Me.ToolStripSeparator7, Me.mnuItemNewFolder1, Me.ToolStripSeparator8, Me.mnuItemNewContact})
        Me.mnuItemNew.Text = "&New"
        Me.miNewMailMessage.Name = "miNewMailMessage"
        Me.miNewMailMessage.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.miNewMailMessage.Text = "&Mail Message"
        Me.mnuItemNewsMessage.Name = "mnuItemNewsMessage"
        Me.mnuItemNewsMessage.Text = "&News Message"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.mnuItemNewFolder1.Name = "mnuItemNewFolder1"
        Me.mnuItemNewFolder1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mnuItemNewFolder1.Text = "&Folder..."
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.mnuItemNewContact.Name = "mnuItemNewContact"
        Me.mnuItemNewContact.Text = "&Contact..."
        Me.mnuItemOpen.Name = "mnuItemOpen"
        Me.mnuItemOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuItemOpen.Text = "&Open"
        Me.mnuItemSaveAs.Name = "mnuItemSaveAs"
        Me.mnuItemSaveAs.Text = "Save &As..."
        Me.miFileSaveAsAttachments.Name = "miFileSaveAsAttachments"
        Me.miFileSaveAsAttachments.Text = "Save Attac&hments..."
        Me.miFileSaveAsStationery.Name = "miFileSaveAsStationery"
        Me.miFileSaveAsStationery.Text = "Save as Stat&ionery..."
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.mnuItemFolder.Name = "mnuItemFolder"
        Me.mnuItemFolder.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemNewFolder2, Me.mnuItemrMoveFolder, Me.mnuItemRenameFolder, Me.mnuItemDeleteFolder, Me.ToolStripSeparator9, Me.miFolderCompact, Me.miFolderCompactAll})
        Me.mnuItemFolder.Text = "Fol&der"
        Me.mnuItemNewFolder2.Name = "mnuItemNewFolder2"
        Me.mnuItemNewFolder2.Text = "&New..."
        Me.mnuItemrMoveFolder.Name = "mnuItemrMoveFolder"
        Me.mnuItemrMoveFolder.Text = "&Move..."
        Me.mnuItemRenameFolder.Name = "mnuItemRenameFolder"
        Me.mnuItemRenameFolder.Text = "&Rename"
        Me.mnuItemDeleteFolder.Name = "mnuItemDeleteFolder"
        Me.mnuItemDeleteFolder.Text = "&Delete"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.miFolderCompact.Name = "miFolderCompact"
        Me.miFolderCompact.Text = "&Compact"
        Me.miFolderCompactAll.Name = "miFolderCompactAll"
        Me.miFolderCompactAll.Text = "Compact &All Folders"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.miFileImport.Name = "miFileImport"
        Me.miFileImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripMenuItem() {Me.miImportAddressBook, Me.miImportOtherAddress, Me.miImportMessage, Me.miMailAccount, Me.miImportNewsAccount})
        Me.miFileImport.Text = "&Import"
        Me.miImportAddressBook.Name = "miImportAddressBook"
        Me.miImportAddressBook.Text = "&Address Book..."
        Me.miImportOtherAddress.Name = "miImportOtherAddress"
        Me.miImportOtherAddress.Text = "&Other Address Book..."
        Me.miImportMessage.Name = "miImportMessage"
        Me.miImportMessage.Text = "&Messages..."
        Me.miMailAccount.Name = "miMailAccount"
        Me.miMailAccount.Text = "Mail Account &Settings..."
        Me.miImportNewsAccount.Name = "miImportNewsAccount"
        Me.miImportNewsAccount.Text = "&News Account Settings..."
        Me.miFileExport.Name = "miFileExport"
        Me.miFileExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripMenuItem() {Me.miExportAddressBook, Me.miExportMessage})
        Me.miFileExport.Text = "&Export"
        Me.miExportAddressBook.Name = "miExportAddressBook"
        Me.miExportAddressBook.Text = "&Address Book..."
        Me.miExportMessage.Name = "miExportMessage"
        Me.miExportMessage.Text = "&Messages..."
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.miFilePrint.Name = "miFilePrint"
        Me.miFilePrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.miFilePrint.Text = "&Print..."
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.miFileSwitchIdentity.Name = "miFileSwitchIdentity"
        Me.miFileSwitchIdentity.Text = "Switc&h Identity..."
        Me.mnuItemIdentities.Name = "mnuItemIdentities"
        Me.mnuItemIdentities.DropDownItems.AddRange(New System.Windows.Forms.ToolStripMenuItem() {Me.miIdentitiesAddNew, Me.miIdentitiesManage})
        Me.mnuItemIdentities.Text = "Iden&tities"
        Me.miIdentitiesAddNew.Name = "miIdentitiesAddNew"
        Me.miIdentitiesAddNew.Text = "&Add New Identity..."
        Me.miIdentitiesManage.Name = "miIdentitiesManage"
        Me.miIdentitiesManage.Text = "&Manage Identities..."
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.mnuItemProperties.Name = "mnuItemProperties"
        Me.mnuItemProperties.ShortcutKeyDisplayString = "Alt+Enter"
        Me.mnuItemProperties.Text = "P&roperties"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.miFileWorkOffline.Name = "miFileWorkOffline"
        Me.miFileWorkOffline.Text = "&Work Offline"
        Me.miFileExitAndLogOff.Name = "miFileExitAndLogOff"
        Me.miFileExitAndLogOff.Text = "Exit and &Log Off Identity"
        Me.mnuItemExit.Name = "mnuItemExit"
        Me.mnuItemExit.Text = "E&xit"
        Me.mnuItemEdit.Name = "mnuItemEdit"
        Me.mnuItemEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miEditCopy, Me.miEditSelectAll, Me.ToolStripSeparator10, Me.mnuItemFind, Me.ToolStripSeparator12, Me.miEditMoveToFolder, Me.miEditCopyToFolder, Me.ToolStripSeparator13, Me.mnuItemDelete, Me.miEditEmptyDeleteItems, Me.ToolStripSeparator14, Me.mnuItemMarkAsRead, Me.mnuItemMarkAsUnread, Me.miEditMarkConversation, Me.miEditMarkAll})
        Me.mnuItemEdit.Text = "&Edit"
        Me.miEditCopy.Name = "miEditCopy"
        Me.miEditCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.miEditCopy.Text = "&Copy"
        Me.miEditSelectAll.Name = "miEditSelectAll"
        Me.miEditSelectAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.miEditSelectAll.Text = "Select &All"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.mnuItemFind.Name = "mnuItemFind"
        Me.mnuItemFind.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemFindMessage, Me.miFindMessageInThisFolder, Me.miFindFindNext, Me.ToolStripSeparator11, Me.mnuItemFindPeople, Me.miFindTextInTheMessage})
        Me.mnuItemFind.Text = "&Find"
        Me.mnuItemFindMessage.Name = "mnuItemFindMessage"
        Me.mnuItemFindMessage.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.mnuItemFindMessage.Text = "&Message..."
        Me.miFindMessageInThisFolder.Name = "miFindMessageInThisFolder"
        Me.miFindMessageInThisFolder.Text = "Message in this &Folder..."
        Me.miFindFindNext.Name = "miFindFindNext"
        Me.miFindFindNext.ShortcutKeys = CType((System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.miFindFindNext.Text = "Find &Next"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.mnuItemFindPeople.Name = "mnuItemFindPeople"
        Me.mnuItemFindPeople.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mnuItemFindPeople.Text = "&People..."
        Me.miFindTextInTheMessage.Name = "miFindTextInTheMessage"
        Me.miFindTextInTheMessage.Text = "&Text in this message..."
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.miEditMoveToFolder.Name = "miEditMoveToFolder"
        Me.miEditMoveToFolder.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.miEditMoveToFolder.Text = "Mo&ve to Folder..."
        Me.miEditCopyToFolder.Name = "miEditCopyToFolder"
        Me.miEditCopyToFolder.Text = "Cop&y to Folder..."
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.mnuItemDelete.Name = "mnuItemDelete"
        Me.mnuItemDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuItemDelete.Text = "&Delete"
        Me.miEditEmptyDeleteItems.Name = "miEditEmptyDeleteItems"
        Me.miEditEmptyDeleteItems.Text = "&Empty 'Deleted Items' Folder"
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.mnuItemMarkAsRead.Name = "mnuItemMarkAsRead"
        Me.mnuItemMarkAsRead.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.mnuItemMarkAsRead.Text = "&Mark as Read"
        Me.mnuItemMarkAsUnread.Name = "mnuItemMarkAsUnread"
        Me.mnuItemMarkAsUnread.Text = "Mar&k as Unread"
        Me.miEditMarkConversation.Name = "miEditMarkConversation"
        Me.miEditMarkConversation.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.miEditMarkConversation.Text = "Mark &Conversation as Read"
        Me.miEditMarkAll.Name = "miEditMarkAll"
        Me.miEditMarkAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.miEditMarkAll.Text = "Mark A&ll Read"
        Me.miView.Name = "miView"
        Me.miView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miViewCurrentview, Me.miViewSortBy, Me.ColumnsToolStripMenuItem, Me.ToolStripSeparator18, Me.mnuItemLayout, Me.ToolStripSeparator19, Me.TextSizeToolStripMenuItem, Me.miviewEncoding, Me.ToolStripSeparator21, Me.miViewPrevious, Me.miViewNext, Me.miViewGoToFolder, Me.ToolStripSeparator22, Me.miViewExpand, Me.miViewCollapse, Me.ToolStripSeparator23, Me.miViewStop, Me.miViewRefresh})
        Me.miView.Text = "&View"
        Me.miViewCurrentview.Name = "miViewCurrentview"
        Me.miViewCurrentview.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miCurrentShowAllMessage, Me.miCurrentHideRead, Me.miCurrentHideReadOrIgnore, Me.ToolStripSeparator15, Me.miCurrentCustomize, Me.miCurrentDefineViews, Me.ToolStripSeparator16, Me.miCurrentGroupMessage})
        Me.miViewCurrentview.Text = "Current &View"
        Me.miCurrentShowAllMessage.Name = "miCurrentShowAllMessage"
        Me.miCurrentShowAllMessage.Checked = True
        Me.miCurrentShowAllMessage.Text = "&Show All Messages"
        Me.miCurrentHideRead.Name = "miCurrentHideRead"
        Me.miCurrentHideRead.Text = "&Hide Read Messages"
        Me.miCurrentHideReadOrIgnore.Name = "miCurrentHideReadOrIgnore"
        Me.miCurrentHideReadOrIgnore.Text = "Hide Read or &Ignored Messages"
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.miCurrentCustomize.Name = "miCurrentCustomize"
        Me.miCurrentCustomize.Text = "&Customize Current View..."
        Me.miCurrentDefineViews.Name = "miCurrentDefineViews"
        Me.miCurrentDefineViews.Text = "&Define Views..."
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.miCurrentGroupMessage.Name = "miCurrentGroupMessage"
        Me.miCurrentGroupMessage.Text = "&Group Messages by Conversation"
        Me.miViewSortBy.Name = "miViewSortBy"
        Me.miViewSortBy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miSortByPriority, Me.miSortByAttachment, Me.miSortByFlag, Me.miSortByFrom, Me.miSortBySubject, Me.miSortbyRecived, Me.ToolStripSeparator17, Me.miSortAscending, Me.miSortDescending})
        Me.miViewSortBy.Text = "&Sort By"
        Me.miSortByPriority.Name = "miSortByPriority"
        Me.miSortByPriority.Text = "&Priority"
        Me.miSortByAttachment.Name = "miSortByAttachment"
        Me.miSortByAttachment.Text = "&Attachment"
        Me.miSortByFlag.Name = "miSortByFlag"
        Me.miSortByFlag.Text = "F&lag"
        Me.miSortByFrom.Name = "miSortByFrom"
        Me.miSortByFrom.Text = "&From"
        Me.miSortBySubject.Name = "miSortBySubject"
        Me.miSortBySubject.Text = "&Subject"
        Me.miSortbyRecived.Name = "miSortbyRecived"
        Me.miSortbyRecived.Checked = True
        Me.miSortbyRecived.Text = "&Received"
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.miSortAscending.Name = "miSortAscending"
        Me.miSortAscending.Text = "Sort &Ascending"
        Me.miSortDescending.Name = "miSortDescending"
        Me.miSortDescending.Checked = True
        Me.miSortDescending.Text = "Sort &Descending"
        Me.ColumnsToolStripMenuItem.Name = "ColumnsToolStripMenuItem"
        Me.ColumnsToolStripMenuItem.Text = "&Columns..."
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.mnuItemLayout.Name = "mnuItemLayout"
        Me.mnuItemLayout.DropDownItems.AddRange(New System.Windows.Forms.ToolStripMenuItem() {Me.ContactsToolStripMenuItem, Me.FolderoolStripMenuItem})
        Me.mnuItemLayout.Text = "Lay&out"
        Me.ContactsToolStripMenuItem.Name = "ContactsToolStripMenuItem"
        Me.ContactsToolStripMenuItem.Text = "&Contacts"
        Me.FolderoolStripMenuItem.Name = "FolderoolStripMenuItem"
        Me.FolderoolStripMenuItem.Text = "&Folder List"
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.TextSizeToolStripMenuItem.Name = "TextSizeToolStripMenuItem"
        Me.TextSizeToolStripMenuItem.Text = "Te&xt Size"
        Me.miviewEncoding.Name = "miviewEncoding"
        Me.miviewEncoding.Text = "&Encoding"
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.miViewPrevious.Name = "miViewPrevious"
        Me.miViewPrevious.Text = "&Previous Message"
        Me.miViewNext.Name = "miViewNext"
        Me.miViewNext.Text = "&Next"
        Me.miViewGoToFolder.Name = "miViewGoToFolder"
        Me.miViewGoToFolder.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.miViewGoToFolder.Text = "&Go to Folder..."
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.miViewExpand.Name = "miViewExpand"
        Me.miViewExpand.Text = "E&xpand"
        Me.miViewCollapse.Name = "miViewCollapse"
        Me.miViewCollapse.Text = "Co&llapse"
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.miViewStop.Name = "miViewStop"
        Me.miViewStop.Text = "S&top"
        Me.miViewRefresh.Name = "miViewRefresh"
        Me.miViewRefresh.ShortcutKeys = CType((System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.miViewRefresh.Text = "&Refresh"
        Me.mnuItemTools.Name = "mnuItemTools"
        Me.mnuItemTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemSendAndRecevie, Me.ToolStripSeparator24, Me.miToolsSyncronizeAll, Me.ToolStripSeparator25, Me.mnuItemAddressBook, Me.miToolsAddSender, Me.ToolStripSeparator26, Me.mnuItemMessageRules, Me.ToolStripSeparator20, Me.mnuItemAccounts, Me.mnuItemOptions})
        Me.mnuItemTools.Text = "&Tools"
        Me.mnuItemSendAndRecevie.Name = "mnuItemSendAndRecevie"
        Me.mnuItemSendAndRecevie.Text = "Send and Re&ceive"
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.miToolsSyncronizeAll.Name = "miToolsSyncronizeAll"
        Me.miToolsSyncronizeAll.Text = "S&ynchronize All"
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.mnuItemAddressBook.Name = "mnuItemAddressBook"
        Me.mnuItemAddressBook.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.mnuItemAddressBook.Text = "&Address Book..."
        Me.miToolsAddSender.Name = "miToolsAddSender"
        Me.miToolsAddSender.Text = "Add &Sender to Address Book"
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.mnuItemMessageRules.Name = "mnuItemMessageRules"
        Me.mnuItemMessageRules.DropDownItems.AddRange(New System.Windows.Forms.ToolStripMenuItem() {Me.mnuItemMailRules, Me.mnuItemNewsRules, Me.mnuItemBlockedSenderList})
        Me.mnuItemMessageRules.Text = "Message &Rules"
        Me.mnuItemMailRules.Name = "mnuItemMailRules"
        Me.mnuItemMailRules.Text = "&Mail..."
        Me.mnuItemNewsRules.Name = "mnuItemNewsRules"
        Me.mnuItemNewsRules.Text = "&News..."
        Me.mnuItemBlockedSenderList.Name = "mnuItemBlockedSenderList"
        Me.mnuItemBlockedSenderList.Text = "&Blocked Senders List..."
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.mnuItemAccounts.Name = "mnuItemAccounts"
        Me.mnuItemAccounts.Text = "Accou&nts..."
        Me.mnuItemOptions.Name = "mnuItemOptions"
        Me.mnuItemOptions.Text = "&Options..."
        Me.mnuItemMessage.Name = "mnuItemMessage"
        Me.mnuItemMessage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemNewMessage, Me.mnuItemNewMessageUsing, Me.ToolStripSeparator27, Me.mnuItemReplayToSender, Me.mnuItemReplayToAll, Me.mnuItemForward, Me.mnuItemForwardAsAttachment, Me.ToolStripSeparator37, Me.mnuItemCreateRuleFromMessage, Me.mnuItemBlockSender, Me.ToolStripSeparator28, Me.FlagMessageToolStripMenuItem, Me.WatchConversationToolStripMenuItem, Me.IgnoreConversationToolStripMenuItem, Me.ToolStripSeparator29, Me.CombineAndDecodeToolStripMenuItem})
        Me.mnuItemMessage.Text = "&Message"
        Me.mnuItemNewMessage.Name = "mnuItemNewMessage"
        Me.mnuItemNewMessage.Text = "&New Message"
        Me.mnuItemNewMessageUsing.Name = "mnuItemNewMessageUsing"
        Me.mnuItemNewMessageUsing.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripSeparator36, Me.ToolStripMenuItem26, Me.ToolStripSeparator35, Me.mnuItemNoStationary, Me.mnuItemWebPage})
        Me.mnuItemNewMessageUsing.Text = "New &Message Using"
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Text = "&1 Clear Day"
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Text = "&2 Natural"
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Text = "&3 Maize"
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Text = "&4 Sunflower"
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Text = "&5 Leaves"
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Text = "&Select Stationery..."
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.mnuItemNoStationary.Name = "mnuItemNoStationary"
        Me.mnuItemNoStationary.Text = "&No Stationery"
        Me.mnuItemWebPage.Name = "mnuItemWebPage"
        Me.mnuItemWebPage.Text = "&Web Page..."
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.mnuItemReplayToSender.Name = "mnuItemReplayToSender"
        Me.mnuItemReplayToSender.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuItemReplayToSender.Text = "&Reply to Sender"
        Me.mnuItemReplayToAll.Name = "mnuItemReplayToAll"
        Me.mnuItemReplayToAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuItemReplayToAll.Text = "Reply to &All"
        Me.mnuItemForward.Name = "mnuItemForward"
        Me.mnuItemForward.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.mnuItemForward.Text = "&Forward"
        Me.mnuItemForwardAsAttachment.Name = "mnuItemForwardAsAttachment"
        Me.mnuItemForwardAsAttachment.Text = "Forward As A&ttachment"
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.mnuItemCreateRuleFromMessage.Name = "mnuItemCreateRuleFromMessage"
        Me.mnuItemCreateRuleFromMessage.Text = "Create R&ule From Message..."
        Me.mnuItemBlockSender.Name = "mnuItemBlockSender"
        Me.mnuItemBlockSender.Text = "&Block Sender..."
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.FlagMessageToolStripMenuItem.Name = "FlagMessageToolStripMenuItem"
        Me.FlagMessageToolStripMenuItem.Text = "F&lag Message"
        Me.WatchConversationToolStripMenuItem.Name = "WatchConversationToolStripMenuItem"
        Me.WatchConversationToolStripMenuItem.Text = "&Watch Conversation"
        Me.IgnoreConversationToolStripMenuItem.Name = "IgnoreConversationToolStripMenuItem"
        Me.IgnoreConversationToolStripMenuItem.Text = "I&gnore Conversation"
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.CombineAndDecodeToolStripMenuItem.Name = "CombineAndDecodeToolStripMenuItem"
        Me.CombineAndDecodeToolStripMenuItem.Text = "Com&bine and Decode..."
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsAndIndexToolStripMenuItem, Me.ReadMeToolStripMenuItem, Me.ToolStripSeparator30, Me.MicrosoftOnWebToolStripMenuItem, Me.ToolStripSeparator38, Me.mnuItemAboutOutlookExpress})
        Me.HelpToolStripMenuItem.Text = "&Help"
        Me.ContentsAndIndexToolStripMenuItem.Name = "ContentsAndIndexToolStripMenuItem"
        Me.ContentsAndIndexToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsAndIndexToolStripMenuItem.Text = "&Contents and Index"
        Me.ReadMeToolStripMenuItem.Name = "ReadMeToolStripMenuItem"
        Me.ReadMeToolStripMenuItem.Text = "&Read Me"
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.MicrosoftOnWebToolStripMenuItem.Name = "MicrosoftOnWebToolStripMenuItem"
        Me.MicrosoftOnWebToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductNewsToolStripMenuItem, Me.FrequentlyAskedQuestionToolStripMenuItem, Me.OnlineSupportToolStripMenuItem, Me.ToolStripSeparator31, Me.SendFeedbackToolStripMenuItem, Me.BestOfWebToolStripMenuItem, Me.SearchTheWebToolStripMenuItem, Me.ToolStripSeparator32, Me.HotmailToolStripMenuItem, Me.MSNHomeToolStripMenuItem})
        Me.MicrosoftOnWebToolStripMenuItem.Text = "Microsoft on the &Web"
        Me.ProductNewsToolStripMenuItem.Name = "ProductNewsToolStripMenuItem"
        Me.ProductNewsToolStripMenuItem.Text = "&Product News"
        Me.FrequentlyAskedQuestionToolStripMenuItem.Name = "FrequentlyAskedQuestionToolStripMenuItem"
        Me.FrequentlyAskedQuestionToolStripMenuItem.Text = "&Frequently Asked Questions"
        Me.OnlineSupportToolStripMenuItem.Name = "OnlineSupportToolStripMenuItem"
        Me.OnlineSupportToolStripMenuItem.Text = "&Online Support"
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.SendFeedbackToolStripMenuItem.Name = "SendFeedbackToolStripMenuItem"
        Me.SendFeedbackToolStripMenuItem.Text = "Send Feedbac&k"
        Me.BestOfWebToolStripMenuItem.Name = "BestOfWebToolStripMenuItem"
        Me.BestOfWebToolStripMenuItem.Text = "&Best of the Web"
        Me.SearchTheWebToolStripMenuItem.Name = "SearchTheWebToolStripMenuItem"
        Me.SearchTheWebToolStripMenuItem.Text = "&Search the Web..."
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.HotmailToolStripMenuItem.Name = "HotmailToolStripMenuItem"
        Me.HotmailToolStripMenuItem.Text = "&Hotmail"
        Me.MSNHomeToolStripMenuItem.Name = "MSNHomeToolStripMenuItem"
        Me.MSNHomeToolStripMenuItem.Text = "Microsoft Outlook Express &Home Page"
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.mnuItemAboutOutlookExpress.Name = "mnuItemAboutOutlookExpress"
        Me.mnuItemAboutOutlookExpress.Text = "&About Microsoft Outlook Express"
        Me.OutlookToolBar.Name = "OutlookToolBar"
        Me.OutlookToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbButtonCreateMail, Me.tlbButtonReply, Me.tlbButtonReplyAll, Me.tlbButtonForward, Me.tlSp1, Me.tlbButtonPrint, Me.tlbButtonDelete, Me.tlsp2, Me.tlbButtonSendRecive, Me.tlSp3, Me.tlbButtonAddressesBook, Me.tlbButtonFind})
        Me.OutlookToolBar.ContextMenuStrip = Me.cmnuToolbar
        Me.OutlookToolBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.OutlookToolBar.Location = New System.Drawing.Point(0, 24)
        Me.OutlookToolBar.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.OutlookToolBar.Size = New System.Drawing.Size(1016, 29)
        Me.OutlookToolBar.TabIndex = 1
        Me.tlbButtonCreateMail.Name = "tlbButtonCreateMail"
        Me.tlbButtonCreateMail.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeavesToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.SunFlowerToolStripMenuItem, Me.ClearDayToolStripMenuItem, Me.MaizeToolStripMenuItem, Me.BlankToolStripMenuItem, Me.ToolStripSeparator33, Me.SelectStationaryToolStripMenuItem, Me.ToolStripSeparator34, Me.tmnuItemNoStationary, Me.tmnuItemWebPage})
        Me.tlbButtonCreateMail.Text = "Create Mail"
        Me.tlbButtonCreateMail.ToolTipText = "Create a new mail message"
        Me.LeavesToolStripMenuItem.Name = "LeavesToolStripMenuItem"
        Me.LeavesToolStripMenuItem.Text = "&1 Leaves"
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "&2 Ivy"
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "&3 Citrus Punch"
        Me.SunFlowerToolStripMenuItem.Name = "SunFlowerToolStripMenuItem"
        Me.SunFlowerToolStripMenuItem.Text = "&4 Sunflower"
        Me.ClearDayToolStripMenuItem.Name = "ClearDayToolStripMenuItem"
        Me.ClearDayToolStripMenuItem.Text = "&5 Clear Day"
        Me.MaizeToolStripMenuItem.Name = "MaizeToolStripMenuItem"
        Me.MaizeToolStripMenuItem.Text = "&6 Maize"
        Me.BlankToolStripMenuItem.Name = "BlankToolStripMenuItem"
        Me.BlankToolStripMenuItem.Text = "&7 Blank"
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.SelectStationaryToolStripMenuItem.Name = "SelectStationaryToolStripMenuItem"
        Me.SelectStationaryToolStripMenuItem.Text = "&Select Stationery..."
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.tmnuItemNoStationary.Name = "tmnuItemNoStationary"
        Me.tmnuItemNoStationary.Text = "&No Stationery"
        Me.tmnuItemWebPage.Name = "tmnuItemWebPage"
        Me.tmnuItemWebPage.Text = "&Web Page..."
        Me.tlbButtonReply.Name = "tlbButtonReply"
        Me.tlbButtonReply.Text = "Reply"
        Me.tlbButtonReplyAll.Name = "tlbButtonReplyAll"
        Me.tlbButtonReplyAll.Text = "Reply All"
        Me.tlbButtonForward.Name = "tlbButtonForward"
        Me.tlbButtonForward.Text = "Forward"
        Me.tlSp1.Name = "tlSp1"
        Me.tlbButtonPrint.Name = "tlbButtonPrint"
        Me.tlbButtonPrint.Text = "Print"
        Me.tlbButtonDelete.Name = "tlbButtonDelete"
        Me.tlbButtonDelete.Text = "Delete"
        Me.tlsp2.Name = "tlsp2"
        Me.tlbButtonSendRecive.Name = "tlbButtonSendRecive"
        Me.tlbButtonSendRecive.Text = "Send/Recv"
        Me.tlSp3.Name = "tlSp3"
        Me.tlbButtonAddressesBook.Name = "tlbButtonAddressesBook"
        Me.tlbButtonAddressesBook.Text = "Addresses"
        Me.tlbButtonFind.Name = "tlbButtonFind"
        Me.tlbButtonFind.Text = "Find"
        Me.tlbHowToView.Name = "tlbHowToView"
        Me.tlbHowToView.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblView, Me.cmbView})
        Me.tlbHowToView.ContextMenuStrip = Me.cmnuToolbar
        Me.tlbHowToView.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbHowToView.Location = New System.Drawing.Point(0, 53)
        Me.tlbHowToView.Size = New System.Drawing.Size(1016, 25)
        Me.tlbHowToView.TabIndex = 2
        Me.lblView.Name = "lblView"
        Me.lblView.Text = "View:"
        Me.cmbView.Name = "cmbView"
        Me.cmbView.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbView.Items.AddRange(New Object() {"Show All Messages", "Hide Read Messages", "Hide Read or Ignored Messages"})
        Me.cmbView.Size = New System.Drawing.Size(200, 25)
        Me.tlTitle.Name = "tlTitle"
        Me.tlTitle.Items.AddRange(New System.Windows.Forms.ToolStripLabel() {Me.lblTitle, Me.lblMainIdentity})
        Me.tlTitle.BackColor = System.Drawing.SystemColors.ControlDark
        Me.tlTitle.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlTitle.Location = New System.Drawing.Point(0, 78)
        Me.tlTitle.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tlTitle.Size = New System.Drawing.Size(1016, 27)
        Me.tlTitle.TabIndex = 3
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Text = "Outlook Express"
        Me.lblMainIdentity.Name = "lblMainIdentity"
        Me.lblMainIdentity.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblMainIdentity.ForeColor = System.Drawing.Color.White
        Me.lblMainIdentity.Text = "Main Identity"
        Me.stsOutlook.Name = "stsOutlook"
        Me.stsOutlook.Items.AddRange(New System.Windows.Forms.ToolStripStatusLabel() {Me.lblStatus, Me.lblWorkingOnline})
        Me.stsOutlook.Location = New System.Drawing.Point(0, 678)
        Me.stsOutlook.Size = New System.Drawing.Size(1016, 22)
        Me.stsOutlook.TabIndex = 5
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Spring = True
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWorkingOnline.Name = "lblWorkingOnline"
        Me.lblWorkingOnline.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lblWorkingOnline.Text = "Working Online"
        Me.spnlTools.Name = "spnlTools"
        Me.spnlTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spnlTools.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spnlTools.Location = New System.Drawing.Point(0, 0)
        Me.spnlTools.Panel1.Controls.Add(Me.tlbMessagesExplorer)
        Me.spnlTools.Panel2.Controls.Add(Me.pnlFoldersAndContactssAndContacts)
        Me.spnlTools.Size = New System.Drawing.Size(1016, 573)
        Me.spnlTools.SplitterDistance = 100
        Me.spnlTools.TabIndex = 4
        Me.tlbMessagesExplorer.Name = "tlbMessagesExplorer"
        Me.tlbMessagesExplorer.Items.AddRange(New System.Windows.Forms.ToolStripButton() {Me.btnInbox, Me.btnOutBox, Me.btnSentItems, Me.btnDeleteItems, Me.btnDrafts})
        Me.tlbMessagesExplorer.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tlbMessagesExplorer.BackColor = System.Drawing.SystemColors.ControlDark
        Me.tlbMessagesExplorer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlbMessagesExplorer.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbMessagesExplorer.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tlbMessagesExplorer.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tlbMessagesExplorer.Size = New System.Drawing.Size(100, 573)
        Me.tlbMessagesExplorer.TabIndex = 0
        Me.btnInbox.Name = "btnInbox"
        Me.btnInbox.AutoSize = False
        Me.btnInbox.ForeColor = System.Drawing.Color.White
        Me.btnInbox.Size = New System.Drawing.Size(96, 48)
        Me.btnInbox.Tag = 4
        Me.btnInbox.Text = "Inbox"
        Me.btnOutBox.Name = "btnOutBox"
        Me.btnOutBox.AutoSize = False
        Me.btnOutBox.ForeColor = System.Drawing.Color.White
        Me.btnOutBox.Size = New System.Drawing.Size(96, 48)
        Me.btnOutBox.Tag = 5
        Me.btnOutBox.Text = "Outbox"
        Me.btnSentItems.Name = "btnSentItems"
        Me.btnSentItems.AutoSize = False
        Me.btnSentItems.ForeColor = System.Drawing.Color.White
        Me.btnSentItems.Size = New System.Drawing.Size(96, 48)
        Me.btnSentItems.Tag = 6
        Me.btnSentItems.Text = "Sent Items"
        Me.btnDeleteItems.Name = "btnDeleteItems"
        Me.btnDeleteItems.AutoSize = False
        Me.btnDeleteItems.ForeColor = System.Drawing.Color.White
        Me.btnDeleteItems.Size = New System.Drawing.Size(96, 48)
        Me.btnDeleteItems.Tag = 7
        Me.btnDeleteItems.Text = "Deleted Items"
        Me.btnDrafts.Name = "btnDrafts"
        Me.btnDrafts.AutoSize = False
        Me.btnDrafts.ForeColor = System.Drawing.Color.White
        Me.btnDrafts.Size = New System.Drawing.Size(96, 48)
        Me.btnDrafts.Tag = 8
        Me.btnDrafts.Text = "Drafts"
        Me.pnlFoldersAndContactssAndContacts.Name = "pnlFoldersAndContactssAndContacts"
        Me.pnlFoldersAndContactssAndContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFoldersAndContactssAndContacts.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.pnlFoldersAndContactssAndContacts.Location = New System.Drawing.Point(0, 0)
        Me.pnlFoldersAndContactssAndContacts.Panel1.Controls.Add(Me.spnlLocalFolders)
        Me.pnlFoldersAndContactssAndContacts.Panel2.Controls.Add(Me.pnlOut)
        Me.pnlFoldersAndContactssAndContacts.Panel2.Controls.Add(Me.pnlMailField)
        Me.pnlFoldersAndContactssAndContacts.Panel2.Controls.Add(Me.pnlLocalFolders)
        Me.pnlFoldersAndContactssAndContacts.Size = New System.Drawing.Size(922, 573)
        Me.pnlFoldersAndContactssAndContacts.SplitterDistance = 220
        Me.pnlFoldersAndContactssAndContacts.TabIndex = 0
        Me.spnlLocalFolders.Name = "spnlLocalFolders"
        Me.spnlLocalFolders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spnlLocalFolders.Location = New System.Drawing.Point(0, 0)
        Me.spnlLocalFolders.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.spnlLocalFolders.Panel1.Controls.Add(Me.treeFolders)
        Me.spnlLocalFolders.Panel1.Controls.Add(Me.tlFolders)
        Me.spnlLocalFolders.Panel2.Controls.Add(Me.lstViewContacts)
        Me.spnlLocalFolders.Panel2.Controls.Add(Me.tlContacts)
        Me.spnlLocalFolders.Size = New System.Drawing.Size(220, 573)
        Me.spnlLocalFolders.SplitterDistance = 320
        Me.spnlLocalFolders.TabIndex = 0
        Me.treeFolders.Name = "treeFolders"
        Me.treeFolders.AllowDrop = True
        Me.treeFolders.ContextMenuStrip = Me.cmnuFolderOptions
        Me.treeFolders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeFolders.HideSelection = False
        Me.treeFolders.ImageList = Me.imgListFolders
        Me.treeFolders.Location = New System.Drawing.Point(0, 25)
        Me.treeFolders.Size = New System.Drawing.Size(220, 295)
        Me.treeFolders.TabIndex = 1
        Me.tlFolders.Name = "tlFolders"
        Me.tlFolders.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblFolders, Me.btnCloseFolderPanel})
        Me.tlFolders.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlFolders.Location = New System.Drawing.Point(0, 0)
        Me.tlFolders.Size = New System.Drawing.Size(220, 25)
        Me.tlFolders.TabIndex = 0
        Me.lblFolders.Name = "lblFolders"
        Me.lblFolders.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFolders.Text = "Folders"
        Me.btnCloseFolderPanel.Name = "btnCloseFolderPanel"
        Me.btnCloseFolderPanel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnCloseFolderPanel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCloseFolderPanel.Text = "x"
        Me.btnCloseFolderPanel.ToolTipText = "Close"
        Me.lstViewContacts.Name = "lstViewContacts"
        Me.lstViewContacts.ContextMenuStrip = Me.cmnuContactsProperties
        Me.lstViewContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstViewContacts.HideSelection = False
        Me.lstViewContacts.Location = New System.Drawing.Point(0, 25)
        Me.lstViewContacts.Size = New System.Drawing.Size(220, 224)
        Me.lstViewContacts.SmallImageList = Me.imlContact
        Me.lstViewContacts.TabIndex = 1
        Me.lstViewContacts.View = System.Windows.Forms.View.List
        Me.tlContacts.Name = "tlContacts"
        Me.tlContacts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnContacts, Me.btnCloseContacts})
        Me.tlContacts.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlContacts.Location = New System.Drawing.Point(0, 0)
        Me.tlContacts.Size = New System.Drawing.Size(220, 25)
        Me.tlContacts.TabIndex = 0
        Me.btnContacts.Name = "btnContacts"
        Me.btnContacts.DropDown = Me.cmnuNewContact
        Me.btnContacts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnContacts.Text = "Contacts"
        Me.btnCloseContacts.Name = "btnCloseContacts"
        Me.btnCloseContacts.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnCloseContacts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCloseContacts.Text = "x"
        Me.btnCloseContacts.ToolTipText = "Close"
        Me.pnlOut.Name = "pnlOut"
        Me.pnlOut.AutoScroll = True
        Me.pnlOut.BackColor = System.Drawing.Color.White
        Me.pnlOut.Controls.Add(Me.lblinfo)
        Me.pnlOut.Controls.Add(Me.Panel1)
        Me.pnlOut.Controls.Add(Me.Panel2)
        Me.pnlOut.Controls.Add(Me.Panel3)
        Me.pnlOut.Controls.Add(Me.lnkInbox)
        Me.pnlOut.Controls.Add(Me.lnkCreatemail)
        Me.pnlOut.Controls.Add(Me.lnkReadMail)
        Me.pnlOut.Controls.Add(Me.lnkSetUpNewsgroup)
        Me.pnlOut.Controls.Add(Me.lnkOpentheAddress)
        Me.pnlOut.Controls.Add(Me.lnkFindPeople)
        Me.pnlOut.Controls.Add(Me.chbstartup)
        Me.pnlOut.Controls.Add(Me.pnlTipsOfDay)
        Me.pnlOut.Controls.Add(Me.tlTipsControl)
        Me.pnlOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOut.Location = New System.Drawing.Point(0, 0)
        Me.pnlOut.Size = New System.Drawing.Size(698, 573)
        Me.pnlOut.TabIndex = 0
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.AutoSize = True
        Me.lblinfo.Font = New System.Drawing.Font("Tahoma", 14!, System.Drawing.FontStyle.Bold)
        Me.lblinfo.ForeColor = System.Drawing.Color.Navy
        Me.lblinfo.Location = New System.Drawing.Point(25, 38)
        Me.lblinfo.Text = "Outlook Express for Main Identity"
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(25, 80)
        Me.Panel1.Size = New System.Drawing.Size(420, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(0, 2)
        Me.Label1.Text = "E-mail"
        Me.Label2.Name = "Label2"
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(100, 11)
        Me.Label2.Size = New System.Drawing.Size(320, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(25, 195)
        Me.Panel2.Size = New System.Drawing.Size(420, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(0, 2)
        Me.Label3.Text = "Newsgroups"
        Me.Label4.Name = "Label4"
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(100, 11)
        Me.Label4.Size = New System.Drawing.Size(320, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(25, 260)
        Me.Panel3.Size = New System.Drawing.Size(420, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(0, 2)
        Me.Label5.Text = "Contacts"
        Me.Label6.Name = "Label6"
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(100, 11)
        Me.Label6.Size = New System.Drawing.Size(320, 2)
        Me.lnkInbox.Name = "lnkInbox"
        Me.lnkInbox.AutoSize = True
        Me.lnkInbox.Location = New System.Drawing.Point(45, 110)
        Me.lnkInbox.LinkArea = New System.Windows.Forms.LinkArea(42, 5)
        Me.lnkInbox.Text = "There are no unread Mail messages in your Inbox"
        Me.lnkCreatemail.Name = "lnkCreatemail"
        Me.lnkCreatemail.AutoSize = True
        Me.lnkCreatemail.Location = New System.Drawing.Point(45, 135)
        Me.lnkCreatemail.Text = "Create a new Mail message"
        Me.lnkReadMail.Name = "lnkReadMail"
        Me.lnkReadMail.AutoSize = True
        Me.lnkReadMail.Location = New System.Drawing.Point(45, 160)
        Me.lnkReadMail.Text = "Read Mail"
        Me.lnkSetUpNewsgroup.Name = "lnkSetUpNewsgroup"
        Me.lnkSetUpNewsgroup.AutoSize = True
        Me.lnkSetUpNewsgroup.Location = New System.Drawing.Point(45, 225)
        Me.lnkSetUpNewsgroup.Text = "Set up a Newsgroups account..."
        Me.lnkOpentheAddress.Name = "lnkOpentheAddress"
        Me.lnkOpentheAddress.AutoSize = True
        Me.lnkOpentheAddress.Location = New System.Drawing.Point(45, 290)
        Me.lnkOpentheAddress.Text = "Open the Address Book..."
        Me.lnkFindPeople.Name = "lnkFindPeople"
        Me.lnkFindPeople.AutoSize = True
        Me.lnkFindPeople.Location = New System.Drawing.Point(45, 315)
        Me.lnkFindPeople.Text = "Find People..."
        Me.chbstartup.Name = "chbstartup"
        Me.chbstartup.AutoSize = True
        Me.chbstartup.Location = New System.Drawing.Point(25, 360)
        Me.chbstartup.Text = "When Outlook Express starts, go directly to my Inbox."
        Me.pnlTipsOfDay.Name = "pnlTipsOfDay"
        Me.pnlTipsOfDay.Controls.Add(Me.lblNext)
        Me.pnlTipsOfDay.Controls.Add(Me.lblPrevious)
        Me.pnlTipsOfDay.Controls.Add(Me.lblTipsInfo)
        Me.pnlTipsOfDay.Controls.Add(Me.tlControl)
        Me.pnlTipsOfDay.Controls.Add(Me.tlTipOfDay)
        Me.pnlTipsOfDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTipsOfDay.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlTipsOfDay.Location = New System.Drawing.Point(438, 25)
        Me.pnlTipsOfDay.Size = New System.Drawing.Size(260, 548)
        Me.lblNext.Name = "lblNext"
        Me.lblNext.BackColor = System.Drawing.Color.White
        Me.lblNext.Location = New System.Drawing.Point(6, 32)
        Me.lblNext.Size = New System.Drawing.Size(0, 150)
        Me.lblPrevious.Name = "lblPrevious"
        Me.lblPrevious.BackColor = System.Drawing.Color.White
        Me.lblPrevious.Location = New System.Drawing.Point(186, 32)
        Me.lblPrevious.Size = New System.Drawing.Size(0, 150)
        Me.lblTipsInfo.Name = "lblTipsInfo"
        Me.lblTipsInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTipsInfo.Padding = New System.Windows.Forms.Padding(8)
        Me.lblTipsInfo.Text = "Welcome to Outlook Express. Click Next to read more tips about reading, sending and organizing your mail."
        Me.tlControl.Name = "tlControl"
        Me.tlControl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPrevious, Me.lblsp, Me.btnNext})
        Me.tlControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tlControl.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlControl.Size = New System.Drawing.Size(258, 25)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPrevious.Text = "< Previous"
        Me.lblsp.Name = "lblsp"
        Me.lblsp.Text = "|"
        Me.btnNext.Name = "btnNext"
        Me.btnNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnNext.Text = "Next >"
        Me.tlTipOfDay.Name = "tlTipOfDay"
        Me.tlTipOfDay.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblTips, Me.btnCloseTips})
        Me.tlTipOfDay.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlTipOfDay.Size = New System.Drawing.Size(258, 25)
        Me.lblTips.Name = "lblTips"
        Me.lblTips.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTips.Text = "Tip of the day"
        Me.btnCloseTips.Name = "btnCloseTips"
        Me.btnCloseTips.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnCloseTips.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCloseTips.Text = "x"
        Me.btnCloseTips.ToolTipText = "Close"
        Me.tlTipsControl.Name = "tlTipsControl"
        Me.tlTipsControl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnIdentities, Me.lnkFindMessage, Me.lnkTips})
        Me.tlTipsControl.BackColor = System.Drawing.Color.White
        Me.tlTipsControl.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlTipsControl.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tlTipsControl.Size = New System.Drawing.Size(698, 25)
        Me.btnIdentities.Name = "btnIdentities"
        Me.btnIdentities.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnIdentities.Text = "Identities"
        Me.lnkFindMessage.Name = "lnkFindMessage"
        Me.lnkFindMessage.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lnkFindMessage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lnkFindMessage.ForeColor = System.Drawing.Color.Blue
        Me.lnkFindMessage.Text = "Find a Message..."
        Me.lnkTips.Name = "lnkTips"
        Me.lnkTips.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lnkTips.Text = "Tip of the day"
        Me.lnkTips.Visible = False
        Me.pnlMailField.Name = "pnlMailField"
        Me.pnlMailField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMailField.Location = New System.Drawing.Point(0, 0)
        Me.pnlMailField.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.pnlMailField.Panel1.Controls.Add(Me.lstViewMessages)
        Me.pnlMailField.Panel2.Controls.Add(Me.rtbMessageBody)
        Me.pnlMailField.Panel2.Controls.Add(Me.GroupBox1)
        Me.pnlMailField.Size = New System.Drawing.Size(698, 573)
        Me.pnlMailField.SplitterDistance = 260
        Me.pnlMailField.TabIndex = 1
        Me.lstViewMessages.Name = "lstViewMessages"
        Me.lstViewMessages.AllowDrop = True
        Me.lstViewMessages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colPriority, Me.colAttachment, Me.colFlag, Me.colFrom, Me.colSubject, Me.colRecevied})
        Me.lstViewMessages.ContextMenuStrip = Me.cmnuItemMessageProperties
        Me.lstViewMessages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstViewMessages.FullRowSelect = True
        Me.lstViewMessages.HideSelection = False
        Me.lstViewMessages.Location = New System.Drawing.Point(0, 0)
        Me.lstViewMessages.Size = New System.Drawing.Size(698, 260)
        Me.lstViewMessages.SmallImageList = Me.imgListMessages
        Me.lstViewMessages.TabIndex = 0
        Me.lstViewMessages.View = System.Windows.Forms.View.Details
        Me.colPriority.Text = "!"
        Me.colPriority.Width = 25
        Me.colAttachment.Text = "Attachment"
        Me.colAttachment.Width = 25
        Me.colFlag.Text = "Flag"
        Me.colFlag.Width = 25
        Me.colFrom.Text = "From"
        Me.colFrom.Width = 200
        Me.colSubject.Text = "Subject"
        Me.colSubject.Width = 320
        Me.colRecevied.Text = "Received"
        Me.colRecevied.Width = 140
        Me.colAccounts.Text = "Accounts"
        Me.colAccounts.Width = 120
        Me.colSize.Text = "Size"
        Me.colSize.Width = 70
        Me.colSent.Text = "Sent"
        Me.colSent.Width = 140
        Me.colTo.Text = "To"
        Me.colTo.Width = 200
        Me.colWatchIgnore.Text = "Watch/Ignore"
        Me.colWatchIgnore.Width = 30
        Me.colMsgId.Text = "msgID"
        Me.colMsgId.Width = 0
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Controls.Add(Me.lblSubject)
        Me.GroupBox1.Controls.Add(Me.lblTo)
        Me.GroupBox1.Controls.Add(Me.lblFrom)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Size = New System.Drawing.Size(698, 70)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(8, 12)
        Me.Label7.Text = "From:"
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFrom.AutoEllipsis = True
        Me.lblFrom.Location = New System.Drawing.Point(70, 12)
        Me.lblFrom.Size = New System.Drawing.Size(620, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(8, 30)
        Me.Label8.Text = "To:"
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTo.AutoEllipsis = True
        Me.lblTo.Location = New System.Drawing.Point(70, 30)
        Me.lblTo.Size = New System.Drawing.Size(620, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(8, 48)
        Me.Label9.Text = "Subject:"
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubject.AutoEllipsis = True
        Me.lblSubject.Location = New System.Drawing.Point(70, 48)
        Me.lblSubject.Size = New System.Drawing.Size(620, 15)
        Me.rtbMessageBody.Name = "rtbMessageBody"
        Me.rtbMessageBody.BackColor = System.Drawing.Color.White
        Me.rtbMessageBody.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMessageBody.ContextMenuStrip = Me.conMnuMessageBody
        Me.rtbMessageBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbMessageBody.Location = New System.Drawing.Point(0, 70)
        Me.rtbMessageBody.ReadOnly = True
        Me.rtbMessageBody.Size = New System.Drawing.Size(698, 239)
        Me.rtbMessageBody.TabIndex = 1
        Me.rtbMessageBody.Text = ""
        Me.pnlLocalFolders.Name = "pnlLocalFolders"
        Me.pnlLocalFolders.Controls.Add(Me.lstViewLocalFolders)
        Me.pnlLocalFolders.Controls.Add(Me.ToolStrip5)
        Me.pnlLocalFolders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLocalFolders.Location = New System.Drawing.Point(0, 0)
        Me.pnlLocalFolders.Size = New System.Drawing.Size(698, 573)
        Me.pnlLocalFolders.TabIndex = 2
        Me.lstViewLocalFolders.Name = "lstViewLocalFolders"
        Me.lstViewLocalFolders.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFolder, Me.colUnread, Me.colTotal})
        Me.lstViewLocalFolders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstViewLocalFolders.FullRowSelect = True
        Me.lstViewLocalFolders.HideSelection = False
        Me.lstViewLocalFolders.Location = New System.Drawing.Point(0, 25)
        Me.lstViewLocalFolders.MultiSelect = False
        Me.lstViewLocalFolders.Size = New System.Drawing.Size(698, 548)
        Me.lstViewLocalFolders.SmallImageList = Me.imgListFolders
        Me.lstViewLocalFolders.TabIndex = 1
        Me.lstViewLocalFolders.View = System.Windows.Forms.View.Details
        Me.colFolder.Text = "Local Folder"
        Me.colFolder.Width = 250
        Me.colUnread.Text = "Unread"
        Me.colUnread.Width = 80
        Me.colTotal.Text = "Total"
        Me.colTotal.Width = 80
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripLabel3})
        Me.ToolStrip5.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip5.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip5.Size = New System.Drawing.Size(698, 25)
        Me.ToolStrip5.TabIndex = 0
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Text = "Synchronize Account"
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "Settings"
        Me.cmnuItemMessageProperties.Name = "cmnuItemMessageProperties"
        Me.cmnuItemMessageProperties.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemOpenMessage, Me.cmnuItemPrint, Me.ToolStripMenuItem1, Me.cmnuItemReplyToSender, Me.cmnuItemReplyToAll, Me.cmnuItemForward, Me.cmnuItemForwardAsAttachment, Me.ToolStripMenuItem5, Me.cmnuItemMarkAsRead, Me.cmnuItemMarkAsUnread, Me.ToolStripMenuItem6, Me.cmnuItemMoveToFolder, Me.cmnuItemCopyToFolder, Me.cmnuItemDeleteMessage, Me.ToolStripMenuItem7, Me.cmnuItemAddSenderToAddresses, Me.ToolStripMenuItem8, Me.cmnuItemPropertiesMessage})
        Me.cmnuItemOpenMessage.Name = "cmnuItemOpenMessage"
        Me.cmnuItemOpenMessage.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmnuItemOpenMessage.Text = "&Open"
        Me.cmnuItemPrint.Name = "cmnuItemPrint"
        Me.cmnuItemPrint.Text = "&Print..."
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.cmnuItemReplyToSender.Name = "cmnuItemReplyToSender"
        Me.cmnuItemReplyToSender.Text = "Reply to Sende&r"
        Me.cmnuItemReplyToAll.Name = "cmnuItemReplyToAll"
        Me.cmnuItemReplyToAll.Text = "Reply to &All"
        Me.cmnuItemForward.Name = "cmnuItemForward"
        Me.cmnuItemForward.Text = "&Forward"
        Me.cmnuItemForwardAsAttachment.Name = "cmnuItemForwardAsAttachment"
        Me.cmnuItemForwardAsAttachment.Text = "Forward As Attac&hment"
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.cmnuItemMarkAsRead.Name = "cmnuItemMarkAsRead"
        Me.cmnuItemMarkAsRead.Text = "Mar&k as Read"
        Me.cmnuItemMarkAsUnread.Name = "cmnuItemMarkAsUnread"
        Me.cmnuItemMarkAsUnread.Text = "Mark as &Unread"
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.cmnuItemMoveToFolder.Name = "cmnuItemMoveToFolder"
        Me.cmnuItemMoveToFolder.Text = "Mo&ve to Folder..."
        Me.cmnuItemCopyToFolder.Name = "cmnuItemCopyToFolder"
        Me.cmnuItemCopyToFolder.Text = "&Copy to Folder..."
        Me.cmnuItemDeleteMessage.Name = "cmnuItemDeleteMessage"
        Me.cmnuItemDeleteMessage.Text = "&Delete"
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.cmnuItemAddSenderToAddresses.Name = "cmnuItemAddSenderToAddresses"
        Me.cmnuItemAddSenderToAddresses.Text = "Add S&ender to Address Book"
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.cmnuItemPropertiesMessage.Name = "cmnuItemPropertiesMessage"
        Me.cmnuItemPropertiesMessage.Text = "P&roperties"
        Me.cmnuFolderOptions.Name = "cmnuFolderOptions"
        Me.cmnuFolderOptions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemOpenFolder, Me.cmnuItemFindFolder, Me.cmnuItemSp1, Me.cmnuItemRemoveAccount, Me.cmnuItemSetAsDefaultAccount, Me.cmnuItemReadList, Me.cmnuItemSp2, Me.cmnuItemNewFolder, Me.cmnuItemRenameFolder, Me.cmnuItemDeleteFolder, Me.ToolStripMenuItem11, Me.cmnuItemAddToOutlook, Me.ToolStripMenuItem12, Me.cmnuItemPropertiesFolder})
        Me.cmnuItemOpenFolder.Name = "cmnuItemOpenFolder"
        Me.cmnuItemOpenFolder.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmnuItemOpenFolder.Text = "&Open"
        Me.cmnuItemFindFolder.Name = "cmnuItemFindFolder"
        Me.cmnuItemFindFolder.Text = "&Find..."
        Me.cmnuItemSp1.Name = "cmnuItemSp1"
        Me.cmnuItemRemoveAccount.Name = "cmnuItemRemoveAccount"
        Me.cmnuItemRemoveAccount.Text = "Re&move Account"
        Me.cmnuItemSetAsDefaultAccount.Name = "cmnuItemSetAsDefaultAccount"
        Me.cmnuItemSetAsDefaultAccount.Text = "Set as &Default Account"
        Me.cmnuItemReadList.Name = "cmnuItemReadList"
        Me.cmnuItemReadList.Text = "Reset &List"
        Me.cmnuItemSp2.Name = "cmnuItemSp2"
        Me.cmnuItemNewFolder.Name = "cmnuItemNewFolder"
        Me.cmnuItemNewFolder.Text = "&New Folder..."
        Me.cmnuItemRenameFolder.Name = "cmnuItemRenameFolder"
        Me.cmnuItemRenameFolder.Text = "&Rename"
        Me.cmnuItemDeleteFolder.Name = "cmnuItemDeleteFolder"
        Me.cmnuItemDeleteFolder.Text = "&Delete"
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.cmnuItemAddToOutlook.Name = "cmnuItemAddToOutlook"
        Me.cmnuItemAddToOutlook.Text = "&Add to Outlook Bar"
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.cmnuItemPropertiesFolder.Name = "cmnuItemPropertiesFolder"
        Me.cmnuItemPropertiesFolder.Text = "P&roperties"
        Me.cmnuFind.Name = "cmnuFind"
        Me.cmnuFind.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemFindMessage, Me.cmnuItemInThisFolder, Me.cmnuItemFindNext, Me.ToolStripMenuItem13, Me.cmnuItemPeople, Me.cmnuItemTextInThisMessage})
        Me.cmnuItemFindMessage.Name = "cmnuItemFindMessage"
        Me.cmnuItemFindMessage.Text = "&Message..."
        Me.cmnuItemInThisFolder.Name = "cmnuItemInThisFolder"
        Me.cmnuItemInThisFolder.Text = "Message in this &Folder..."
        Me.cmnuItemFindNext.Name = "cmnuItemFindNext"
        Me.cmnuItemFindNext.Text = "Find &Next"
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.cmnuItemPeople.Name = "cmnuItemPeople"
        Me.cmnuItemPeople.Text = "&People..."
        Me.cmnuItemTextInThisMessage.Name = "cmnuItemTextInThisMessage"
        Me.cmnuItemTextInThisMessage.Text = "&Text in this message..."
        Me.cmnuItemMessagesColumns.Name = "cmnuItemMessagesColumns"
        Me.cmnuItemMessagesColumns.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SortAscendingToolStripMenuItem, Me.SortDescendingToolStripMenuItem, Me.ToolStripMenuItem14, Me.ColumnsToolStripMenuItem1})
        Me.SortAscendingToolStripMenuItem.Name = "SortAscendingToolStripMenuItem"
        Me.SortAscendingToolStripMenuItem.Text = "Sort &Ascending"
        Me.SortDescendingToolStripMenuItem.Name = "SortDescendingToolStripMenuItem"
        Me.SortDescendingToolStripMenuItem.Text = "Sort &Descending"
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ColumnsToolStripMenuItem1.Name = "ColumnsToolStripMenuItem1"
        Me.ColumnsToolStripMenuItem1.Text = "&Columns..."
        Me.cmnuContactsProperties.Name = "cmnuContactsProperties"
        Me.cmnuContactsProperties.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemSendMail, Me.cmnuItemDeleteContact, Me.ToolStripMenuItem15, Me.cmnuItemNewContact, Me.cmnuItemFindPeople, Me.cmnuItemAddressBook, Me.cmnuItemPropertiesContact})
        Me.cmnuItemSendMail.Name = "cmnuItemSendMail"
        Me.cmnuItemSendMail.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmnuItemSendMail.Text = "Send &E-mail"
        Me.cmnuItemDeleteContact.Name = "cmnuItemDeleteContact"
        Me.cmnuItemDeleteContact.Text = "&Delete"
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.cmnuItemNewContact.Name = "cmnuItemNewContact"
        Me.cmnuItemNewContact.Text = "&New Contact..."
        Me.cmnuItemFindPeople.Name = "cmnuItemFindPeople"
        Me.cmnuItemFindPeople.Text = "&Find People..."
        Me.cmnuItemAddressBook.Name = "cmnuItemAddressBook"
        Me.cmnuItemAddressBook.Text = "&Address Book..."
        Me.cmnuItemPropertiesContact.Name = "cmnuItemPropertiesContact"
        Me.cmnuItemPropertiesContact.Text = "P&roperties"
        Me.cmnuNewContact.Name = "cmnuNewContact"
        Me.cmnuNewContact.Items.AddRange(New System.Windows.Forms.ToolStripMenuItem() {Me.cmnuItemNewContact2})
        Me.cmnuItemNewContact2.Name = "cmnuItemNewContact2"
        Me.cmnuItemNewContact2.Text = "&New Contact..."
        Me.cmnuToolbar.Name = "cmnuToolbar"
        Me.cmnuToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemToolBars, Me.cmnuItemViewsBar, Me.ToolStripMenuItem16, Me.cmnuItemCustomize})
        Me.cmnuItemToolBars.Name = "cmnuItemToolBars"
        Me.cmnuItemToolBars.Checked = True
        Me.cmnuItemToolBars.Text = "&Toolbar"
        Me.cmnuItemViewsBar.Name = "cmnuItemViewsBar"
        Me.cmnuItemViewsBar.Checked = True
        Me.cmnuItemViewsBar.Text = "&Views Bar"
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.cmnuItemCustomize.Name = "cmnuItemCustomize"
        Me.cmnuItemCustomize.Text = "&Customize..."
        Me.cmnuMainMenu.Name = "cmnuMainMenu"
        Me.cmnuMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripMenuItem() {Me.cmnuItemToolBarsMainMnu, Me.cmnuItemViewsBarMainMnu})
        Me.cmnuItemToolBarsMainMnu.Name = "cmnuItemToolBarsMainMnu"
        Me.cmnuItemToolBarsMainMnu.Checked = True
        Me.cmnuItemToolBarsMainMnu.Text = "&Toolbar"
        Me.cmnuItemViewsBarMainMnu.Name = "cmnuItemViewsBarMainMnu"
        Me.cmnuItemViewsBarMainMnu.Checked = True
        Me.cmnuItemViewsBarMainMnu.Text = "&Views Bar"
        Me.conMnuMessageBody.Name = "conMnuMessageBody"
        Me.conMnuMessageBody.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemCopy, Me.ToolStripMenuItem9, Me.cmnuItemSelectAll})
        Me.cmnuItemCopy.Name = "cmnuItemCopy"
        Me.cmnuItemCopy.Text = "&Copy"
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.cmnuItemSelectAll.Name = "cmnuItemSelectAll"
        Me.cmnuItemSelectAll.Text = "Select &All"
        Me.imgListFolders.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgListFolders.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgListFolders.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListMessages.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgListMessages.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgListMessages.TransparentColor = System.Drawing.Color.Transparent
        Me.imlContact.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imlContact.ImageSize = New System.Drawing.Size(16, 16)
        Me.imlContact.TransparentColor = System.Drawing.Color.Transparent
        Me.tmrNextDecrease.Interval = 20
        Me.tmrPreviousDecrease.Interval = 20
        Me.tmNextIncrease.Interval = 20
        Me.tmPreviousIncrease.Interval = 20
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 700)
        Me.Controls.Add(Me.spnlTools)
        Me.Controls.Add(Me.tlTitle)
        Me.Controls.Add(Me.tlbHowToView)
        Me.Controls.Add(Me.OutlookToolBar)
        Me.Controls.Add(Me.stsOutlook)
        Me.Controls.Add(Me.OutLookMenu)
        Me.MainMenuStrip = Me.OutLookMenu
        Me.Name = "frmOutlookExpress"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Outlook Express"
        Me.conMnuMessageBody.ResumeLayout(False)
        Me.cmnuMainMenu.ResumeLayout(False)
        Me.cmnuToolbar.ResumeLayout(False)
        Me.cmnuNewContact.ResumeLayout(False)
        Me.cmnuContactsProperties.ResumeLayout(False)
        Me.cmnuItemMessagesColumns.ResumeLayout(False)
        Me.cmnuFind.ResumeLayout(False)
        Me.cmnuFolderOptions.ResumeLayout(False)
        Me.cmnuItemMessageProperties.ResumeLayout(False)
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        Me.pnlLocalFolders.ResumeLayout(False)
        Me.pnlLocalFolders.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlMailField.Panel1.ResumeLayout(False)
        Me.pnlMailField.Panel2.ResumeLayout(False)
        Me.pnlMailField.ResumeLayout(False)
        Me.tlTipsControl.ResumeLayout(False)
        Me.tlTipsControl.PerformLayout()
        Me.tlTipOfDay.ResumeLayout(False)
        Me.tlTipOfDay.PerformLayout()
        Me.tlControl.ResumeLayout(False)
        Me.tlControl.PerformLayout()
        Me.pnlTipsOfDay.ResumeLayout(False)
        Me.pnlTipsOfDay.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlOut.ResumeLayout(False)
        Me.pnlOut.PerformLayout()
        Me.tlContacts.ResumeLayout(False)
        Me.tlContacts.PerformLayout()
        Me.tlFolders.ResumeLayout(False)
        Me.tlFolders.PerformLayout()
        Me.spnlLocalFolders.Panel1.ResumeLayout(False)
        Me.spnlLocalFolders.Panel2.ResumeLayout(False)
        Me.spnlLocalFolders.ResumeLayout(False)
        Me.pnlFoldersAndContactssAndContacts.Panel1.ResumeLayout(False)
        Me.pnlFoldersAndContactssAndContacts.Panel2.ResumeLayout(False)
        Me.pnlFoldersAndContactssAndContacts.ResumeLayout(False)
        Me.tlbMessagesExplorer.ResumeLayout(False)
        Me.tlbMessagesExplorer.PerformLayout()
        Me.spnlTools.Panel1.ResumeLayout(False)
        Me.spnlTools.Panel2.ResumeLayout(False)
        Me.spnlTools.ResumeLayout(False)
        Me.stsOutlook.ResumeLayout(False)
        Me.stsOutlook.PerformLayout()
        Me.tlTitle.ResumeLayout(False)
        Me.tlTitle.PerformLayout()
        Me.tlbHowToView.ResumeLayout(False)
        Me.tlbHowToView.PerformLayout()
        Me.OutlookToolBar.ResumeLayout(False)
        Me.OutlookToolBar.PerformLayout()
        Me.OutLookMenu.ResumeLayout(False)
        Me.OutLookMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
