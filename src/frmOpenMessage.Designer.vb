<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpenMessage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpenMessage))
        Me.openMessageMainMenu = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MailMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewsMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAttachmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsStationaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MoveToFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemDeleteMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.WorkOfflineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeopleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextInThisMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemPreviousMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNextMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.NextUnreadMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextUnreadConversationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LargestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncodingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WesteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NothingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.LeftToRightDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightToLeftDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.AllHeadersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StandardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemAddressBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToAddressBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EveryoneOnToListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewOutlookExpressUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewUsingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.ReplyToGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.WindowsUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.mnuItemAboutOutlookExpress = New System.Windows.Forms.ToolStripMenuItem()
        Me.openMessageToolbar = New System.Windows.Forms.ToolStrip()
        Me.btnReply = New System.Windows.Forms.ToolStripButton()
        Me.btnReplyAll = New System.Windows.Forms.ToolStripButton()
        Me.btnForward = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPrevious = New System.Windows.Forms.ToolStripButton()
        Me.btnNext = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAddresses = New System.Windows.Forms.ToolStripButton()
        Me.pnlFields = New System.Windows.Forms.Panel()
        Me.lstViewAttachments = New System.Windows.Forms.ListView()
        Me.lblAttachments = New System.Windows.Forms.Label()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.lblSubject = New System.Windows.Forms.Label()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.rtbMessageBody = New System.Windows.Forms.RichTextBox()
        Me.conMnuMessageBody = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuItemCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.SavePictureAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveBackgroundAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuItemSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.openMessageStatusbar = New System.Windows.Forms.StatusStrip()
        Me.openMessageMainMenu.SuspendLayout()
        Me.openMessageToolbar.SuspendLayout()
        Me.pnlFields.SuspendLayout()
        Me.conMnuMessageBody.SuspendLayout()
        Me.SuspendLayout()
        '
        'openMessageMainMenu
        '
        Me.openMessageMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.MessageToolStripMenuItem, Me.HelpToolStripMenuItem})
        resources.ApplyResources(Me.openMessageMainMenu, "openMessageMainMenu")
        Me.openMessageMainMenu.Name = "openMessageMainMenu"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ToolStripMenuItem1, Me.SaveAsToolStripMenuItem, Me.SaveAttachmentsToolStripMenuItem, Me.SaveAsStationaryToolStripMenuItem, Me.ToolStripMenuItem2, Me.MoveToFolderToolStripMenuItem, Me.CopyToFolderToolStripMenuItem, Me.mnuItemDeleteMessage, Me.ToolStripMenuItem3, Me.PrintToolStripMenuItem, Me.ToolStripMenuItem4, Me.PropertiesToolStripMenuItem, Me.ToolStripMenuItem5, Me.WorkOfflineToolStripMenuItem, Me.mnuItemClose})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MailMessageToolStripMenuItem, Me.NewsMessageToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        '
        'MailMessageToolStripMenuItem
        '
        Me.MailMessageToolStripMenuItem.Name = "MailMessageToolStripMenuItem"
        resources.ApplyResources(Me.MailMessageToolStripMenuItem, "MailMessageToolStripMenuItem")
        '
        'NewsMessageToolStripMenuItem
        '
        Me.NewsMessageToolStripMenuItem.Name = "NewsMessageToolStripMenuItem"
        resources.ApplyResources(Me.NewsMessageToolStripMenuItem, "NewsMessageToolStripMenuItem")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        resources.ApplyResources(Me.SaveAsToolStripMenuItem, "SaveAsToolStripMenuItem")
        '
        'SaveAttachmentsToolStripMenuItem
        '
        resources.ApplyResources(Me.SaveAttachmentsToolStripMenuItem, "SaveAttachmentsToolStripMenuItem")
        Me.SaveAttachmentsToolStripMenuItem.Name = "SaveAttachmentsToolStripMenuItem"
        '
        'SaveAsStationaryToolStripMenuItem
        '
        Me.SaveAsStationaryToolStripMenuItem.Name = "SaveAsStationaryToolStripMenuItem"
        resources.ApplyResources(Me.SaveAsStationaryToolStripMenuItem, "SaveAsStationaryToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'MoveToFolderToolStripMenuItem
        '
        Me.MoveToFolderToolStripMenuItem.Name = "MoveToFolderToolStripMenuItem"
        resources.ApplyResources(Me.MoveToFolderToolStripMenuItem, "MoveToFolderToolStripMenuItem")
        '
        'CopyToFolderToolStripMenuItem
        '
        Me.CopyToFolderToolStripMenuItem.Name = "CopyToFolderToolStripMenuItem"
        resources.ApplyResources(Me.CopyToFolderToolStripMenuItem, "CopyToFolderToolStripMenuItem")
        '
        'mnuItemDeleteMessage
        '
        Me.mnuItemDeleteMessage.Name = "mnuItemDeleteMessage"
        resources.ApplyResources(Me.mnuItemDeleteMessage, "mnuItemDeleteMessage")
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
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        resources.ApplyResources(Me.PropertiesToolStripMenuItem, "PropertiesToolStripMenuItem")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'WorkOfflineToolStripMenuItem
        '
        Me.WorkOfflineToolStripMenuItem.Name = "WorkOfflineToolStripMenuItem"
        resources.ApplyResources(Me.WorkOfflineToolStripMenuItem, "WorkOfflineToolStripMenuItem")
        '
        'mnuItemClose
        '
        Me.mnuItemClose.Name = "mnuItemClose"
        resources.ApplyResources(Me.mnuItemClose, "mnuItemClose")
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripMenuItem6, Me.SelectAllToolStripMenuItem, Me.FindToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        resources.ApplyResources(Me.EditToolStripMenuItem, "EditToolStripMenuItem")
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        resources.ApplyResources(Me.CutToolStripMenuItem, "CutToolStripMenuItem")
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        resources.ApplyResources(Me.CopyToolStripMenuItem, "CopyToolStripMenuItem")
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        resources.ApplyResources(Me.PasteToolStripMenuItem, "PasteToolStripMenuItem")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        resources.ApplyResources(Me.SelectAllToolStripMenuItem, "SelectAllToolStripMenuItem")
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MessageToolStripMenuItem1, Me.PeopleToolStripMenuItem, Me.TextInThisMessageToolStripMenuItem})
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        resources.ApplyResources(Me.FindToolStripMenuItem, "FindToolStripMenuItem")
        '
        'MessageToolStripMenuItem1
        '
        Me.MessageToolStripMenuItem1.Name = "MessageToolStripMenuItem1"
        resources.ApplyResources(Me.MessageToolStripMenuItem1, "MessageToolStripMenuItem1")
        '
        'PeopleToolStripMenuItem
        '
        Me.PeopleToolStripMenuItem.Name = "PeopleToolStripMenuItem"
        resources.ApplyResources(Me.PeopleToolStripMenuItem, "PeopleToolStripMenuItem")
        '
        'TextInThisMessageToolStripMenuItem
        '
        Me.TextInThisMessageToolStripMenuItem.Name = "TextInThisMessageToolStripMenuItem"
        resources.ApplyResources(Me.TextInThisMessageToolStripMenuItem, "TextInThisMessageToolStripMenuItem")
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemPreviousMessage, Me.NextToolStripMenuItem, Me.ToolStripMenuItem8, Me.TextSizeToolStripMenuItem, Me.EncodingToolStripMenuItem, Me.ToolStripMenuItem10, Me.AllHeadersToolStripMenuItem, Me.ToolStripMenuItem11, Me.ToolbarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        '
        'mnuItemPreviousMessage
        '
        Me.mnuItemPreviousMessage.Name = "mnuItemPreviousMessage"
        resources.ApplyResources(Me.mnuItemPreviousMessage, "mnuItemPreviousMessage")
        '
        'NextToolStripMenuItem
        '
        Me.NextToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemNextMessage, Me.ToolStripMenuItem7, Me.NextUnreadMessageToolStripMenuItem, Me.NextUnreadConversationToolStripMenuItem})
        Me.NextToolStripMenuItem.Name = "NextToolStripMenuItem"
        resources.ApplyResources(Me.NextToolStripMenuItem, "NextToolStripMenuItem")
        '
        'mnuItemNextMessage
        '
        Me.mnuItemNextMessage.Name = "mnuItemNextMessage"
        resources.ApplyResources(Me.mnuItemNextMessage, "mnuItemNextMessage")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'NextUnreadMessageToolStripMenuItem
        '
        Me.NextUnreadMessageToolStripMenuItem.Name = "NextUnreadMessageToolStripMenuItem"
        resources.ApplyResources(Me.NextUnreadMessageToolStripMenuItem, "NextUnreadMessageToolStripMenuItem")
        '
        'NextUnreadConversationToolStripMenuItem
        '
        Me.NextUnreadConversationToolStripMenuItem.Name = "NextUnreadConversationToolStripMenuItem"
        resources.ApplyResources(Me.NextUnreadConversationToolStripMenuItem, "NextUnreadConversationToolStripMenuItem")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'TextSizeToolStripMenuItem
        '
        Me.TextSizeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LargestToolStripMenuItem, Me.LargerToolStripMenuItem, Me.MedumToolStripMenuItem, Me.SmallerToolStripMenuItem, Me.SmallestToolStripMenuItem})
        Me.TextSizeToolStripMenuItem.Name = "TextSizeToolStripMenuItem"
        resources.ApplyResources(Me.TextSizeToolStripMenuItem, "TextSizeToolStripMenuItem")
        '
        'LargestToolStripMenuItem
        '
        Me.LargestToolStripMenuItem.Name = "LargestToolStripMenuItem"
        resources.ApplyResources(Me.LargestToolStripMenuItem, "LargestToolStripMenuItem")
        '
        'LargerToolStripMenuItem
        '
        Me.LargerToolStripMenuItem.Name = "LargerToolStripMenuItem"
        resources.ApplyResources(Me.LargerToolStripMenuItem, "LargerToolStripMenuItem")
        '
        'MedumToolStripMenuItem
        '
        Me.MedumToolStripMenuItem.Name = "MedumToolStripMenuItem"
        resources.ApplyResources(Me.MedumToolStripMenuItem, "MedumToolStripMenuItem")
        '
        'SmallerToolStripMenuItem
        '
        Me.SmallerToolStripMenuItem.Name = "SmallerToolStripMenuItem"
        resources.ApplyResources(Me.SmallerToolStripMenuItem, "SmallerToolStripMenuItem")
        '
        'SmallestToolStripMenuItem
        '
        Me.SmallestToolStripMenuItem.Name = "SmallestToolStripMenuItem"
        resources.ApplyResources(Me.SmallestToolStripMenuItem, "SmallestToolStripMenuItem")
        '
        'EncodingToolStripMenuItem
        '
        Me.EncodingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WesteToolStripMenuItem, Me.ArabicWindowsToolStripMenuItem, Me.MoreToolStripMenuItem, Me.ToolStripMenuItem13, Me.LeftToRightDocumentToolStripMenuItem, Me.RightToLeftDocumentToolStripMenuItem})
        Me.EncodingToolStripMenuItem.Name = "EncodingToolStripMenuItem"
        resources.ApplyResources(Me.EncodingToolStripMenuItem, "EncodingToolStripMenuItem")
        '
        'WesteToolStripMenuItem
        '
        Me.WesteToolStripMenuItem.Name = "WesteToolStripMenuItem"
        resources.ApplyResources(Me.WesteToolStripMenuItem, "WesteToolStripMenuItem")
        '
        'ArabicWindowsToolStripMenuItem
        '
        Me.ArabicWindowsToolStripMenuItem.Name = "ArabicWindowsToolStripMenuItem"
        resources.ApplyResources(Me.ArabicWindowsToolStripMenuItem, "ArabicWindowsToolStripMenuItem")
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NothingToolStripMenuItem})
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        resources.ApplyResources(Me.MoreToolStripMenuItem, "MoreToolStripMenuItem")
        '
        'NothingToolStripMenuItem
        '
        Me.NothingToolStripMenuItem.Name = "NothingToolStripMenuItem"
        resources.ApplyResources(Me.NothingToolStripMenuItem, "NothingToolStripMenuItem")
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        resources.ApplyResources(Me.ToolStripMenuItem13, "ToolStripMenuItem13")
        '
        'LeftToRightDocumentToolStripMenuItem
        '
        Me.LeftToRightDocumentToolStripMenuItem.Name = "LeftToRightDocumentToolStripMenuItem"
        resources.ApplyResources(Me.LeftToRightDocumentToolStripMenuItem, "LeftToRightDocumentToolStripMenuItem")
        '
        'RightToLeftDocumentToolStripMenuItem
        '
        Me.RightToLeftDocumentToolStripMenuItem.Name = "RightToLeftDocumentToolStripMenuItem"
        resources.ApplyResources(Me.RightToLeftDocumentToolStripMenuItem, "RightToLeftDocumentToolStripMenuItem")
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        'AllHeadersToolStripMenuItem
        '
        Me.AllHeadersToolStripMenuItem.Name = "AllHeadersToolStripMenuItem"
        resources.ApplyResources(Me.AllHeadersToolStripMenuItem, "AllHeadersToolStripMenuItem")
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        '
        'ToolbarToolStripMenuItem
        '
        Me.ToolbarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandardToolStripMenuItem, Me.ToolStripMenuItem12, Me.CustomizeToolStripMenuItem})
        Me.ToolbarToolStripMenuItem.Name = "ToolbarToolStripMenuItem"
        resources.ApplyResources(Me.ToolbarToolStripMenuItem, "ToolbarToolStripMenuItem")
        '
        'StandardToolStripMenuItem
        '
        Me.StandardToolStripMenuItem.Name = "StandardToolStripMenuItem"
        resources.ApplyResources(Me.StandardToolStripMenuItem, "StandardToolStripMenuItem")
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        resources.ApplyResources(Me.ToolStripMenuItem12, "ToolStripMenuItem12")
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        resources.ApplyResources(Me.CustomizeToolStripMenuItem, "CustomizeToolStripMenuItem")
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        resources.ApplyResources(Me.StatusBarToolStripMenuItem, "StatusBarToolStripMenuItem")
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemAddressBook, Me.AddToAddressBookToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        resources.ApplyResources(Me.ToolsToolStripMenuItem, "ToolsToolStripMenuItem")
        '
        'mnuItemAddressBook
        '
        Me.mnuItemAddressBook.Name = "mnuItemAddressBook"
        resources.ApplyResources(Me.mnuItemAddressBook, "mnuItemAddressBook")
        '
        'AddToAddressBookToolStripMenuItem
        '
        Me.AddToAddressBookToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SenderToolStripMenuItem, Me.EveryoneOnToListToolStripMenuItem, Me.NewOutlookExpressUserToolStripMenuItem})
        Me.AddToAddressBookToolStripMenuItem.Name = "AddToAddressBookToolStripMenuItem"
        resources.ApplyResources(Me.AddToAddressBookToolStripMenuItem, "AddToAddressBookToolStripMenuItem")
        '
        'SenderToolStripMenuItem
        '
        Me.SenderToolStripMenuItem.Name = "SenderToolStripMenuItem"
        resources.ApplyResources(Me.SenderToolStripMenuItem, "SenderToolStripMenuItem")
        '
        'EveryoneOnToListToolStripMenuItem
        '
        Me.EveryoneOnToListToolStripMenuItem.Name = "EveryoneOnToListToolStripMenuItem"
        resources.ApplyResources(Me.EveryoneOnToListToolStripMenuItem, "EveryoneOnToListToolStripMenuItem")
        '
        'NewOutlookExpressUserToolStripMenuItem
        '
        Me.NewOutlookExpressUserToolStripMenuItem.Name = "NewOutlookExpressUserToolStripMenuItem"
        resources.ApplyResources(Me.NewOutlookExpressUserToolStripMenuItem, "NewOutlookExpressUserToolStripMenuItem")
        '
        'MessageToolStripMenuItem
        '
        Me.MessageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.NewUsingToolStripMenuItem1, Me.ToolStripSeparator27, Me.mnuItemReplayToSender, Me.mnuItemReplayToAll, Me.ReplyToGroupToolStripMenuItem, Me.mnuItemForward, Me.mnuItemForwardAsAttachment, Me.ToolStripSeparator37, Me.mnuItemCreateRuleFromMessage, Me.mnuItemBlockSender, Me.ToolStripSeparator28, Me.FlagMessageToolStripMenuItem, Me.WatchConversationToolStripMenuItem, Me.IgnoreConversationToolStripMenuItem, Me.ToolStripSeparator29, Me.CombineAndDecodeToolStripMenuItem})
        Me.MessageToolStripMenuItem.Name = "MessageToolStripMenuItem"
        resources.ApplyResources(Me.MessageToolStripMenuItem, "MessageToolStripMenuItem")
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        resources.ApplyResources(Me.NewToolStripMenuItem1, "NewToolStripMenuItem1")
        '
        'NewUsingToolStripMenuItem1
        '
        Me.NewUsingToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripSeparator36, Me.ToolStripMenuItem26, Me.ToolStripSeparator35, Me.mnuItemNoStationary, Me.mnuItemWebPage})
        Me.NewUsingToolStripMenuItem1.Name = "NewUsingToolStripMenuItem1"
        resources.ApplyResources(Me.NewUsingToolStripMenuItem1, "NewUsingToolStripMenuItem1")
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        resources.ApplyResources(Me.ToolStripMenuItem21, "ToolStripMenuItem21")
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        resources.ApplyResources(Me.ToolStripMenuItem22, "ToolStripMenuItem22")
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        resources.ApplyResources(Me.ToolStripMenuItem23, "ToolStripMenuItem23")
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        resources.ApplyResources(Me.ToolStripMenuItem24, "ToolStripMenuItem24")
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        resources.ApplyResources(Me.ToolStripMenuItem25, "ToolStripMenuItem25")
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        resources.ApplyResources(Me.ToolStripSeparator36, "ToolStripSeparator36")
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        resources.ApplyResources(Me.ToolStripMenuItem26, "ToolStripMenuItem26")
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        resources.ApplyResources(Me.ToolStripSeparator35, "ToolStripSeparator35")
        '
        'mnuItemNoStationary
        '
        Me.mnuItemNoStationary.Name = "mnuItemNoStationary"
        resources.ApplyResources(Me.mnuItemNoStationary, "mnuItemNoStationary")
        '
        'mnuItemWebPage
        '
        Me.mnuItemWebPage.Name = "mnuItemWebPage"
        resources.ApplyResources(Me.mnuItemWebPage, "mnuItemWebPage")
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        resources.ApplyResources(Me.ToolStripSeparator27, "ToolStripSeparator27")
        '
        'mnuItemReplayToSender
        '
        Me.mnuItemReplayToSender.Name = "mnuItemReplayToSender"
        resources.ApplyResources(Me.mnuItemReplayToSender, "mnuItemReplayToSender")
        '
        'mnuItemReplayToAll
        '
        Me.mnuItemReplayToAll.Name = "mnuItemReplayToAll"
        resources.ApplyResources(Me.mnuItemReplayToAll, "mnuItemReplayToAll")
        '
        'ReplyToGroupToolStripMenuItem
        '
        resources.ApplyResources(Me.ReplyToGroupToolStripMenuItem, "ReplyToGroupToolStripMenuItem")
        Me.ReplyToGroupToolStripMenuItem.Name = "ReplyToGroupToolStripMenuItem"
        '
        'mnuItemForward
        '
        Me.mnuItemForward.Name = "mnuItemForward"
        resources.ApplyResources(Me.mnuItemForward, "mnuItemForward")
        '
        'mnuItemForwardAsAttachment
        '
        Me.mnuItemForwardAsAttachment.Name = "mnuItemForwardAsAttachment"
        resources.ApplyResources(Me.mnuItemForwardAsAttachment, "mnuItemForwardAsAttachment")
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        resources.ApplyResources(Me.ToolStripSeparator37, "ToolStripSeparator37")
        '
        'mnuItemCreateRuleFromMessage
        '
        Me.mnuItemCreateRuleFromMessage.Name = "mnuItemCreateRuleFromMessage"
        resources.ApplyResources(Me.mnuItemCreateRuleFromMessage, "mnuItemCreateRuleFromMessage")
        '
        'mnuItemBlockSender
        '
        Me.mnuItemBlockSender.Name = "mnuItemBlockSender"
        resources.ApplyResources(Me.mnuItemBlockSender, "mnuItemBlockSender")
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        resources.ApplyResources(Me.ToolStripSeparator28, "ToolStripSeparator28")
        '
        'FlagMessageToolStripMenuItem
        '
        Me.FlagMessageToolStripMenuItem.Name = "FlagMessageToolStripMenuItem"
        resources.ApplyResources(Me.FlagMessageToolStripMenuItem, "FlagMessageToolStripMenuItem")
        '
        'WatchConversationToolStripMenuItem
        '
        Me.WatchConversationToolStripMenuItem.Name = "WatchConversationToolStripMenuItem"
        resources.ApplyResources(Me.WatchConversationToolStripMenuItem, "WatchConversationToolStripMenuItem")
        '
        'IgnoreConversationToolStripMenuItem
        '
        Me.IgnoreConversationToolStripMenuItem.Name = "IgnoreConversationToolStripMenuItem"
        resources.ApplyResources(Me.IgnoreConversationToolStripMenuItem, "IgnoreConversationToolStripMenuItem")
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        resources.ApplyResources(Me.ToolStripSeparator29, "ToolStripSeparator29")
        '
        'CombineAndDecodeToolStripMenuItem
        '
        resources.ApplyResources(Me.CombineAndDecodeToolStripMenuItem, "CombineAndDecodeToolStripMenuItem")
        Me.CombineAndDecodeToolStripMenuItem.Name = "CombineAndDecodeToolStripMenuItem"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsAndIndexToolStripMenuItem, Me.ReadMeToolStripMenuItem, Me.ToolStripSeparator30, Me.MicrosoftOnWebToolStripMenuItem, Me.mnuItemAboutOutlookExpress})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'ContentsAndIndexToolStripMenuItem
        '
        Me.ContentsAndIndexToolStripMenuItem.Name = "ContentsAndIndexToolStripMenuItem"
        resources.ApplyResources(Me.ContentsAndIndexToolStripMenuItem, "ContentsAndIndexToolStripMenuItem")
        '
        'ReadMeToolStripMenuItem
        '
        Me.ReadMeToolStripMenuItem.Name = "ReadMeToolStripMenuItem"
        resources.ApplyResources(Me.ReadMeToolStripMenuItem, "ReadMeToolStripMenuItem")
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        resources.ApplyResources(Me.ToolStripSeparator30, "ToolStripSeparator30")
        '
        'MicrosoftOnWebToolStripMenuItem
        '
        Me.MicrosoftOnWebToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WindowsUpdateToolStripMenuItem, Me.ProductNewsToolStripMenuItem, Me.FrequentlyAskedQuestionToolStripMenuItem, Me.OnlineSupportToolStripMenuItem, Me.ToolStripSeparator31, Me.SendFeedbackToolStripMenuItem, Me.BestOfWebToolStripMenuItem, Me.SearchTheWebToolStripMenuItem, Me.ToolStripSeparator32, Me.HotmailToolStripMenuItem, Me.MSNHomeToolStripMenuItem})
        Me.MicrosoftOnWebToolStripMenuItem.Name = "MicrosoftOnWebToolStripMenuItem"
        resources.ApplyResources(Me.MicrosoftOnWebToolStripMenuItem, "MicrosoftOnWebToolStripMenuItem")
        '
        'WindowsUpdateToolStripMenuItem
        '
        Me.WindowsUpdateToolStripMenuItem.Name = "WindowsUpdateToolStripMenuItem"
        resources.ApplyResources(Me.WindowsUpdateToolStripMenuItem, "WindowsUpdateToolStripMenuItem")
        '
        'ProductNewsToolStripMenuItem
        '
        Me.ProductNewsToolStripMenuItem.Name = "ProductNewsToolStripMenuItem"
        resources.ApplyResources(Me.ProductNewsToolStripMenuItem, "ProductNewsToolStripMenuItem")
        '
        'FrequentlyAskedQuestionToolStripMenuItem
        '
        Me.FrequentlyAskedQuestionToolStripMenuItem.Name = "FrequentlyAskedQuestionToolStripMenuItem"
        resources.ApplyResources(Me.FrequentlyAskedQuestionToolStripMenuItem, "FrequentlyAskedQuestionToolStripMenuItem")
        '
        'OnlineSupportToolStripMenuItem
        '
        Me.OnlineSupportToolStripMenuItem.Name = "OnlineSupportToolStripMenuItem"
        resources.ApplyResources(Me.OnlineSupportToolStripMenuItem, "OnlineSupportToolStripMenuItem")
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        resources.ApplyResources(Me.ToolStripSeparator31, "ToolStripSeparator31")
        '
        'SendFeedbackToolStripMenuItem
        '
        Me.SendFeedbackToolStripMenuItem.Name = "SendFeedbackToolStripMenuItem"
        resources.ApplyResources(Me.SendFeedbackToolStripMenuItem, "SendFeedbackToolStripMenuItem")
        '
        'BestOfWebToolStripMenuItem
        '
        Me.BestOfWebToolStripMenuItem.Name = "BestOfWebToolStripMenuItem"
        resources.ApplyResources(Me.BestOfWebToolStripMenuItem, "BestOfWebToolStripMenuItem")
        '
        'SearchTheWebToolStripMenuItem
        '
        Me.SearchTheWebToolStripMenuItem.Name = "SearchTheWebToolStripMenuItem"
        resources.ApplyResources(Me.SearchTheWebToolStripMenuItem, "SearchTheWebToolStripMenuItem")
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        resources.ApplyResources(Me.ToolStripSeparator32, "ToolStripSeparator32")
        '
        'HotmailToolStripMenuItem
        '
        Me.HotmailToolStripMenuItem.Name = "HotmailToolStripMenuItem"
        resources.ApplyResources(Me.HotmailToolStripMenuItem, "HotmailToolStripMenuItem")
        '
        'MSNHomeToolStripMenuItem
        '
        Me.MSNHomeToolStripMenuItem.Name = "MSNHomeToolStripMenuItem"
        resources.ApplyResources(Me.MSNHomeToolStripMenuItem, "MSNHomeToolStripMenuItem")
        '
        'mnuItemAboutOutlookExpress
        '
        Me.mnuItemAboutOutlookExpress.Name = "mnuItemAboutOutlookExpress"
        resources.ApplyResources(Me.mnuItemAboutOutlookExpress, "mnuItemAboutOutlookExpress")
        '
        'openMessageToolbar
        '
        Me.openMessageToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnReply, Me.btnReplyAll, Me.btnForward, Me.ToolStripSeparator1, Me.btnPrint, Me.btnDelete, Me.ToolStripSeparator2, Me.btnPrevious, Me.btnNext, Me.ToolStripSeparator3, Me.btnAddresses})
        resources.ApplyResources(Me.openMessageToolbar, "openMessageToolbar")
        Me.openMessageToolbar.Name = "openMessageToolbar"
        '
        'btnReply
        '
        Me.btnReply.Image = My.Resources.Resources.OpenMessageReply
        resources.ApplyResources(Me.btnReply, "btnReply")
        Me.btnReply.Name = "btnReply"
        '
        'btnReplyAll
        '
        Me.btnReplyAll.Image = My.Resources.Resources.OpenMessageReplyAll
        resources.ApplyResources(Me.btnReplyAll, "btnReplyAll")
        Me.btnReplyAll.Name = "btnReplyAll"
        '
        'btnForward
        '
        Me.btnForward.Image = My.Resources.Resources.OpenMessageForward
        resources.ApplyResources(Me.btnForward, "btnForward")
        Me.btnForward.Name = "btnForward"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.OpenMessagePrint
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.btnPrint.Name = "btnPrint"
        '
        'btnDelete
        '
        Me.btnDelete.Image = My.Resources.Resources.OpenMessageDelete
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.Name = "btnDelete"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'btnPrevious
        '
        Me.btnPrevious.Image = My.Resources.Resources.OpenMessagePrevious
        resources.ApplyResources(Me.btnPrevious, "btnPrevious")
        Me.btnPrevious.Name = "btnPrevious"
        '
        'btnNext
        '
        Me.btnNext.Image = My.Resources.Resources.OpenMessageNext
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.Name = "btnNext"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'btnAddresses
        '
        Me.btnAddresses.Image = My.Resources.Resources.OpenMessageAddressBook
        resources.ApplyResources(Me.btnAddresses, "btnAddresses")
        Me.btnAddresses.Name = "btnAddresses"
        '
        'pnlFields
        '
        Me.pnlFields.Controls.Add(Me.lstViewAttachments)
        Me.pnlFields.Controls.Add(Me.lblAttachments)
        Me.pnlFields.Controls.Add(Me.txtSubject)
        Me.pnlFields.Controls.Add(Me.txtTo)
        Me.pnlFields.Controls.Add(Me.txtDate)
        Me.pnlFields.Controls.Add(Me.txtFrom)
        Me.pnlFields.Controls.Add(Me.lblSubject)
        Me.pnlFields.Controls.Add(Me.lblTo)
        Me.pnlFields.Controls.Add(Me.lblDate)
        Me.pnlFields.Controls.Add(Me.lblFrom)
        resources.ApplyResources(Me.pnlFields, "pnlFields")
        Me.pnlFields.Name = "pnlFields"
        '
        'lstViewAttachments
        '
        resources.ApplyResources(Me.lstViewAttachments, "lstViewAttachments")
        Me.lstViewAttachments.BackColor = System.Drawing.SystemColors.Control
        Me.lstViewAttachments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstViewAttachments.Name = "lstViewAttachments"
        Me.lstViewAttachments.UseCompatibleStateImageBehavior = False
        Me.lstViewAttachments.View = System.Windows.Forms.View.List
        '
        'lblAttachments
        '
        resources.ApplyResources(Me.lblAttachments, "lblAttachments")
        Me.lblAttachments.Name = "lblAttachments"
        '
        'txtSubject
        '
        resources.ApplyResources(Me.txtSubject, "txtSubject")
        Me.txtSubject.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.ReadOnly = True
        '
        'txtTo
        '
        resources.ApplyResources(Me.txtTo, "txtTo")
        Me.txtTo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTo.Name = "txtTo"
        Me.txtTo.ReadOnly = True
        '
        'txtDate
        '
        resources.ApplyResources(Me.txtDate, "txtDate")
        Me.txtDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = True
        '
        'txtFrom
        '
        resources.ApplyResources(Me.txtFrom, "txtFrom")
        Me.txtFrom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.ReadOnly = True
        '
        'lblSubject
        '
        resources.ApplyResources(Me.lblSubject, "lblSubject")
        Me.lblSubject.Name = "lblSubject"
        '
        'lblTo
        '
        resources.ApplyResources(Me.lblTo, "lblTo")
        Me.lblTo.Name = "lblTo"
        '
        'lblDate
        '
        resources.ApplyResources(Me.lblDate, "lblDate")
        Me.lblDate.Name = "lblDate"
        '
        'lblFrom
        '
        resources.ApplyResources(Me.lblFrom, "lblFrom")
        Me.lblFrom.Name = "lblFrom"
        '
        'rtbMessageBody
        '
        Me.rtbMessageBody.BackColor = System.Drawing.Color.White
        Me.rtbMessageBody.ContextMenuStrip = Me.conMnuMessageBody
        resources.ApplyResources(Me.rtbMessageBody, "rtbMessageBody")
        Me.rtbMessageBody.Name = "rtbMessageBody"
        Me.rtbMessageBody.ReadOnly = True
        '
        'conMnuMessageBody
        '
        Me.conMnuMessageBody.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuItemCopy, Me.ToolStripMenuItem9, Me.SavePictureAsToolStripMenuItem, Me.SaveBackgroundAsToolStripMenuItem, Me.ToolStripMenuItem14, Me.cmnuItemSelectAll})
        Me.conMnuMessageBody.Name = "conMnuMessageBody"
        resources.ApplyResources(Me.conMnuMessageBody, "conMnuMessageBody")
        '
        'cmnuItemCopy
        '
        Me.cmnuItemCopy.Name = "cmnuItemCopy"
        resources.ApplyResources(Me.cmnuItemCopy, "cmnuItemCopy")
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        '
        'SavePictureAsToolStripMenuItem
        '
        resources.ApplyResources(Me.SavePictureAsToolStripMenuItem, "SavePictureAsToolStripMenuItem")
        Me.SavePictureAsToolStripMenuItem.Name = "SavePictureAsToolStripMenuItem"
        '
        'SaveBackgroundAsToolStripMenuItem
        '
        resources.ApplyResources(Me.SaveBackgroundAsToolStripMenuItem, "SaveBackgroundAsToolStripMenuItem")
        Me.SaveBackgroundAsToolStripMenuItem.Name = "SaveBackgroundAsToolStripMenuItem"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        resources.ApplyResources(Me.ToolStripMenuItem14, "ToolStripMenuItem14")
        '
        'cmnuItemSelectAll
        '
        Me.cmnuItemSelectAll.Name = "cmnuItemSelectAll"
        resources.ApplyResources(Me.cmnuItemSelectAll, "cmnuItemSelectAll")
        '
        'openMessageStatusbar
        '
        resources.ApplyResources(Me.openMessageStatusbar, "openMessageStatusbar")
        Me.openMessageStatusbar.Name = "openMessageStatusbar"
        '
        'frmOpenMessage
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.rtbMessageBody)
        Me.Controls.Add(Me.openMessageStatusbar)
        Me.Controls.Add(Me.pnlFields)
        Me.Controls.Add(Me.openMessageToolbar)
        Me.Controls.Add(Me.openMessageMainMenu)
        Me.MainMenuStrip = Me.openMessageMainMenu
        Me.Name = "frmOpenMessage"
        Me.openMessageMainMenu.ResumeLayout(False)
        Me.openMessageMainMenu.PerformLayout()
        Me.openMessageToolbar.ResumeLayout(False)
        Me.openMessageToolbar.PerformLayout()
        Me.pnlFields.ResumeLayout(False)
        Me.pnlFields.PerformLayout()
        Me.conMnuMessageBody.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents openMessageMainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents openMessageToolbar As System.Windows.Forms.ToolStrip
    Friend WithEvents pnlFields As System.Windows.Forms.Panel
    Friend WithEvents rtbMessageBody As System.Windows.Forms.RichTextBox
    Friend WithEvents openMessageStatusbar As System.Windows.Forms.StatusStrip
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents btnReply As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnReplyAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAddresses As System.Windows.Forms.ToolStripButton
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAttachmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsStationaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveToFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemDeleteMessage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MailMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewsMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WorkOfflineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeopleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextInThisMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemPreviousMessage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemNextMessage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NextUnreadMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextUnreadConversationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncodingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AllHeadersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LargestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemAddressBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToAddressBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EveryoneOnToListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewOutlookExpressUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WesteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NothingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LeftToRightDocumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToLeftDocumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewUsingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuItemNoStationary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemWebPage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuItemReplayToSender As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemReplayToAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplyToGroupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemForward As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemForwardAsAttachment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuItemCreateRuleFromMessage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemBlockSender As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FlagMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WatchConversationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IgnoreConversationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CombineAndDecodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsAndIndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MicrosoftOnWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrequentlyAskedQuestionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SendFeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BestOfWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchTheWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HotmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSNHomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemAboutOutlookExpress As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstViewAttachments As System.Windows.Forms.ListView
    Friend WithEvents lblAttachments As System.Windows.Forms.Label
    Friend WithEvents conMnuMessageBody As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuItemCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SavePictureAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveBackgroundAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuItemSelectAll As System.Windows.Forms.ToolStripMenuItem
End Class
