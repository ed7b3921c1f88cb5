Partial Class frmCreateMessage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateMessage))
        Me.CreateMessageMainMenu = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MailMesageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewsMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemSendMessage = New System.Windows.Forms.ToolStripMenuItem
        Me.SendLaterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAttachmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsStationaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.MoveToFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WorkOfflineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemUndo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuItemCut = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuItemSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MessageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PeopleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextInThisMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllHeadersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolbarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemStandardButton = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemFormatingBar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemStatusBar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator
        Me.SourceEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemAttach = New System.Windows.Forms.ToolStripMenuItem
        Me.TextFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemInsertPicture = New System.Windows.Forms.ToolStripMenuItem
        Me.HorizontalLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator
        Me.MyBusinessCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SignatureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator
        Me.HyperlinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormattedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Heading1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Heading2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Heading3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NumberdListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BulletedListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiretoryListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ParagraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator
        Me.IncreaseIndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DecreaseIdentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator
        Me.BackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemPicture = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator
        Me.EncodingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator
        Me.RichTextHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlainTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator
        Me.ApplyStationaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendPictureWithMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpellingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator
        Me.RequestReadReceipientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckNamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectRecepientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuItemAddressBook = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator
        Me.EncryptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DigitallySignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RequestSecureReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewUsingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator
        Me.SetPriorityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HighToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsAndIndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator
        Me.MicrosoftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FrequentyAskedQuestionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator
        Me.SendFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BestOfTheWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchTheWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripSeparator
        Me.HotmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MSNHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutMicrosoftOutlookExpressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateMessageToolbar = New System.Windows.Forms.ToolStrip
        Me.btnSend = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnCut = New System.Windows.Forms.ToolStripButton
        Me.btnCopy = New System.Windows.Forms.ToolStripButton
        Me.btnPaste = New System.Windows.Forms.ToolStripButton
        Me.btnUndo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnCheck = New System.Windows.Forms.ToolStripButton
        Me.btnSpelling = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnAttach = New System.Windows.Forms.ToolStripButton
        Me.btnPriority = New System.Windows.Forms.ToolStripSplitButton
        Me.HighPriortyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalPriortyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LowPriortyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.btnSign = New System.Windows.Forms.ToolStripButton
        Me.btnEncrypt = New System.Windows.Forms.ToolStripButton
        Me.btnOffline = New System.Windows.Forms.ToolStripButton
        Me.grpFields = New System.Windows.Forms.GroupBox
        Me.txtCc = New System.Windows.Forms.TextBox
        Me.txtTo = New System.Windows.Forms.TextBox
        Me.lblAttachments = New System.Windows.Forms.Label
        Me.lblSubject = New System.Windows.Forms.Label
        Me.txtSubject = New System.Windows.Forms.TextBox
        Me.lstViewAttach = New System.Windows.Forms.ListView
        Me.imgListIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.btnTo = New System.Windows.Forms.Button
        Me.btnCc = New System.Windows.Forms.Button
        Me.FormatToolbar = New System.Windows.Forms.ToolStrip
        Me.cmbFont = New System.Windows.Forms.ToolStripComboBox
        Me.cmbFontSize = New System.Windows.Forms.ToolStripComboBox
        Me.btnParagraphStyle = New System.Windows.Forms.ToolStripSplitButton
        Me.conMenuItemNormal = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemFormatted = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemAddress = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemHeading1 = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemHeading2 = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemHeading3 = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemHeading4 = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemHeading5 = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemHeading6 = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemNumberdList = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemBuletedList = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemDirectoryList = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemMenuList = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemDefinitionTerm = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemDefinition = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuItemParagraph = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.btnBold = New System.Windows.Forms.ToolStripButton
        Me.btnItalic = New System.Windows.Forms.ToolStripButton
        Me.btnUnderLine = New System.Windows.Forms.ToolStripButton
        Me.btnFontColor = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.btnFormattingNumbers = New System.Windows.Forms.ToolStripButton
        Me.btnFormattingBullets = New System.Windows.Forms.ToolStripButton
        Me.btnDecreaseIdentatation = New System.Windows.Forms.ToolStripButton
        Me.btnIncreaseIdentatation = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.btnAlignLeft = New System.Windows.Forms.ToolStripButton
        Me.btnAlignCenter = New System.Windows.Forms.ToolStripButton
        Me.btnAlignRight = New System.Windows.Forms.ToolStripButton
        Me.btnAlignJustify = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.btnLTRparagraph = New System.Windows.Forms.ToolStripButton
        Me.btnRTLparagraph = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.btnInsertHorizantalLine = New System.Windows.Forms.ToolStripButton
        Me.btnCreateHyperlink = New System.Windows.Forms.ToolStripButton
        Me.btnInsertPicture = New System.Windows.Forms.ToolStripButton
        Me.rtbMessageBody = New System.Windows.Forms.RichTextBox
        Me.conMnuMessageBody = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemCut = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuItemCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuItemPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuItemSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuItemFont = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuItemParagraph = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuItemIncreaseI = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuItemDecrease = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripSeparator
        Me.PropertiescmnuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tmrClipboard = New System.Windows.Forms.Timer(Me.components)
        Me.CreateMessageStatusbar = New System.Windows.Forms.StatusStrip
        Me.CreateMessageMainMenu.SuspendLayout()
        Me.CreateMessageToolbar.SuspendLayout()
        Me.grpFields.SuspendLayout()
        Me.FormatToolbar.SuspendLayout()
        Me.conMnuMessageBody.SuspendLayout()
        Me.SuspendLayout()
        '
        'CreateMessageMainMenu
        '
        Me.CreateMessageMainMenu.AccessibleDescription = Nothing
        Me.CreateMessageMainMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.CreateMessageMainMenu, "CreateMessageMainMenu")
        Me.CreateMessageMainMenu.BackgroundImage = Nothing
        Me.CreateMessageMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.InsertToolStripMenuItem, Me.FormatToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.MessageToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.CreateMessageMainMenu.Name = "CreateMessageMainMenu"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.AccessibleDescription = Nothing
        Me.FileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.BackgroundImage = Nothing
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.mnuItemSendMessage, Me.SendLaterToolStripMenuItem, Me.ToolStripMenuItem1, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.SaveAttachmentsToolStripMenuItem, Me.SaveAsStationaryToolStripMenuItem, Me.ToolStripMenuItem2, Me.MoveToFolderToolStripMenuItem, Me.DeleteMessageToolStripMenuItem, Me.ToolStripMenuItem3, Me.PrintToolStripMenuItem, Me.ToolStripMenuItem4, Me.PropertiesToolStripMenuItem, Me.WorkOfflineToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.AccessibleDescription = Nothing
        Me.NewToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        Me.NewToolStripMenuItem.BackgroundImage = Nothing
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MailMesageToolStripMenuItem, Me.NewsMessageToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MailMesageToolStripMenuItem
        '
        Me.MailMesageToolStripMenuItem.AccessibleDescription = Nothing
        Me.MailMesageToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MailMesageToolStripMenuItem, "MailMesageToolStripMenuItem")
        Me.MailMesageToolStripMenuItem.BackgroundImage = Nothing
        Me.MailMesageToolStripMenuItem.Name = "MailMesageToolStripMenuItem"
        Me.MailMesageToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'NewsMessageToolStripMenuItem
        '
        Me.NewsMessageToolStripMenuItem.AccessibleDescription = Nothing
        Me.NewsMessageToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NewsMessageToolStripMenuItem, "NewsMessageToolStripMenuItem")
        Me.NewsMessageToolStripMenuItem.BackgroundImage = Nothing
        Me.NewsMessageToolStripMenuItem.Name = "NewsMessageToolStripMenuItem"
        Me.NewsMessageToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemSendMessage
        '
        Me.mnuItemSendMessage.AccessibleDescription = Nothing
        Me.mnuItemSendMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemSendMessage, "mnuItemSendMessage")
        Me.mnuItemSendMessage.BackgroundImage = Nothing
        Me.mnuItemSendMessage.Name = "mnuItemSendMessage"
        Me.mnuItemSendMessage.ShortcutKeyDisplayString = Nothing
        '
        'SendLaterToolStripMenuItem
        '
        Me.SendLaterToolStripMenuItem.AccessibleDescription = Nothing
        Me.SendLaterToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SendLaterToolStripMenuItem, "SendLaterToolStripMenuItem")
        Me.SendLaterToolStripMenuItem.BackgroundImage = Nothing
        Me.SendLaterToolStripMenuItem.Name = "SendLaterToolStripMenuItem"
        Me.SendLaterToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.AccessibleDescription = Nothing
        Me.ToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.AccessibleDescription = Nothing
        Me.SaveToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        Me.SaveToolStripMenuItem.BackgroundImage = Nothing
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.AccessibleDescription = Nothing
        Me.SaveAsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveAsToolStripMenuItem, "SaveAsToolStripMenuItem")
        Me.SaveAsToolStripMenuItem.BackgroundImage = Nothing
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SaveAttachmentsToolStripMenuItem
        '
        Me.SaveAttachmentsToolStripMenuItem.AccessibleDescription = Nothing
        Me.SaveAttachmentsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveAttachmentsToolStripMenuItem, "SaveAttachmentsToolStripMenuItem")
        Me.SaveAttachmentsToolStripMenuItem.BackgroundImage = Nothing
        Me.SaveAttachmentsToolStripMenuItem.Name = "SaveAttachmentsToolStripMenuItem"
        Me.SaveAttachmentsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SaveAsStationaryToolStripMenuItem
        '
        Me.SaveAsStationaryToolStripMenuItem.AccessibleDescription = Nothing
        Me.SaveAsStationaryToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveAsStationaryToolStripMenuItem, "SaveAsStationaryToolStripMenuItem")
        Me.SaveAsStationaryToolStripMenuItem.BackgroundImage = Nothing
        Me.SaveAsStationaryToolStripMenuItem.Name = "SaveAsStationaryToolStripMenuItem"
        Me.SaveAsStationaryToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.AccessibleDescription = Nothing
        Me.ToolStripMenuItem2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'MoveToFolderToolStripMenuItem
        '
        Me.MoveToFolderToolStripMenuItem.AccessibleDescription = Nothing
        Me.MoveToFolderToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MoveToFolderToolStripMenuItem, "MoveToFolderToolStripMenuItem")
        Me.MoveToFolderToolStripMenuItem.BackgroundImage = Nothing
        Me.MoveToFolderToolStripMenuItem.Name = "MoveToFolderToolStripMenuItem"
        Me.MoveToFolderToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DeleteMessageToolStripMenuItem
        '
        Me.DeleteMessageToolStripMenuItem.AccessibleDescription = Nothing
        Me.DeleteMessageToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteMessageToolStripMenuItem, "DeleteMessageToolStripMenuItem")
        Me.DeleteMessageToolStripMenuItem.BackgroundImage = Nothing
        Me.DeleteMessageToolStripMenuItem.Name = "DeleteMessageToolStripMenuItem"
        Me.DeleteMessageToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.AccessibleDescription = Nothing
        Me.ToolStripMenuItem3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.AccessibleDescription = Nothing
        Me.PrintToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintToolStripMenuItem, "PrintToolStripMenuItem")
        Me.PrintToolStripMenuItem.BackgroundImage = Nothing
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.AccessibleDescription = Nothing
        Me.ToolStripMenuItem4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.AccessibleDescription = Nothing
        Me.PropertiesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PropertiesToolStripMenuItem, "PropertiesToolStripMenuItem")
        Me.PropertiesToolStripMenuItem.BackgroundImage = Nothing
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'WorkOfflineToolStripMenuItem
        '
        Me.WorkOfflineToolStripMenuItem.AccessibleDescription = Nothing
        Me.WorkOfflineToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.WorkOfflineToolStripMenuItem, "WorkOfflineToolStripMenuItem")
        Me.WorkOfflineToolStripMenuItem.BackgroundImage = Nothing
        Me.WorkOfflineToolStripMenuItem.Name = "WorkOfflineToolStripMenuItem"
        Me.WorkOfflineToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.AccessibleDescription = Nothing
        Me.CloseToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CloseToolStripMenuItem, "CloseToolStripMenuItem")
        Me.CloseToolStripMenuItem.BackgroundImage = Nothing
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.AccessibleDescription = Nothing
        Me.EditToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.EditToolStripMenuItem, "EditToolStripMenuItem")
        Me.EditToolStripMenuItem.BackgroundImage = Nothing
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemUndo, Me.ToolStripMenuItem5, Me.mnuItemCut, Me.mnuItemCopy, Me.mnuItemPaste, Me.ToolStripMenuItem6, Me.mnuItemSelectAll, Me.ToolStripMenuItem7, Me.FindToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemUndo
        '
        Me.mnuItemUndo.AccessibleDescription = Nothing
        Me.mnuItemUndo.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemUndo, "mnuItemUndo")
        Me.mnuItemUndo.BackgroundImage = Nothing
        Me.mnuItemUndo.Name = "mnuItemUndo"
        Me.mnuItemUndo.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.AccessibleDescription = Nothing
        Me.ToolStripMenuItem5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        '
        'mnuItemCut
        '
        Me.mnuItemCut.AccessibleDescription = Nothing
        Me.mnuItemCut.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemCut, "mnuItemCut")
        Me.mnuItemCut.BackgroundImage = Nothing
        Me.mnuItemCut.Name = "mnuItemCut"
        Me.mnuItemCut.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemCopy
        '
        Me.mnuItemCopy.AccessibleDescription = Nothing
        Me.mnuItemCopy.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemCopy, "mnuItemCopy")
        Me.mnuItemCopy.BackgroundImage = Nothing
        Me.mnuItemCopy.Name = "mnuItemCopy"
        Me.mnuItemCopy.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemPaste
        '
        Me.mnuItemPaste.AccessibleDescription = Nothing
        Me.mnuItemPaste.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemPaste, "mnuItemPaste")
        Me.mnuItemPaste.BackgroundImage = Nothing
        Me.mnuItemPaste.Name = "mnuItemPaste"
        Me.mnuItemPaste.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.AccessibleDescription = Nothing
        Me.ToolStripMenuItem6.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        '
        'mnuItemSelectAll
        '
        Me.mnuItemSelectAll.AccessibleDescription = Nothing
        Me.mnuItemSelectAll.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemSelectAll, "mnuItemSelectAll")
        Me.mnuItemSelectAll.BackgroundImage = Nothing
        Me.mnuItemSelectAll.Name = "mnuItemSelectAll"
        Me.mnuItemSelectAll.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.AccessibleDescription = Nothing
        Me.ToolStripMenuItem7.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.AccessibleDescription = Nothing
        Me.FindToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FindToolStripMenuItem, "FindToolStripMenuItem")
        Me.FindToolStripMenuItem.BackgroundImage = Nothing
        Me.FindToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MessageToolStripMenuItem1, Me.PeopleToolStripMenuItem, Me.TextInThisMessageToolStripMenuItem})
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MessageToolStripMenuItem1
        '
        Me.MessageToolStripMenuItem1.AccessibleDescription = Nothing
        Me.MessageToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.MessageToolStripMenuItem1, "MessageToolStripMenuItem1")
        Me.MessageToolStripMenuItem1.BackgroundImage = Nothing
        Me.MessageToolStripMenuItem1.Name = "MessageToolStripMenuItem1"
        Me.MessageToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'PeopleToolStripMenuItem
        '
        Me.PeopleToolStripMenuItem.AccessibleDescription = Nothing
        Me.PeopleToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PeopleToolStripMenuItem, "PeopleToolStripMenuItem")
        Me.PeopleToolStripMenuItem.BackgroundImage = Nothing
        Me.PeopleToolStripMenuItem.Name = "PeopleToolStripMenuItem"
        Me.PeopleToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'TextInThisMessageToolStripMenuItem
        '
        Me.TextInThisMessageToolStripMenuItem.AccessibleDescription = Nothing
        Me.TextInThisMessageToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TextInThisMessageToolStripMenuItem, "TextInThisMessageToolStripMenuItem")
        Me.TextInThisMessageToolStripMenuItem.BackgroundImage = Nothing
        Me.TextInThisMessageToolStripMenuItem.Name = "TextInThisMessageToolStripMenuItem"
        Me.TextInThisMessageToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.AccessibleDescription = Nothing
        Me.ViewToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        Me.ViewToolStripMenuItem.BackgroundImage = Nothing
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllHeadersToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolbarsToolStripMenuItem, Me.mnuItemStatusBar, Me.ToolStripMenuItem9, Me.SourceEditToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'AllHeadersToolStripMenuItem
        '
        Me.AllHeadersToolStripMenuItem.AccessibleDescription = Nothing
        Me.AllHeadersToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AllHeadersToolStripMenuItem, "AllHeadersToolStripMenuItem")
        Me.AllHeadersToolStripMenuItem.BackgroundImage = Nothing
        Me.AllHeadersToolStripMenuItem.Name = "AllHeadersToolStripMenuItem"
        Me.AllHeadersToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.AccessibleDescription = Nothing
        Me.ToolStripMenuItem8.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        '
        'ToolbarsToolStripMenuItem
        '
        Me.ToolbarsToolStripMenuItem.AccessibleDescription = Nothing
        Me.ToolbarsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolbarsToolStripMenuItem, "ToolbarsToolStripMenuItem")
        Me.ToolbarsToolStripMenuItem.BackgroundImage = Nothing
        Me.ToolbarsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemStandardButton, Me.mnuItemFormatingBar, Me.ToolStripMenuItem10, Me.CustomizeToolStripMenuItem})
        Me.ToolbarsToolStripMenuItem.Name = "ToolbarsToolStripMenuItem"
        Me.ToolbarsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemStandardButton
        '
        Me.mnuItemStandardButton.AccessibleDescription = Nothing
        Me.mnuItemStandardButton.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemStandardButton, "mnuItemStandardButton")
        Me.mnuItemStandardButton.BackgroundImage = Nothing
        Me.mnuItemStandardButton.Checked = True
        Me.mnuItemStandardButton.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuItemStandardButton.Name = "mnuItemStandardButton"
        Me.mnuItemStandardButton.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemFormatingBar
        '
        Me.mnuItemFormatingBar.AccessibleDescription = Nothing
        Me.mnuItemFormatingBar.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemFormatingBar, "mnuItemFormatingBar")
        Me.mnuItemFormatingBar.BackgroundImage = Nothing
        Me.mnuItemFormatingBar.Checked = True
        Me.mnuItemFormatingBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuItemFormatingBar.Name = "mnuItemFormatingBar"
        Me.mnuItemFormatingBar.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.AccessibleDescription = Nothing
        Me.ToolStripMenuItem10.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.AccessibleDescription = Nothing
        Me.CustomizeToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CustomizeToolStripMenuItem, "CustomizeToolStripMenuItem")
        Me.CustomizeToolStripMenuItem.BackgroundImage = Nothing
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemStatusBar
        '
        Me.mnuItemStatusBar.AccessibleDescription = Nothing
        Me.mnuItemStatusBar.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemStatusBar, "mnuItemStatusBar")
        Me.mnuItemStatusBar.BackgroundImage = Nothing
        Me.mnuItemStatusBar.Checked = True
        Me.mnuItemStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuItemStatusBar.Name = "mnuItemStatusBar"
        Me.mnuItemStatusBar.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.AccessibleDescription = Nothing
        Me.ToolStripMenuItem9.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        '
        'SourceEditToolStripMenuItem
        '
        Me.SourceEditToolStripMenuItem.AccessibleDescription = Nothing
        Me.SourceEditToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SourceEditToolStripMenuItem, "SourceEditToolStripMenuItem")
        Me.SourceEditToolStripMenuItem.BackgroundImage = Nothing
        Me.SourceEditToolStripMenuItem.Name = "SourceEditToolStripMenuItem"
        Me.SourceEditToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'InsertToolStripMenuItem
        '
        Me.InsertToolStripMenuItem.AccessibleDescription = Nothing
        Me.InsertToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.InsertToolStripMenuItem, "InsertToolStripMenuItem")
        Me.InsertToolStripMenuItem.BackgroundImage = Nothing
        Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemAttach, Me.TextFromFileToolStripMenuItem, Me.mnuItemInsertPicture, Me.HorizontalLineToolStripMenuItem, Me.ToolStripMenuItem11, Me.MyBusinessCardToolStripMenuItem, Me.SignatureToolStripMenuItem, Me.ToolStripMenuItem12, Me.HyperlinkToolStripMenuItem})
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemAttach
        '
        Me.mnuItemAttach.AccessibleDescription = Nothing
        Me.mnuItemAttach.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemAttach, "mnuItemAttach")
        Me.mnuItemAttach.BackgroundImage = Nothing
        Me.mnuItemAttach.Name = "mnuItemAttach"
        Me.mnuItemAttach.ShortcutKeyDisplayString = Nothing
        '
        'TextFromFileToolStripMenuItem
        '
        Me.TextFromFileToolStripMenuItem.AccessibleDescription = Nothing
        Me.TextFromFileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TextFromFileToolStripMenuItem, "TextFromFileToolStripMenuItem")
        Me.TextFromFileToolStripMenuItem.BackgroundImage = Nothing
        Me.TextFromFileToolStripMenuItem.Name = "TextFromFileToolStripMenuItem"
        Me.TextFromFileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemInsertPicture
        '
        Me.mnuItemInsertPicture.AccessibleDescription = Nothing
        Me.mnuItemInsertPicture.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemInsertPicture, "mnuItemInsertPicture")
        Me.mnuItemInsertPicture.BackgroundImage = Nothing
        Me.mnuItemInsertPicture.Name = "mnuItemInsertPicture"
        Me.mnuItemInsertPicture.ShortcutKeyDisplayString = Nothing
        '
        'HorizontalLineToolStripMenuItem
        '
        Me.HorizontalLineToolStripMenuItem.AccessibleDescription = Nothing
        Me.HorizontalLineToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HorizontalLineToolStripMenuItem, "HorizontalLineToolStripMenuItem")
        Me.HorizontalLineToolStripMenuItem.BackgroundImage = Nothing
        Me.HorizontalLineToolStripMenuItem.Name = "HorizontalLineToolStripMenuItem"
        Me.HorizontalLineToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.AccessibleDescription = Nothing
        Me.ToolStripMenuItem11.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        '
        'MyBusinessCardToolStripMenuItem
        '
        Me.MyBusinessCardToolStripMenuItem.AccessibleDescription = Nothing
        Me.MyBusinessCardToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MyBusinessCardToolStripMenuItem, "MyBusinessCardToolStripMenuItem")
        Me.MyBusinessCardToolStripMenuItem.BackgroundImage = Nothing
        Me.MyBusinessCardToolStripMenuItem.Name = "MyBusinessCardToolStripMenuItem"
        Me.MyBusinessCardToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SignatureToolStripMenuItem
        '
        Me.SignatureToolStripMenuItem.AccessibleDescription = Nothing
        Me.SignatureToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SignatureToolStripMenuItem, "SignatureToolStripMenuItem")
        Me.SignatureToolStripMenuItem.BackgroundImage = Nothing
        Me.SignatureToolStripMenuItem.Name = "SignatureToolStripMenuItem"
        Me.SignatureToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.AccessibleDescription = Nothing
        Me.ToolStripMenuItem12.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem12, "ToolStripMenuItem12")
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        '
        'HyperlinkToolStripMenuItem
        '
        Me.HyperlinkToolStripMenuItem.AccessibleDescription = Nothing
        Me.HyperlinkToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HyperlinkToolStripMenuItem, "HyperlinkToolStripMenuItem")
        Me.HyperlinkToolStripMenuItem.BackgroundImage = Nothing
        Me.HyperlinkToolStripMenuItem.Name = "HyperlinkToolStripMenuItem"
        Me.HyperlinkToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FormatToolStripMenuItem
        '
        Me.FormatToolStripMenuItem.AccessibleDescription = Nothing
        Me.FormatToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FormatToolStripMenuItem, "FormatToolStripMenuItem")
        Me.FormatToolStripMenuItem.BackgroundImage = Nothing
        Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StyleToolStripMenuItem, Me.FontToolStripMenuItem, Me.ParagraphToolStripMenuItem, Me.ToolStripMenuItem13, Me.IncreaseIndentToolStripMenuItem, Me.DecreaseIdentToolStripMenuItem, Me.ToolStripMenuItem14, Me.BackgroundToolStripMenuItem, Me.ToolStripMenuItem15, Me.EncodingToolStripMenuItem, Me.ToolStripMenuItem16, Me.RichTextHTMLToolStripMenuItem, Me.PlainTextToolStripMenuItem, Me.ToolStripMenuItem17, Me.ApplyStationaryToolStripMenuItem, Me.SendPictureWithMessageToolStripMenuItem})
        Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
        Me.FormatToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'StyleToolStripMenuItem
        '
        Me.StyleToolStripMenuItem.AccessibleDescription = Nothing
        Me.StyleToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.StyleToolStripMenuItem, "StyleToolStripMenuItem")
        Me.StyleToolStripMenuItem.BackgroundImage = Nothing
        Me.StyleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalToolStripMenuItem, Me.FormattedToolStripMenuItem, Me.AddressToolStripMenuItem, Me.Heading1ToolStripMenuItem, Me.Heading2ToolStripMenuItem, Me.Heading3ToolStripMenuItem, Me.NumberdListToolStripMenuItem, Me.BulletedListToolStripMenuItem, Me.DiretoryListToolStripMenuItem, Me.MenuListToolStripMenuItem})
        Me.StyleToolStripMenuItem.Name = "StyleToolStripMenuItem"
        Me.StyleToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.AccessibleDescription = Nothing
        Me.NormalToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NormalToolStripMenuItem, "NormalToolStripMenuItem")
        Me.NormalToolStripMenuItem.BackgroundImage = Nothing
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FormattedToolStripMenuItem
        '
        Me.FormattedToolStripMenuItem.AccessibleDescription = Nothing
        Me.FormattedToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FormattedToolStripMenuItem, "FormattedToolStripMenuItem")
        Me.FormattedToolStripMenuItem.BackgroundImage = Nothing
        Me.FormattedToolStripMenuItem.Name = "FormattedToolStripMenuItem"
        Me.FormattedToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'AddressToolStripMenuItem
        '
        Me.AddressToolStripMenuItem.AccessibleDescription = Nothing
        Me.AddressToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AddressToolStripMenuItem, "AddressToolStripMenuItem")
        Me.AddressToolStripMenuItem.BackgroundImage = Nothing
        Me.AddressToolStripMenuItem.Name = "AddressToolStripMenuItem"
        Me.AddressToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'Heading1ToolStripMenuItem
        '
        Me.Heading1ToolStripMenuItem.AccessibleDescription = Nothing
        Me.Heading1ToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.Heading1ToolStripMenuItem, "Heading1ToolStripMenuItem")
        Me.Heading1ToolStripMenuItem.BackgroundImage = Nothing
        Me.Heading1ToolStripMenuItem.Name = "Heading1ToolStripMenuItem"
        Me.Heading1ToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'Heading2ToolStripMenuItem
        '
        Me.Heading2ToolStripMenuItem.AccessibleDescription = Nothing
        Me.Heading2ToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.Heading2ToolStripMenuItem, "Heading2ToolStripMenuItem")
        Me.Heading2ToolStripMenuItem.BackgroundImage = Nothing
        Me.Heading2ToolStripMenuItem.Name = "Heading2ToolStripMenuItem"
        Me.Heading2ToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'Heading3ToolStripMenuItem
        '
        Me.Heading3ToolStripMenuItem.AccessibleDescription = Nothing
        Me.Heading3ToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.Heading3ToolStripMenuItem, "Heading3ToolStripMenuItem")
        Me.Heading3ToolStripMenuItem.BackgroundImage = Nothing
        Me.Heading3ToolStripMenuItem.Name = "Heading3ToolStripMenuItem"
        Me.Heading3ToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'NumberdListToolStripMenuItem
        '
        Me.NumberdListToolStripMenuItem.AccessibleDescription = Nothing
        Me.NumberdListToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NumberdListToolStripMenuItem, "NumberdListToolStripMenuItem")
        Me.NumberdListToolStripMenuItem.BackgroundImage = Nothing
        Me.NumberdListToolStripMenuItem.Name = "NumberdListToolStripMenuItem"
        Me.NumberdListToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'BulletedListToolStripMenuItem
        '
        Me.BulletedListToolStripMenuItem.AccessibleDescription = Nothing
        Me.BulletedListToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BulletedListToolStripMenuItem, "BulletedListToolStripMenuItem")
        Me.BulletedListToolStripMenuItem.BackgroundImage = Nothing
        Me.BulletedListToolStripMenuItem.Name = "BulletedListToolStripMenuItem"
        Me.BulletedListToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DiretoryListToolStripMenuItem
        '
        Me.DiretoryListToolStripMenuItem.AccessibleDescription = Nothing
        Me.DiretoryListToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DiretoryListToolStripMenuItem, "DiretoryListToolStripMenuItem")
        Me.DiretoryListToolStripMenuItem.BackgroundImage = Nothing
        Me.DiretoryListToolStripMenuItem.Name = "DiretoryListToolStripMenuItem"
        Me.DiretoryListToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MenuListToolStripMenuItem
        '
        Me.MenuListToolStripMenuItem.AccessibleDescription = Nothing
        Me.MenuListToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MenuListToolStripMenuItem, "MenuListToolStripMenuItem")
        Me.MenuListToolStripMenuItem.BackgroundImage = Nothing
        Me.MenuListToolStripMenuItem.Name = "MenuListToolStripMenuItem"
        Me.MenuListToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.AccessibleDescription = Nothing
        Me.FontToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FontToolStripMenuItem, "FontToolStripMenuItem")
        Me.FontToolStripMenuItem.BackgroundImage = Nothing
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ParagraphToolStripMenuItem
        '
        Me.ParagraphToolStripMenuItem.AccessibleDescription = Nothing
        Me.ParagraphToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ParagraphToolStripMenuItem, "ParagraphToolStripMenuItem")
        Me.ParagraphToolStripMenuItem.BackgroundImage = Nothing
        Me.ParagraphToolStripMenuItem.Name = "ParagraphToolStripMenuItem"
        Me.ParagraphToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.AccessibleDescription = Nothing
        Me.ToolStripMenuItem13.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem13, "ToolStripMenuItem13")
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        '
        'IncreaseIndentToolStripMenuItem
        '
        Me.IncreaseIndentToolStripMenuItem.AccessibleDescription = Nothing
        Me.IncreaseIndentToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.IncreaseIndentToolStripMenuItem, "IncreaseIndentToolStripMenuItem")
        Me.IncreaseIndentToolStripMenuItem.BackgroundImage = Nothing
        Me.IncreaseIndentToolStripMenuItem.Name = "IncreaseIndentToolStripMenuItem"
        Me.IncreaseIndentToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DecreaseIdentToolStripMenuItem
        '
        Me.DecreaseIdentToolStripMenuItem.AccessibleDescription = Nothing
        Me.DecreaseIdentToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DecreaseIdentToolStripMenuItem, "DecreaseIdentToolStripMenuItem")
        Me.DecreaseIdentToolStripMenuItem.BackgroundImage = Nothing
        Me.DecreaseIdentToolStripMenuItem.Name = "DecreaseIdentToolStripMenuItem"
        Me.DecreaseIdentToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.AccessibleDescription = Nothing
        Me.ToolStripMenuItem14.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem14, "ToolStripMenuItem14")
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        '
        'BackgroundToolStripMenuItem
        '
        Me.BackgroundToolStripMenuItem.AccessibleDescription = Nothing
        Me.BackgroundToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BackgroundToolStripMenuItem, "BackgroundToolStripMenuItem")
        Me.BackgroundToolStripMenuItem.BackgroundImage = Nothing
        Me.BackgroundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemPicture, Me.ColorToolStripMenuItem, Me.SoundToolStripMenuItem})
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        Me.BackgroundToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'mnuItemPicture
        '
        Me.mnuItemPicture.AccessibleDescription = Nothing
        Me.mnuItemPicture.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemPicture, "mnuItemPicture")
        Me.mnuItemPicture.BackgroundImage = Nothing
        Me.mnuItemPicture.Name = "mnuItemPicture"
        Me.mnuItemPicture.ShortcutKeyDisplayString = Nothing
        '
        'ColorToolStripMenuItem
        '
        Me.ColorToolStripMenuItem.AccessibleDescription = Nothing
        Me.ColorToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ColorToolStripMenuItem, "ColorToolStripMenuItem")
        Me.ColorToolStripMenuItem.BackgroundImage = Nothing
        Me.ColorToolStripMenuItem.Name = "ColorToolStripMenuItem"
        Me.ColorToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SoundToolStripMenuItem
        '
        Me.SoundToolStripMenuItem.AccessibleDescription = Nothing
        Me.SoundToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SoundToolStripMenuItem, "SoundToolStripMenuItem")
        Me.SoundToolStripMenuItem.BackgroundImage = Nothing
        Me.SoundToolStripMenuItem.Name = "SoundToolStripMenuItem"
        Me.SoundToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.AccessibleDescription = Nothing
        Me.ToolStripMenuItem15.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem15, "ToolStripMenuItem15")
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        '
        'EncodingToolStripMenuItem
        '
        Me.EncodingToolStripMenuItem.AccessibleDescription = Nothing
        Me.EncodingToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.EncodingToolStripMenuItem, "EncodingToolStripMenuItem")
        Me.EncodingToolStripMenuItem.BackgroundImage = Nothing
        Me.EncodingToolStripMenuItem.Name = "EncodingToolStripMenuItem"
        Me.EncodingToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.AccessibleDescription = Nothing
        Me.ToolStripMenuItem16.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem16, "ToolStripMenuItem16")
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        '
        'RichTextHTMLToolStripMenuItem
        '
        Me.RichTextHTMLToolStripMenuItem.AccessibleDescription = Nothing
        Me.RichTextHTMLToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RichTextHTMLToolStripMenuItem, "RichTextHTMLToolStripMenuItem")
        Me.RichTextHTMLToolStripMenuItem.BackgroundImage = Nothing
        Me.RichTextHTMLToolStripMenuItem.Name = "RichTextHTMLToolStripMenuItem"
        Me.RichTextHTMLToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PlainTextToolStripMenuItem
        '
        Me.PlainTextToolStripMenuItem.AccessibleDescription = Nothing
        Me.PlainTextToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PlainTextToolStripMenuItem, "PlainTextToolStripMenuItem")
        Me.PlainTextToolStripMenuItem.BackgroundImage = Nothing
        Me.PlainTextToolStripMenuItem.Name = "PlainTextToolStripMenuItem"
        Me.PlainTextToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.AccessibleDescription = Nothing
        Me.ToolStripMenuItem17.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem17, "ToolStripMenuItem17")
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        '
        'ApplyStationaryToolStripMenuItem
        '
        Me.ApplyStationaryToolStripMenuItem.AccessibleDescription = Nothing
        Me.ApplyStationaryToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ApplyStationaryToolStripMenuItem, "ApplyStationaryToolStripMenuItem")
        Me.ApplyStationaryToolStripMenuItem.BackgroundImage = Nothing
        Me.ApplyStationaryToolStripMenuItem.Name = "ApplyStationaryToolStripMenuItem"
        Me.ApplyStationaryToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SendPictureWithMessageToolStripMenuItem
        '
        Me.SendPictureWithMessageToolStripMenuItem.AccessibleDescription = Nothing
        Me.SendPictureWithMessageToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SendPictureWithMessageToolStripMenuItem, "SendPictureWithMessageToolStripMenuItem")
        Me.SendPictureWithMessageToolStripMenuItem.BackgroundImage = Nothing
        Me.SendPictureWithMessageToolStripMenuItem.Name = "SendPictureWithMessageToolStripMenuItem"
        Me.SendPictureWithMessageToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.AccessibleDescription = Nothing
        Me.ToolsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolsToolStripMenuItem, "ToolsToolStripMenuItem")
        Me.ToolsToolStripMenuItem.BackgroundImage = Nothing
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpellingToolStripMenuItem, Me.ToolStripMenuItem18, Me.RequestReadReceipientsToolStripMenuItem, Me.CheckNamesToolStripMenuItem, Me.SelectRecepientToolStripMenuItem, Me.ToolStripMenuItem19, Me.mnuItemAddressBook, Me.ToolStripMenuItem20, Me.EncryptToolStripMenuItem, Me.DigitallySignToolStripMenuItem, Me.RequestSecureReceiptToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SpellingToolStripMenuItem
        '
        Me.SpellingToolStripMenuItem.AccessibleDescription = Nothing
        Me.SpellingToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SpellingToolStripMenuItem, "SpellingToolStripMenuItem")
        Me.SpellingToolStripMenuItem.BackgroundImage = Nothing
        Me.SpellingToolStripMenuItem.Name = "SpellingToolStripMenuItem"
        Me.SpellingToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.AccessibleDescription = Nothing
        Me.ToolStripMenuItem18.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem18, "ToolStripMenuItem18")
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        '
        'RequestReadReceipientsToolStripMenuItem
        '
        Me.RequestReadReceipientsToolStripMenuItem.AccessibleDescription = Nothing
        Me.RequestReadReceipientsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RequestReadReceipientsToolStripMenuItem, "RequestReadReceipientsToolStripMenuItem")
        Me.RequestReadReceipientsToolStripMenuItem.BackgroundImage = Nothing
        Me.RequestReadReceipientsToolStripMenuItem.Name = "RequestReadReceipientsToolStripMenuItem"
        Me.RequestReadReceipientsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CheckNamesToolStripMenuItem
        '
        Me.CheckNamesToolStripMenuItem.AccessibleDescription = Nothing
        Me.CheckNamesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckNamesToolStripMenuItem, "CheckNamesToolStripMenuItem")
        Me.CheckNamesToolStripMenuItem.BackgroundImage = Nothing
        Me.CheckNamesToolStripMenuItem.Name = "CheckNamesToolStripMenuItem"
        Me.CheckNamesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SelectRecepientToolStripMenuItem
        '
        Me.SelectRecepientToolStripMenuItem.AccessibleDescription = Nothing
        Me.SelectRecepientToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SelectRecepientToolStripMenuItem, "SelectRecepientToolStripMenuItem")
        Me.SelectRecepientToolStripMenuItem.BackgroundImage = Nothing
        Me.SelectRecepientToolStripMenuItem.Name = "SelectRecepientToolStripMenuItem"
        Me.SelectRecepientToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.AccessibleDescription = Nothing
        Me.ToolStripMenuItem19.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem19, "ToolStripMenuItem19")
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        '
        'mnuItemAddressBook
        '
        Me.mnuItemAddressBook.AccessibleDescription = Nothing
        Me.mnuItemAddressBook.AccessibleName = Nothing
        resources.ApplyResources(Me.mnuItemAddressBook, "mnuItemAddressBook")
        Me.mnuItemAddressBook.BackgroundImage = Nothing
        Me.mnuItemAddressBook.Name = "mnuItemAddressBook"
        Me.mnuItemAddressBook.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.AccessibleDescription = Nothing
        Me.ToolStripMenuItem20.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem20, "ToolStripMenuItem20")
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        '
        'EncryptToolStripMenuItem
        '
        Me.EncryptToolStripMenuItem.AccessibleDescription = Nothing
        Me.EncryptToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.EncryptToolStripMenuItem, "EncryptToolStripMenuItem")
        Me.EncryptToolStripMenuItem.BackgroundImage = Nothing
        Me.EncryptToolStripMenuItem.Name = "EncryptToolStripMenuItem"
        Me.EncryptToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DigitallySignToolStripMenuItem
        '
        Me.DigitallySignToolStripMenuItem.AccessibleDescription = Nothing
        Me.DigitallySignToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DigitallySignToolStripMenuItem, "DigitallySignToolStripMenuItem")
        Me.DigitallySignToolStripMenuItem.BackgroundImage = Nothing
        Me.DigitallySignToolStripMenuItem.Name = "DigitallySignToolStripMenuItem"
        Me.DigitallySignToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'RequestSecureReceiptToolStripMenuItem
        '
        Me.RequestSecureReceiptToolStripMenuItem.AccessibleDescription = Nothing
        Me.RequestSecureReceiptToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RequestSecureReceiptToolStripMenuItem, "RequestSecureReceiptToolStripMenuItem")
        Me.RequestSecureReceiptToolStripMenuItem.BackgroundImage = Nothing
        Me.RequestSecureReceiptToolStripMenuItem.Name = "RequestSecureReceiptToolStripMenuItem"
        Me.RequestSecureReceiptToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MessageToolStripMenuItem
        '
        Me.MessageToolStripMenuItem.AccessibleDescription = Nothing
        Me.MessageToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MessageToolStripMenuItem, "MessageToolStripMenuItem")
        Me.MessageToolStripMenuItem.BackgroundImage = Nothing
        Me.MessageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelToolStripMenuItem, Me.NewUsingToolStripMenuItem, Me.ToolStripMenuItem21, Me.SetPriorityToolStripMenuItem})
        Me.MessageToolStripMenuItem.Name = "MessageToolStripMenuItem"
        Me.MessageToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'HelToolStripMenuItem
        '
        Me.HelToolStripMenuItem.AccessibleDescription = Nothing
        Me.HelToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HelToolStripMenuItem, "HelToolStripMenuItem")
        Me.HelToolStripMenuItem.BackgroundImage = Nothing
        Me.HelToolStripMenuItem.Name = "HelToolStripMenuItem"
        Me.HelToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'NewUsingToolStripMenuItem
        '
        Me.NewUsingToolStripMenuItem.AccessibleDescription = Nothing
        Me.NewUsingToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NewUsingToolStripMenuItem, "NewUsingToolStripMenuItem")
        Me.NewUsingToolStripMenuItem.BackgroundImage = Nothing
        Me.NewUsingToolStripMenuItem.Name = "NewUsingToolStripMenuItem"
        Me.NewUsingToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.AccessibleDescription = Nothing
        Me.ToolStripMenuItem21.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem21, "ToolStripMenuItem21")
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        '
        'SetPriorityToolStripMenuItem
        '
        Me.SetPriorityToolStripMenuItem.AccessibleDescription = Nothing
        Me.SetPriorityToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SetPriorityToolStripMenuItem, "SetPriorityToolStripMenuItem")
        Me.SetPriorityToolStripMenuItem.BackgroundImage = Nothing
        Me.SetPriorityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HighToolStripMenuItem, Me.NormalToolStripMenuItem1, Me.LowToolStripMenuItem})
        Me.SetPriorityToolStripMenuItem.Name = "SetPriorityToolStripMenuItem"
        Me.SetPriorityToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'HighToolStripMenuItem
        '
        Me.HighToolStripMenuItem.AccessibleDescription = Nothing
        Me.HighToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HighToolStripMenuItem, "HighToolStripMenuItem")
        Me.HighToolStripMenuItem.BackgroundImage = Nothing
        Me.HighToolStripMenuItem.Name = "HighToolStripMenuItem"
        Me.HighToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'NormalToolStripMenuItem1
        '
        Me.NormalToolStripMenuItem1.AccessibleDescription = Nothing
        Me.NormalToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.NormalToolStripMenuItem1, "NormalToolStripMenuItem1")
        Me.NormalToolStripMenuItem1.BackgroundImage = Nothing
        Me.NormalToolStripMenuItem1.Checked = True
        Me.NormalToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NormalToolStripMenuItem1.Name = "NormalToolStripMenuItem1"
        Me.NormalToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'LowToolStripMenuItem
        '
        Me.LowToolStripMenuItem.AccessibleDescription = Nothing
        Me.LowToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.LowToolStripMenuItem, "LowToolStripMenuItem")
        Me.LowToolStripMenuItem.BackgroundImage = Nothing
        Me.LowToolStripMenuItem.Name = "LowToolStripMenuItem"
        Me.LowToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.AccessibleDescription = Nothing
        Me.HelpToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        Me.HelpToolStripMenuItem.BackgroundImage = Nothing
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsAndIndexToolStripMenuItem, Me.ReadMeToolStripMenuItem, Me.ToolStripMenuItem22, Me.MicrosoftToolStripMenuItem, Me.ToolStripMenuItem23, Me.AboutMicrosoftOutlookExpressToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ContentsAndIndexToolStripMenuItem
        '
        Me.ContentsAndIndexToolStripMenuItem.AccessibleDescription = Nothing
        Me.ContentsAndIndexToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ContentsAndIndexToolStripMenuItem, "ContentsAndIndexToolStripMenuItem")
        Me.ContentsAndIndexToolStripMenuItem.BackgroundImage = Nothing
        Me.ContentsAndIndexToolStripMenuItem.Name = "ContentsAndIndexToolStripMenuItem"
        Me.ContentsAndIndexToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ReadMeToolStripMenuItem
        '
        Me.ReadMeToolStripMenuItem.AccessibleDescription = Nothing
        Me.ReadMeToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ReadMeToolStripMenuItem, "ReadMeToolStripMenuItem")
        Me.ReadMeToolStripMenuItem.BackgroundImage = Nothing
        Me.ReadMeToolStripMenuItem.Name = "ReadMeToolStripMenuItem"
        Me.ReadMeToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.AccessibleDescription = Nothing
        Me.ToolStripMenuItem22.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem22, "ToolStripMenuItem22")
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        '
        'MicrosoftToolStripMenuItem
        '
        Me.MicrosoftToolStripMenuItem.AccessibleDescription = Nothing
        Me.MicrosoftToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MicrosoftToolStripMenuItem, "MicrosoftToolStripMenuItem")
        Me.MicrosoftToolStripMenuItem.BackgroundImage = Nothing
        Me.MicrosoftToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WindowsUpdateToolStripMenuItem, Me.ProdToolStripMenuItem, Me.FrequentyAskedQuestionsToolStripMenuItem, Me.OnlineSupportToolStripMenuItem, Me.ToolStripMenuItem24, Me.SendFeedbackToolStripMenuItem, Me.BestOfTheWebToolStripMenuItem, Me.SearchTheWebToolStripMenuItem, Me.ToolStripMenuItem25, Me.HotmailToolStripMenuItem, Me.MSNHomeToolStripMenuItem})
        Me.MicrosoftToolStripMenuItem.Name = "MicrosoftToolStripMenuItem"
        Me.MicrosoftToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'WindowsUpdateToolStripMenuItem
        '
        Me.WindowsUpdateToolStripMenuItem.AccessibleDescription = Nothing
        Me.WindowsUpdateToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.WindowsUpdateToolStripMenuItem, "WindowsUpdateToolStripMenuItem")
        Me.WindowsUpdateToolStripMenuItem.BackgroundImage = Nothing
        Me.WindowsUpdateToolStripMenuItem.Name = "WindowsUpdateToolStripMenuItem"
        Me.WindowsUpdateToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ProdToolStripMenuItem
        '
        Me.ProdToolStripMenuItem.AccessibleDescription = Nothing
        Me.ProdToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ProdToolStripMenuItem, "ProdToolStripMenuItem")
        Me.ProdToolStripMenuItem.BackgroundImage = Nothing
        Me.ProdToolStripMenuItem.Name = "ProdToolStripMenuItem"
        Me.ProdToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FrequentyAskedQuestionsToolStripMenuItem
        '
        Me.FrequentyAskedQuestionsToolStripMenuItem.AccessibleDescription = Nothing
        Me.FrequentyAskedQuestionsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FrequentyAskedQuestionsToolStripMenuItem, "FrequentyAskedQuestionsToolStripMenuItem")
        Me.FrequentyAskedQuestionsToolStripMenuItem.BackgroundImage = Nothing
        Me.FrequentyAskedQuestionsToolStripMenuItem.Name = "FrequentyAskedQuestionsToolStripMenuItem"
        Me.FrequentyAskedQuestionsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'OnlineSupportToolStripMenuItem
        '
        Me.OnlineSupportToolStripMenuItem.AccessibleDescription = Nothing
        Me.OnlineSupportToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OnlineSupportToolStripMenuItem, "OnlineSupportToolStripMenuItem")
        Me.OnlineSupportToolStripMenuItem.BackgroundImage = Nothing
        Me.OnlineSupportToolStripMenuItem.Name = "OnlineSupportToolStripMenuItem"
        Me.OnlineSupportToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.AccessibleDescription = Nothing
        Me.ToolStripMenuItem24.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem24, "ToolStripMenuItem24")
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        '
        'SendFeedbackToolStripMenuItem
        '
        Me.SendFeedbackToolStripMenuItem.AccessibleDescription = Nothing
        Me.SendFeedbackToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SendFeedbackToolStripMenuItem, "SendFeedbackToolStripMenuItem")
        Me.SendFeedbackToolStripMenuItem.BackgroundImage = Nothing
        Me.SendFeedbackToolStripMenuItem.Name = "SendFeedbackToolStripMenuItem"
        Me.SendFeedbackToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'BestOfTheWebToolStripMenuItem
        '
        Me.BestOfTheWebToolStripMenuItem.AccessibleDescription = Nothing
        Me.BestOfTheWebToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BestOfTheWebToolStripMenuItem, "BestOfTheWebToolStripMenuItem")
        Me.BestOfTheWebToolStripMenuItem.BackgroundImage = Nothing
        Me.BestOfTheWebToolStripMenuItem.Name = "BestOfTheWebToolStripMenuItem"
        Me.BestOfTheWebToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SearchTheWebToolStripMenuItem
        '
        Me.SearchTheWebToolStripMenuItem.AccessibleDescription = Nothing
        Me.SearchTheWebToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SearchTheWebToolStripMenuItem, "SearchTheWebToolStripMenuItem")
        Me.SearchTheWebToolStripMenuItem.BackgroundImage = Nothing
        Me.SearchTheWebToolStripMenuItem.Name = "SearchTheWebToolStripMenuItem"
        Me.SearchTheWebToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.AccessibleDescription = Nothing
        Me.ToolStripMenuItem25.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem25, "ToolStripMenuItem25")
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        '
        'HotmailToolStripMenuItem
        '
        Me.HotmailToolStripMenuItem.AccessibleDescription = Nothing
        Me.HotmailToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HotmailToolStripMenuItem, "HotmailToolStripMenuItem")
        Me.HotmailToolStripMenuItem.BackgroundImage = Nothing
        Me.HotmailToolStripMenuItem.Name = "HotmailToolStripMenuItem"
        Me.HotmailToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MSNHomeToolStripMenuItem
        '
        Me.MSNHomeToolStripMenuItem.AccessibleDescription = Nothing
        Me.MSNHomeToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MSNHomeToolStripMenuItem, "MSNHomeToolStripMenuItem")
        Me.MSNHomeToolStripMenuItem.BackgroundImage = Nothing
        Me.MSNHomeToolStripMenuItem.Name = "MSNHomeToolStripMenuItem"
        Me.MSNHomeToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.AccessibleDescription = Nothing
        Me.ToolStripMenuItem23.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem23, "ToolStripMenuItem23")
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        '
        'AboutMicrosoftOutlookExpressToolStripMenuItem
        '
        Me.AboutMicrosoftOutlookExpressToolStripMenuItem.AccessibleDescription = Nothing
        Me.AboutMicrosoftOutlookExpressToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AboutMicrosoftOutlookExpressToolStripMenuItem, "AboutMicrosoftOutlookExpressToolStripMenuItem")
        Me.AboutMicrosoftOutlookExpressToolStripMenuItem.BackgroundImage = Nothing
        Me.AboutMicrosoftOutlookExpressToolStripMenuItem.Name = "AboutMicrosoftOutlookExpressToolStripMenuItem"
        Me.AboutMicrosoftOutlookExpressToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CreateMessageToolbar
        '
        Me.CreateMessageToolbar.AccessibleDescription = Nothing
        Me.CreateMessageToolbar.AccessibleName = Nothing
        resources.ApplyResources(Me.CreateMessageToolbar, "CreateMessageToolbar")
        Me.CreateMessageToolbar.BackgroundImage = Nothing
        Me.CreateMessageToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSend, Me.ToolStripSeparator1, Me.btnCut, Me.btnCopy, Me.btnPaste, Me.btnUndo, Me.ToolStripSeparator2, Me.btnCheck, Me.btnSpelling, Me.ToolStripSeparator3, Me.btnAttach, Me.btnPriority, Me.ToolStripSeparator4, Me.btnSign, Me.btnEncrypt, Me.btnOffline})
        Me.CreateMessageToolbar.Name = "CreateMessageToolbar"
        '
        'btnSend
        '
        Me.btnSend.AccessibleDescription = Nothing
        Me.btnSend.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSend, "btnSend")
        Me.btnSend.BackgroundImage = Nothing
        Me.btnSend.Image = My.Resources.Resources.send
        Me.btnSend.Name = "btnSend"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'btnCut
        '
        Me.btnCut.AccessibleDescription = Nothing
        Me.btnCut.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCut, "btnCut")
        Me.btnCut.BackgroundImage = Nothing
        Me.btnCut.Image = My.Resources.Resources.CreateMessageCut
        Me.btnCut.Name = "btnCut"
        '
        'btnCopy
        '
        Me.btnCopy.AccessibleDescription = Nothing
        Me.btnCopy.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCopy, "btnCopy")
        Me.btnCopy.BackgroundImage = Nothing
        Me.btnCopy.Image = My.Resources.Resources.CreateMessageCopy
        Me.btnCopy.Name = "btnCopy"
        '
        'btnPaste
        '
        Me.btnPaste.AccessibleDescription = Nothing
        Me.btnPaste.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPaste, "btnPaste")
        Me.btnPaste.BackgroundImage = Nothing
        Me.btnPaste.Image = My.Resources.Resources.CreateMessagePaste
        Me.btnPaste.Name = "btnPaste"
        '
        'btnUndo
        '
        Me.btnUndo.AccessibleDescription = Nothing
        Me.btnUndo.AccessibleName = Nothing
        resources.ApplyResources(Me.btnUndo, "btnUndo")
        Me.btnUndo.BackgroundImage = Nothing
        Me.btnUndo.Image = My.Resources.Resources.CreateMessageUndo
        Me.btnUndo.Name = "btnUndo"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'btnCheck
        '
        Me.btnCheck.AccessibleDescription = Nothing
        Me.btnCheck.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCheck, "btnCheck")
        Me.btnCheck.BackgroundImage = Nothing
        Me.btnCheck.Image = My.Resources.Resources.CreateMessageCheck
        Me.btnCheck.Name = "btnCheck"
        '
        'btnSpelling
        '
        Me.btnSpelling.AccessibleDescription = Nothing
        Me.btnSpelling.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSpelling, "btnSpelling")
        Me.btnSpelling.BackgroundImage = Nothing
        Me.btnSpelling.Image = My.Resources.Resources.CreateMessageSpelling
        Me.btnSpelling.Name = "btnSpelling"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'btnAttach
        '
        Me.btnAttach.AccessibleDescription = Nothing
        Me.btnAttach.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAttach, "btnAttach")
        Me.btnAttach.BackgroundImage = Nothing
        Me.btnAttach.Image = My.Resources.Resources.CreateMessageAttach
        Me.btnAttach.Name = "btnAttach"
        '
        'btnPriority
        '
        Me.btnPriority.AccessibleDescription = Nothing
        Me.btnPriority.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPriority, "btnPriority")
        Me.btnPriority.BackgroundImage = Nothing
        Me.btnPriority.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HighPriortyToolStripMenuItem, Me.NormalPriortyToolStripMenuItem, Me.LowPriortyToolStripMenuItem})
        Me.btnPriority.Image = My.Resources.Resources.CreateMessagePriority
        Me.btnPriority.Name = "btnPriority"
        '
        'HighPriortyToolStripMenuItem
        '
        Me.HighPriortyToolStripMenuItem.AccessibleDescription = Nothing
        Me.HighPriortyToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HighPriortyToolStripMenuItem, "HighPriortyToolStripMenuItem")
        Me.HighPriortyToolStripMenuItem.BackgroundImage = Nothing
        Me.HighPriortyToolStripMenuItem.Name = "HighPriortyToolStripMenuItem"
        Me.HighPriortyToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'NormalPriortyToolStripMenuItem
        '
        Me.NormalPriortyToolStripMenuItem.AccessibleDescription = Nothing
        Me.NormalPriortyToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NormalPriortyToolStripMenuItem, "NormalPriortyToolStripMenuItem")
        Me.NormalPriortyToolStripMenuItem.BackgroundImage = Nothing
        Me.NormalPriortyToolStripMenuItem.Checked = True
        Me.NormalPriortyToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NormalPriortyToolStripMenuItem.Name = "NormalPriortyToolStripMenuItem"
        Me.NormalPriortyToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'LowPriortyToolStripMenuItem
        '
        Me.LowPriortyToolStripMenuItem.AccessibleDescription = Nothing
        Me.LowPriortyToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.LowPriortyToolStripMenuItem, "LowPriortyToolStripMenuItem")
        Me.LowPriortyToolStripMenuItem.BackgroundImage = Nothing
        Me.LowPriortyToolStripMenuItem.Name = "LowPriortyToolStripMenuItem"
        Me.LowPriortyToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'btnSign
        '
        Me.btnSign.AccessibleDescription = Nothing
        Me.btnSign.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSign, "btnSign")
        Me.btnSign.BackgroundImage = Nothing
        Me.btnSign.Image = My.Resources.Resources.CreateMessageSign
        Me.btnSign.Name = "btnSign"
        '
        'btnEncrypt
        '
        Me.btnEncrypt.AccessibleDescription = Nothing
        Me.btnEncrypt.AccessibleName = Nothing
        resources.ApplyResources(Me.btnEncrypt, "btnEncrypt")
        Me.btnEncrypt.BackgroundImage = Nothing
        Me.btnEncrypt.Image = My.Resources.Resources.CreateMessageEncrypt
        Me.btnEncrypt.Name = "btnEncrypt"
        '
        'btnOffline
        '
        Me.btnOffline.AccessibleDescription = Nothing
        Me.btnOffline.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOffline, "btnOffline")
        Me.btnOffline.BackgroundImage = Nothing
        Me.btnOffline.Image = My.Resources.Resources.CreateMessageOffline
        Me.btnOffline.Name = "btnOffline"
        '
        'grpFields
        '
        Me.grpFields.AccessibleDescription = Nothing
        Me.grpFields.AccessibleName = Nothing
        resources.ApplyResources(Me.grpFields, "grpFields")
        Me.grpFields.BackgroundImage = Nothing
        Me.grpFields.Controls.Add(Me.txtCc)
        Me.grpFields.Controls.Add(Me.txtTo)
        Me.grpFields.Controls.Add(Me.lblAttachments)
        Me.grpFields.Controls.Add(Me.lblSubject)
        Me.grpFields.Controls.Add(Me.txtSubject)
        Me.grpFields.Controls.Add(Me.lstViewAttach)
        Me.grpFields.Controls.Add(Me.btnTo)
        Me.grpFields.Controls.Add(Me.btnCc)
        Me.grpFields.Font = Nothing
        Me.grpFields.Name = "grpFields"
        Me.grpFields.TabStop = False
        '
        'txtCc
        '
        Me.txtCc.AccessibleDescription = Nothing
        Me.txtCc.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCc, "txtCc")
        Me.txtCc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtCc.BackgroundImage = Nothing
        Me.txtCc.Font = Nothing
        Me.txtCc.Name = "txtCc"
        '
        'txtTo
        '
        Me.txtTo.AccessibleDescription = Nothing
        Me.txtTo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtTo, "txtTo")
        Me.txtTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtTo.BackgroundImage = Nothing
        Me.txtTo.Font = Nothing
        Me.txtTo.Name = "txtTo"
        '
        'lblAttachments
        '
        Me.lblAttachments.AccessibleDescription = Nothing
        Me.lblAttachments.AccessibleName = Nothing
        resources.ApplyResources(Me.lblAttachments, "lblAttachments")
        Me.lblAttachments.Font = Nothing
        Me.lblAttachments.Name = "lblAttachments"
        '
        'lblSubject
        '
        Me.lblSubject.AccessibleDescription = Nothing
        Me.lblSubject.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSubject, "lblSubject")
        Me.lblSubject.Font = Nothing
        Me.lblSubject.Name = "lblSubject"
        '
        'txtSubject
        '
        Me.txtSubject.AccessibleDescription = Nothing
        Me.txtSubject.AccessibleName = Nothing
        resources.ApplyResources(Me.txtSubject, "txtSubject")
        Me.txtSubject.BackgroundImage = Nothing
        Me.txtSubject.Font = Nothing
        Me.txtSubject.Name = "txtSubject"
        '
        'lstViewAttach
        '
        Me.lstViewAttach.AccessibleDescription = Nothing
        Me.lstViewAttach.AccessibleName = Nothing
        resources.ApplyResources(Me.lstViewAttach, "lstViewAttach")
        Me.lstViewAttach.BackgroundImage = Nothing
        Me.lstViewAttach.Font = Nothing
        Me.lstViewAttach.LargeImageList = Me.imgListIcons
        Me.lstViewAttach.Name = "lstViewAttach"
        Me.lstViewAttach.SmallImageList = Me.imgListIcons
        Me.lstViewAttach.UseCompatibleStateImageBehavior = False
        Me.lstViewAttach.View = System.Windows.Forms.View.List
        '
        'imgListIcons
        '
        Me.imgListIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        resources.ApplyResources(Me.imgListIcons, "imgListIcons")
        Me.imgListIcons.TransparentColor = System.Drawing.Color.Transparent
        '
        'btnTo
        '
        Me.btnTo.AccessibleDescription = Nothing
        Me.btnTo.AccessibleName = Nothing
        resources.ApplyResources(Me.btnTo, "btnTo")
        Me.btnTo.BackgroundImage = Nothing
        Me.btnTo.FlatAppearance.BorderSize = 0
        Me.btnTo.Font = Nothing
        Me.btnTo.Image = My.Resources.Resources.CreateMessageTo
        Me.btnTo.Name = "btnTo"
        Me.btnTo.UseVisualStyleBackColor = True
        '
        'btnCc
        '
        Me.btnCc.AccessibleDescription = Nothing
        Me.btnCc.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCc, "btnCc")
        Me.btnCc.BackgroundImage = Nothing
        Me.btnCc.FlatAppearance.BorderSize = 0
        Me.btnCc.Font = Nothing
        Me.btnCc.Image = My.Resources.Resources.CreateMessageCc
        Me.btnCc.Name = "btnCc"
        Me.btnCc.UseVisualStyleBackColor = True
        '
        'FormatToolbar
        '
        Me.FormatToolbar.AccessibleDescription = Nothing
        Me.FormatToolbar.AccessibleName = Nothing
        resources.ApplyResources(Me.FormatToolbar, "FormatToolbar")
        Me.FormatToolbar.BackgroundImage = Nothing
        Me.FormatToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmbFont, Me.cmbFontSize, Me.btnParagraphStyle, Me.ToolStripSeparator5, Me.btnBold, Me.btnItalic, Me.btnUnderLine, Me.btnFontColor, Me.ToolStripSeparator6, Me.btnFormattingNumbers, Me.btnFormattingBullets, Me.btnDecreaseIdentatation, Me.btnIncreaseIdentatation, Me.ToolStripSeparator7, Me.btnAlignLeft, Me.btnAlignCenter, Me.btnAlignRight, Me.btnAlignJustify, Me.ToolStripSeparator8, Me.btnLTRparagraph, Me.btnRTLparagraph, Me.ToolStripSeparator9, Me.btnInsertHorizantalLine, Me.btnCreateHyperlink, Me.btnInsertPicture})
        Me.FormatToolbar.Name = "FormatToolbar"
        '
        'cmbFont
        '
        Me.cmbFont.AccessibleDescription = Nothing
        Me.cmbFont.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbFont, "cmbFont")
        Me.cmbFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFont.Name = "cmbFont"
        '
        'cmbFontSize
        '
        Me.cmbFontSize.AccessibleDescription = Nothing
        Me.cmbFontSize.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbFontSize, "cmbFontSize")
        Me.cmbFontSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFontSize.Items.AddRange(New Object() {resources.GetString("cmbFontSize.Items"), resources.GetString("cmbFontSize.Items1"), resources.GetString("cmbFontSize.Items2"), resources.GetString("cmbFontSize.Items3"), resources.GetString("cmbFontSize.Items4"), resources.GetString("cmbFontSize.Items5"), resources.GetString("cmbFontSize.Items6"), resources.GetString("cmbFontSize.Items7"), resources.GetString("cmbFontSize.Items8")})
        Me.cmbFontSize.Name = "cmbFontSize"
        '
        'btnParagraphStyle
        '
        Me.btnParagraphStyle.AccessibleDescription = Nothing
        Me.btnParagraphStyle.AccessibleName = Nothing
        resources.ApplyResources(Me.btnParagraphStyle, "btnParagraphStyle")
        Me.btnParagraphStyle.BackgroundImage = Nothing
        Me.btnParagraphStyle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnParagraphStyle.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.conMenuItemNormal, Me.conMenuItemFormatted, Me.conMenuItemAddress, Me.conMenuItemHeading1, Me.conMenuItemHeading2, Me.conMenuItemHeading3, Me.conMenuItemHeading4, Me.conMenuItemHeading5, Me.conMenuItemHeading6, Me.conMenuItemNumberdList, Me.conMenuItemBuletedList, Me.conMenuItemDirectoryList, Me.conMenuItemMenuList, Me.conMenuItemDefinitionTerm, Me.conMenuItemDefinition, Me.conMenuItemParagraph})
        Me.btnParagraphStyle.Image = My.Resources.Resources.CreateMessageStyle
        Me.btnParagraphStyle.Name = "btnParagraphStyle"
        '
        'conMenuItemNormal
        '
        Me.conMenuItemNormal.AccessibleDescription = Nothing
        Me.conMenuItemNormal.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemNormal, "conMenuItemNormal")
        Me.conMenuItemNormal.BackgroundImage = Nothing
        Me.conMenuItemNormal.Name = "conMenuItemNormal"
        Me.conMenuItemNormal.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemFormatted
        '
        Me.conMenuItemFormatted.AccessibleDescription = Nothing
        Me.conMenuItemFormatted.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemFormatted, "conMenuItemFormatted")
        Me.conMenuItemFormatted.BackgroundImage = Nothing
        Me.conMenuItemFormatted.Name = "conMenuItemFormatted"
        Me.conMenuItemFormatted.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemAddress
        '
        Me.conMenuItemAddress.AccessibleDescription = Nothing
        Me.conMenuItemAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemAddress, "conMenuItemAddress")
        Me.conMenuItemAddress.BackgroundImage = Nothing
        Me.conMenuItemAddress.Name = "conMenuItemAddress"
        Me.conMenuItemAddress.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemHeading1
        '
        Me.conMenuItemHeading1.AccessibleDescription = Nothing
        Me.conMenuItemHeading1.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemHeading1, "conMenuItemHeading1")
        Me.conMenuItemHeading1.BackgroundImage = Nothing
        Me.conMenuItemHeading1.Name = "conMenuItemHeading1"
        Me.conMenuItemHeading1.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemHeading2
        '
        Me.conMenuItemHeading2.AccessibleDescription = Nothing
        Me.conMenuItemHeading2.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemHeading2, "conMenuItemHeading2")
        Me.conMenuItemHeading2.BackgroundImage = Nothing
        Me.conMenuItemHeading2.Name = "conMenuItemHeading2"
        Me.conMenuItemHeading2.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemHeading3
        '
        Me.conMenuItemHeading3.AccessibleDescription = Nothing
        Me.conMenuItemHeading3.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemHeading3, "conMenuItemHeading3")
        Me.conMenuItemHeading3.BackgroundImage = Nothing
        Me.conMenuItemHeading3.Name = "conMenuItemHeading3"
        Me.conMenuItemHeading3.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemHeading4
        '
        Me.conMenuItemHeading4.AccessibleDescription = Nothing
        Me.conMenuItemHeading4.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemHeading4, "conMenuItemHeading4")
        Me.conMenuItemHeading4.BackgroundImage = Nothing
        Me.conMenuItemHeading4.Name = "conMenuItemHeading4"
        Me.conMenuItemHeading4.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemHeading5
        '
        Me.conMenuItemHeading5.AccessibleDescription = Nothing
        Me.conMenuItemHeading5.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemHeading5, "conMenuItemHeading5")
        Me.conMenuItemHeading5.BackgroundImage = Nothing
        Me.conMenuItemHeading5.Name = "conMenuItemHeading5"
        Me.conMenuItemHeading5.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemHeading6
        '
        Me.conMenuItemHeading6.AccessibleDescription = Nothing
        Me.conMenuItemHeading6.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemHeading6, "conMenuItemHeading6")
        Me.conMenuItemHeading6.BackgroundImage = Nothing
        Me.conMenuItemHeading6.Name = "conMenuItemHeading6"
        Me.conMenuItemHeading6.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemNumberdList
        '
        Me.conMenuItemNumberdList.AccessibleDescription = Nothing
        Me.conMenuItemNumberdList.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemNumberdList, "conMenuItemNumberdList")
        Me.conMenuItemNumberdList.BackgroundImage = Nothing
        Me.conMenuItemNumberdList.Name = "conMenuItemNumberdList"
        Me.conMenuItemNumberdList.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemBuletedList
        '
        Me.conMenuItemBuletedList.AccessibleDescription = Nothing
        Me.conMenuItemBuletedList.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemBuletedList, "conMenuItemBuletedList")
        Me.conMenuItemBuletedList.BackgroundImage = Nothing
        Me.conMenuItemBuletedList.Name = "conMenuItemBuletedList"
        Me.conMenuItemBuletedList.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemDirectoryList
        '
        Me.conMenuItemDirectoryList.AccessibleDescription = Nothing
        Me.conMenuItemDirectoryList.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemDirectoryList, "conMenuItemDirectoryList")
        Me.conMenuItemDirectoryList.BackgroundImage = Nothing
        Me.conMenuItemDirectoryList.Name = "conMenuItemDirectoryList"
        Me.conMenuItemDirectoryList.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemMenuList
        '
        Me.conMenuItemMenuList.AccessibleDescription = Nothing
        Me.conMenuItemMenuList.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemMenuList, "conMenuItemMenuList")
        Me.conMenuItemMenuList.BackgroundImage = Nothing
        Me.conMenuItemMenuList.Name = "conMenuItemMenuList"
        Me.conMenuItemMenuList.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemDefinitionTerm
        '
        Me.conMenuItemDefinitionTerm.AccessibleDescription = Nothing
        Me.conMenuItemDefinitionTerm.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemDefinitionTerm, "conMenuItemDefinitionTerm")
        Me.conMenuItemDefinitionTerm.BackgroundImage = Nothing
        Me.conMenuItemDefinitionTerm.Name = "conMenuItemDefinitionTerm"
        Me.conMenuItemDefinitionTerm.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemDefinition
        '
        Me.conMenuItemDefinition.AccessibleDescription = Nothing
        Me.conMenuItemDefinition.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemDefinition, "conMenuItemDefinition")
        Me.conMenuItemDefinition.BackgroundImage = Nothing
        Me.conMenuItemDefinition.Name = "conMenuItemDefinition"
        Me.conMenuItemDefinition.ShortcutKeyDisplayString = Nothing
        '
        'conMenuItemParagraph
        '
        Me.conMenuItemParagraph.AccessibleDescription = Nothing
        Me.conMenuItemParagraph.AccessibleName = Nothing
        resources.ApplyResources(Me.conMenuItemParagraph, "conMenuItemParagraph")
        Me.conMenuItemParagraph.BackgroundImage = Nothing
        Me.conMenuItemParagraph.Name = "conMenuItemParagraph"
        Me.conMenuItemParagraph.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AccessibleDescription = Nothing
        Me.ToolStripSeparator5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'btnBold
        '
        Me.btnBold.AccessibleDescription = Nothing
        Me.btnBold.AccessibleName = Nothing
        resources.ApplyResources(Me.btnBold, "btnBold")
        Me.btnBold.BackgroundImage = Nothing
        Me.btnBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnBold.Image = My.Resources.Resources.CreateMessageBold
        Me.btnBold.Name = "btnBold"
        '
        'btnItalic
        '
        Me.btnItalic.AccessibleDescription = Nothing
        Me.btnItalic.AccessibleName = Nothing
        resources.ApplyResources(Me.btnItalic, "btnItalic")
        Me.btnItalic.BackgroundImage = Nothing
        Me.btnItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnItalic.Image = My.Resources.Resources.CreateMessageItalic
        Me.btnItalic.Name = "btnItalic"
        '
        'btnUnderLine
        '
        Me.btnUnderLine.AccessibleDescription = Nothing
        Me.btnUnderLine.AccessibleName = Nothing
        resources.ApplyResources(Me.btnUnderLine, "btnUnderLine")
        Me.btnUnderLine.BackgroundImage = Nothing
        Me.btnUnderLine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnUnderLine.Image = My.Resources.Resources.CreateMessageUnderline
        Me.btnUnderLine.Name = "btnUnderLine"
        '
        'btnFontColor
        '
        Me.btnFontColor.AccessibleDescription = Nothing
        Me.btnFontColor.AccessibleName = Nothing
        resources.ApplyResources(Me.btnFontColor, "btnFontColor")
        Me.btnFontColor.BackgroundImage = Nothing
        Me.btnFontColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFontColor.Image = My.Resources.Resources.CreateMessageFontColor
        Me.btnFontColor.Name = "btnFontColor"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.AccessibleDescription = Nothing
        Me.ToolStripSeparator6.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'btnFormattingNumbers
        '
        Me.btnFormattingNumbers.AccessibleDescription = Nothing
        Me.btnFormattingNumbers.AccessibleName = Nothing
        resources.ApplyResources(Me.btnFormattingNumbers, "btnFormattingNumbers")
        Me.btnFormattingNumbers.BackgroundImage = Nothing
        Me.btnFormattingNumbers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFormattingNumbers.Image = My.Resources.Resources.CreateMessageNumbers
        Me.btnFormattingNumbers.Name = "btnFormattingNumbers"
        '
        'btnFormattingBullets
        '
        Me.btnFormattingBullets.AccessibleDescription = Nothing
        Me.btnFormattingBullets.AccessibleName = Nothing
        resources.ApplyResources(Me.btnFormattingBullets, "btnFormattingBullets")
        Me.btnFormattingBullets.BackgroundImage = Nothing
        Me.btnFormattingBullets.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFormattingBullets.Image = My.Resources.Resources.CreateMessageBullets
        Me.btnFormattingBullets.Name = "btnFormattingBullets"
        '
        'btnDecreaseIdentatation
        '
        Me.btnDecreaseIdentatation.AccessibleDescription = Nothing
        Me.btnDecreaseIdentatation.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDecreaseIdentatation, "btnDecreaseIdentatation")
        Me.btnDecreaseIdentatation.BackgroundImage = Nothing
        Me.btnDecreaseIdentatation.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDecreaseIdentatation.Image = My.Resources.Resources.CreateMessageDecrease
        Me.btnDecreaseIdentatation.Name = "btnDecreaseIdentatation"
        '
        'btnIncreaseIdentatation
        '
        Me.btnIncreaseIdentatation.AccessibleDescription = Nothing
        Me.btnIncreaseIdentatation.AccessibleName = Nothing
        resources.ApplyResources(Me.btnIncreaseIdentatation, "btnIncreaseIdentatation")
        Me.btnIncreaseIdentatation.BackgroundImage = Nothing
        Me.btnIncreaseIdentatation.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIncreaseIdentatation.Image = My.Resources.Resources.CreateMessageIncrease
        Me.btnIncreaseIdentatation.Name = "btnIncreaseIdentatation"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.AccessibleDescription = Nothing
        Me.ToolStripSeparator7.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'btnAlignLeft
        '
        Me.btnAlignLeft.AccessibleDescription = Nothing
        Me.btnAlignLeft.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAlignLeft, "btnAlignLeft")
        Me.btnAlignLeft.BackgroundImage = Nothing
        Me.btnAlignLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAlignLeft.Image = My.Resources.Resources.CreateMessageAlginLeft
        Me.btnAlignLeft.Name = "btnAlignLeft"
        '
        'btnAlignCenter
        '
        Me.btnAlignCenter.AccessibleDescription = Nothing
        Me.btnAlignCenter.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAlignCenter, "btnAlignCenter")
        Me.btnAlignCenter.BackgroundImage = Nothing
        Me.btnAlignCenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAlignCenter.Image = My.Resources.Resources.CreateMessageAlginCenter
        Me.btnAlignCenter.Name = "btnAlignCenter"
        '
        'btnAlignRight
        '
        Me.btnAlignRight.AccessibleDescription = Nothing
        Me.btnAlignRight.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAlignRight, "btnAlignRight")
        Me.btnAlignRight.BackgroundImage = Nothing
        Me.btnAlignRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAlignRight.Image = My.Resources.Resources.CreateMessageAlginToRghit
        Me.btnAlignRight.Name = "btnAlignRight"
        '
        'btnAlignJustify
        '
        Me.btnAlignJustify.AccessibleDescription = Nothing
        Me.btnAlignJustify.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAlignJustify, "btnAlignJustify")
        Me.btnAlignJustify.BackgroundImage = Nothing
        Me.btnAlignJustify.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAlignJustify.Image = My.Resources.Resources.CreateMessageJustify
        Me.btnAlignJustify.Name = "btnAlignJustify"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.AccessibleDescription = Nothing
        Me.ToolStripSeparator8.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'btnLTRparagraph
        '
        Me.btnLTRparagraph.AccessibleDescription = Nothing
        Me.btnLTRparagraph.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLTRparagraph, "btnLTRparagraph")
        Me.btnLTRparagraph.BackgroundImage = Nothing
        Me.btnLTRparagraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLTRparagraph.Image = My.Resources.Resources.CreateMessageLTR
        Me.btnLTRparagraph.Name = "btnLTRparagraph"
        '
        'btnRTLparagraph
        '
        Me.btnRTLparagraph.AccessibleDescription = Nothing
        Me.btnRTLparagraph.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRTLparagraph, "btnRTLparagraph")
        Me.btnRTLparagraph.BackgroundImage = Nothing
        Me.btnRTLparagraph.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRTLparagraph.Image = My.Resources.Resources.CreateMessageRTL
        Me.btnRTLparagraph.Name = "btnRTLparagraph"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.AccessibleDescription = Nothing
        Me.ToolStripSeparator9.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'btnInsertHorizantalLine
        '
        Me.btnInsertHorizantalLine.AccessibleDescription = Nothing
        Me.btnInsertHorizantalLine.AccessibleName = Nothing
        resources.ApplyResources(Me.btnInsertHorizantalLine, "btnInsertHorizantalLine")
        Me.btnInsertHorizantalLine.BackgroundImage = Nothing
        Me.btnInsertHorizantalLine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnInsertHorizantalLine.Image = My.Resources.Resources.CreateMessageLine
        Me.btnInsertHorizantalLine.Name = "btnInsertHorizantalLine"
        '
        'btnCreateHyperlink
        '
        Me.btnCreateHyperlink.AccessibleDescription = Nothing
        Me.btnCreateHyperlink.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCreateHyperlink, "btnCreateHyperlink")
        Me.btnCreateHyperlink.BackgroundImage = Nothing
        Me.btnCreateHyperlink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCreateHyperlink.Image = My.Resources.Resources.CreateMessageHyperlink
        Me.btnCreateHyperlink.Name = "btnCreateHyperlink"
        '
        'btnInsertPicture
        '
        Me.btnInsertPicture.AccessibleDescription = Nothing
        Me.btnInsertPicture.AccessibleName = Nothing
        resources.ApplyResources(Me.btnInsertPicture, "btnInsertPicture")
        Me.btnInsertPicture.BackgroundImage = Nothing
        Me.btnInsertPicture.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnInsertPicture.Image = My.Resources.Resources.CreateMessageInsertPicture
        Me.btnInsertPicture.Name = "btnInsertPicture"
        '
        'rtbMessageBody
        '
        Me.rtbMessageBody.AccessibleDescription = Nothing
        Me.rtbMessageBody.AccessibleName = Nothing
        resources.ApplyResources(Me.rtbMessageBody, "rtbMessageBody")
        Me.rtbMessageBody.BackgroundImage = Nothing
        Me.rtbMessageBody.ContextMenuStrip = Me.conMnuMessageBody
        Me.rtbMessageBody.HideSelection = False
        Me.rtbMessageBody.Name = "rtbMessageBody"
        '
        'conMnuMessageBody
        '
        Me.conMnuMessageBody.AccessibleDescription = Nothing
        Me.conMnuMessageBody.AccessibleName = Nothing
        resources.ApplyResources(Me.conMnuMessageBody, "conMnuMessageBody")
        Me.conMnuMessageBody.BackgroundImage = Nothing
        Me.conMnuMessageBody.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemCut, Me.cmnuItemCopy, Me.cmnuItemPaste, Me.ToolStripMenuItem26, Me.cmnuItemSelectAll, Me.ToolStripMenuItem27, Me.cmnuItemFont, Me.cmnuItemParagraph, Me.ToolStripMenuItem28, Me.cmnuItemIncreaseI, Me.cmnuItemDecrease, Me.ToolStripMenuItem29, Me.PropertiescmnuItem})
        Me.conMnuMessageBody.Name = "conMnuMessageBody"
        '
        'cmnuItemCut
        '
        Me.cmnuItemCut.AccessibleDescription = Nothing
        Me.cmnuItemCut.AccessibleName = Nothing
        resources.ApplyResources(Me.cmnuItemCut, "cmnuItemCut")
        Me.cmnuItemCut.BackgroundImage = Nothing
        Me.cmnuItemCut.Name = "cmnuItemCut"
        Me.cmnuItemCut.ShortcutKeyDisplayString = Nothing
        '
        'cmnuItemCopy
        '
        Me.cmnuItemCopy.AccessibleDescription = Nothing
        Me.cmnuItemCopy.AccessibleName = Nothing
        resources.ApplyResources(Me.cmnuItemCopy, "cmnuItemCopy")
        Me.cmnuItemCopy.BackgroundImage = Nothing
        Me.cmnuItemCopy.Name = "cmnuItemCopy"
        Me.cmnuItemCopy.ShortcutKeyDisplayString = Nothing
        '
        'cmnuItemPaste
        '
        Me.cmnuItemPaste.AccessibleDescription = Nothing
        Me.cmnuItemPaste.AccessibleName = Nothing
        resources.ApplyResources(Me.cmnuItemPaste, "cmnuItemPaste")
        Me.cmnuItemPaste.BackgroundImage = Nothing
        Me.cmnuItemPaste.Name = "cmnuItemPaste"
        Me.cmnuItemPaste.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.AccessibleDescription = Nothing
        Me.ToolStripMenuItem26.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem26, "ToolStripMenuItem26")
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        '
        'cmnuItemSelectAll
        '
        Me.cmnuItemSelectAll.AccessibleDescription = Nothing
        Me.cmnuItemSelectAll.AccessibleName = Nothing
        resources.ApplyResources(Me.cmnuItemSelectAll, "cmnuItemSelectAll")
        Me.cmnuItemSelectAll.BackgroundImage = Nothing
        Me.cmnuItemSelectAll.Name = "cmnuItemSelectAll"
        Me.cmnuItemSelectAll.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.AccessibleDescription = Nothing
        Me.ToolStripMenuItem27.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem27, "ToolStripMenuItem27")
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        '
        'cmnuItemFont
        '
        Me.cmnuItemFont.AccessibleDescription = Nothing
        Me.cmnuItemFont.AccessibleName = Nothing
        resources.ApplyResources(Me.cmnuItemFont, "cmnuItemFont")
        Me.cmnuItemFont.BackgroundImage = Nothing
        Me.cmnuItemFont.Name = "cmnuItemFont"
        Me.cmnuItemFont.ShortcutKeyDisplayString = Nothing
        '
        'cmnuItemParagraph
        '
        Me.cmnuItemParagraph.AccessibleDescription = Nothing
        Me.cmnuItemParagraph.AccessibleName = Nothing
        resources.ApplyResources(Me.cmnuItemParagraph, "cmnuItemParagraph")
        Me.cmnuItemParagraph.BackgroundImage = Nothing
        Me.cmnuItemParagraph.Name = "cmnuItemParagraph"
        Me.cmnuItemParagraph.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.AccessibleDescription = Nothing
        Me.ToolStripMenuItem28.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem28, "ToolStripMenuItem28")
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        '
        'cmnuItemIncreaseI
        '
        Me.cmnuItemIncreaseI.AccessibleDescription = Nothing
        Me.cmnuItemIncreaseI.AccessibleName = Nothing
        resources.ApplyResources(Me.cmnuItemIncreaseI, "cmnuItemIncreaseI")
        Me.cmnuItemIncreaseI.BackgroundImage = Nothing
        Me.cmnuItemIncreaseI.Name = "cmnuItemIncreaseI"
        Me.cmnuItemIncreaseI.ShortcutKeyDisplayString = Nothing
        '
        'cmnuItemDecrease
        '
        Me.cmnuItemDecrease.AccessibleDescription = Nothing
        Me.cmnuItemDecrease.AccessibleName = Nothing
        resources.ApplyResources(Me.cmnuItemDecrease, "cmnuItemDecrease")
        Me.cmnuItemDecrease.BackgroundImage = Nothing
        Me.cmnuItemDecrease.Name = "cmnuItemDecrease"
        Me.cmnuItemDecrease.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.AccessibleDescription = Nothing
        Me.ToolStripMenuItem29.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem29, "ToolStripMenuItem29")
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        '
        'PropertiescmnuItem
        '
        Me.PropertiescmnuItem.AccessibleDescription = Nothing
        Me.PropertiescmnuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PropertiescmnuItem, "PropertiescmnuItem")
        Me.PropertiescmnuItem.BackgroundImage = Nothing
        Me.PropertiescmnuItem.Name = "PropertiescmnuItem"
        Me.PropertiescmnuItem.ShortcutKeyDisplayString = Nothing
        '
        'tmrClipboard
        '
        Me.tmrClipboard.Enabled = True
        '
        'CreateMessageStatusbar
        '
        Me.CreateMessageStatusbar.AccessibleDescription = Nothing
        Me.CreateMessageStatusbar.AccessibleName = Nothing
        resources.ApplyResources(Me.CreateMessageStatusbar, "CreateMessageStatusbar")
        Me.CreateMessageStatusbar.BackgroundImage = Nothing
        Me.CreateMessageStatusbar.Font = Nothing
        Me.CreateMessageStatusbar.Name = "CreateMessageStatusbar"
        '
        'frmCreateMessage
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.rtbMessageBody)
        Me.Controls.Add(Me.CreateMessageStatusbar)
        Me.Controls.Add(Me.FormatToolbar)
        Me.Controls.Add(Me.grpFields)
        Me.Controls.Add(Me.CreateMessageToolbar)
        Me.Controls.Add(Me.CreateMessageMainMenu)
        Me.Font = Nothing
        Me.MainMenuStrip = Me.CreateMessageMainMenu
        Me.Name = "frmCreateMessage"
        Me.CreateMessageMainMenu.ResumeLayout(False)
        Me.CreateMessageMainMenu.PerformLayout()
        Me.CreateMessageToolbar.ResumeLayout(False)
        Me.CreateMessageToolbar.PerformLayout()
        Me.grpFields.ResumeLayout(False)
        Me.grpFields.PerformLayout()
        Me.FormatToolbar.ResumeLayout(False)
        Me.FormatToolbar.PerformLayout()
        Me.conMnuMessageBody.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
